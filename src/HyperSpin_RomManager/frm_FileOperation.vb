' Dialog showing a given message and caption that reports whether its remember box was ticked.
Namespace HyperSpin_RomManager
Public NotInheritable Class frm_FileOperation : Inherits MKNetLib.frm_MKBaseform

    Public Sub New(ByVal Message As String, ByVal Text As String)
        InitializeComponent()


        Me.MessageLabel.Text = Message
        Me.Text = Text

    End Sub

    ''' <summary>
    ''' Declared without a type, so callers get an Object holding the Boolean.
    ''' </summary>
    Public ReadOnly Property Remember()
        Get
            Return Me.RememberCheckBox.Checked
        End Get
    End Property

End Class
End Namespace
