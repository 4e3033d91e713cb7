' Shows an about dialog with clickable content links and a close button.
Namespace HyperSpin_RomManager
Public NotInheritable Class frm_About : Inherits MKNetLib.frm_MKBaseform
    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub ContentBox_LinkClicked(sender As Object, e As System.Windows.Forms.LinkClickedEventArgs) Handles ContentBox.LinkClicked
        ' The shell opens the clicked link text with its default handler.
        Diagnostics.Process.Start(e.LinkText)
    End Sub

    Private Sub CloseButton_Click(sender As System.Object, e As System.EventArgs) Handles CloseButton.Click
        Me.Close()
    End Sub
End Class
End Namespace
