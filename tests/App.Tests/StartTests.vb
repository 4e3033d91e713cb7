' The main window starts, the About box shows its text and Exit closes the program.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' The assembly attribute above runs these tests one at a time, because they open forms and work
''' with shared temp folders.
''' </summary>
Public Class StartTests
    <Fact>
    Public Sub MainFormBindsItsSourcesToTheirTables()
        Using form As New frm_Main()
            ' Each binding source's List is a DataView, and its Table must be the form's own
            ' table.
            Assert.Same(form.GameTable, DirectCast(form.GameBindingSource.List, DataView).Table)
            Assert.Same(form.RomFilesTable, DirectCast(form.ChoiceBindingSource.List, DataView).Table)
        End Using
    End Sub

    <Fact>
    Public Sub AboutBoxShowsItsResourceText()
        Using form As New frm_About()
            form.Show()
            Assert.StartsWith("This program matches ROM files", form.ContentBox.Text)
        End Using
    End Sub

    <Fact>
    Public Sub ExitMenuItemClosesTheMainWindow()
        Using form As New frm_Main()
            form.Show()
            form.ExitMenuItem.PerformClick()
            ' Closing a form that was opened with Show disposes it, so IsDisposed shows that Exit
            ' closed the window.
            Assert.True(form.IsDisposed)
        End Using
    End Sub
End Class
