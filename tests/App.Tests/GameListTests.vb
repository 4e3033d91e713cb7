' The game list's current-item handler clears its busy flag on every way out.
Public Class GameListTests
    <Fact>
    Public Sub EmptyingTheGameListLeavesTheFormNotBusy()
        Using form As New frm_Main()
            form.Show()
            form.GameTable.Rows.Add(form.GameTable.NewRow())
            form.GameTable.Rows(0).Delete()

            Assert.Null(form.GameBindingSource.Current)
            ' While the flag is set, ROM row changes start no link refresh.
            Assert.False(GetType(frm_Main).GetField("_isUpdating", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).GetValue(form))
        End Using
    End Sub
End Class
