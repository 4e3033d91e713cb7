Namespace HyperSpin_RomManager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_About
    Inherits MKNetLib.frm_MKBaseform

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frm_About))
        Me.components = New System.ComponentModel.Container()
        Me.CloseButton = New MKNetLib.ctl_MKButton()
        Me.ContentBox = New MKNetLib.ctl_MKRichTextBox(Me.components)
        Me.SuspendLayout()
        '
        'CloseButton
        '
        Me.CloseButton.Location = New System.Drawing.Point(295, 220)
        Me.CloseButton.Name = "btn_Close"
        Me.CloseButton.Size = New System.Drawing.Size(97, 23)
        Me.CloseButton.TabIndex = 0
        Me.CloseButton.Text = "Close"
        Me.CloseButton.TipText = Nothing
        Me.CloseButton.UseVisualStyleBackColor = True
        '
        'ContentBox
        '
        Me.ContentBox.Location = New System.Drawing.Point(2, 3)
        Me.ContentBox.Name = "rtb_Content"
        Me.ContentBox.Size = New System.Drawing.Size(390, 213)
        Me.ContentBox.TabIndex = 1
        Me.ContentBox.Text = resources.GetString("rtb_Content.Text")
        '
        'frm_About
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.ClientSize = New System.Drawing.Size(395, 246)
        Me.Controls.Add(Me.ContentBox)
        Me.Controls.Add(Me.CloseButton)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.Name = "frm_About"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "JD's HyperSpin RomManager"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents CloseButton As MKNetLib.ctl_MKButton
    Friend WithEvents ContentBox As MKNetLib.ctl_MKRichTextBox
End Class
End Namespace
