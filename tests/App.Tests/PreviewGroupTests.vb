' The preview group collapses and expands from its header and from a double-click on the ROM grid.
Public Class PreviewGroupTests
    ''' <summary>
    ''' Unchecking the group's header collapses it, and a double-click on the ROM grid checks it
    ''' again and brings back its full size.
    ''' </summary>
    <Fact>
    Public Sub HeaderCollapsesTheGroupAndGridDoubleClickExpandsIt()
        Using form As New frm_Main()
            form.Show()
            Dim group = form.MainRightPreviewGroupBox
            ' The height is read before collapsing, so the last check can show that expanding
            ' restores exactly the original size.
            Dim expandedHeight = group.Height

            ' When the group collapses, only the ctl_MKCheckBox children stay visible and the
            ' group shrinks to its minimum height.
            group.Checked = False
            For Each itm As Control In group.Controls
                Assert.Equal(TypeOf itm Is MKNetLib.ctl_MKCheckBox, itm.Visible)
            Next
            Assert.Equal(group.MinimumSize.Height, group.Height)

            ' OnDoubleClick is protected on Control, so reflection raises the grid's DoubleClick
            ' event as a user's double-click would.
            GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).
                Invoke(form.ChoiceDataGridView, {EventArgs.Empty})
            Assert.True(group.Checked)
            For Each itm As Control In group.Controls
                Assert.True(itm.Visible)
            Next
            Assert.Equal(expandedHeight, group.Height)
        End Using
    End Sub
End Class
