Namespace HyperSpin_RomManager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frm_FileOperation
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
        Me.components = New System.ComponentModel.Container()
        Me.YesButton = New MKNetLib.ctl_MKButton()
        Me.RememberCheckBox = New MKNetLib.ctl_MKCheckBox(Me.components)
        Me.NoButton = New MKNetLib.ctl_MKButton()
        Me.MessageLabel = New MKNetLib.ctl_MKLabel()
        Me.SuspendLayout()
        '
        'YesButton
        '
        Me.YesButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.YesButton.DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.YesButton.Location = New System.Drawing.Point(227, 35)
        Me.YesButton.Name = "btn_Yes"
        Me.YesButton.Size = New System.Drawing.Size(75, 23)
        Me.YesButton.TabIndex = 0
        Me.YesButton.Text = "Yes"
        Me.YesButton.TipText = Nothing
        Me.YesButton.UseVisualStyleBackColor = True
        '
        'RememberCheckBox
        '
        Me.RememberCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.RememberCheckBox.AutoSize = True
        Me.RememberCheckBox.Location = New System.Drawing.Point(47, 39)
        Me.RememberCheckBox.Name = "chk_Remember"
        Me.RememberCheckBox.Size = New System.Drawing.Size(174, 17)
        Me.RememberCheckBox.TabIndex = 1
        Me.RememberCheckBox.Text = "Remember my choice and don't ask again"
        Me.RememberCheckBox.UseVisualStyleBackColor = True
        '
        'NoButton
        '
        Me.NoButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NoButton.DialogResult = System.Windows.Forms.DialogResult.No
        Me.NoButton.Location = New System.Drawing.Point(305, 35)
        Me.NoButton.Name = "btn_No"
        Me.NoButton.Size = New System.Drawing.Size(75, 23)
        Me.NoButton.TabIndex = 0
        Me.NoButton.Text = "No"
        Me.NoButton.TipText = Nothing
        Me.NoButton.UseVisualStyleBackColor = True
        '
        'MessageLabel
        '
        Me.MessageLabel.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MessageLabel.Location = New System.Drawing.Point(3, 3)
        Me.MessageLabel.Name = "lbl_Text"
        Me.MessageLabel.Size = New System.Drawing.Size(377, 29)
        Me.MessageLabel.TabIndex = 2
        Me.MessageLabel.TipText = Nothing
        '
        'frm_FileOperation
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(384, 62)
        Me.Controls.Add(Me.MessageLabel)
        Me.Controls.Add(Me.RememberCheckBox)
        Me.Controls.Add(Me.NoButton)
        Me.Controls.Add(Me.YesButton)
        Me.Name = "frm_FileOperation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents YesButton As MKNetLib.ctl_MKButton
    Friend WithEvents RememberCheckBox As MKNetLib.ctl_MKCheckBox
    Friend WithEvents NoButton As MKNetLib.ctl_MKButton
    Friend WithEvents MessageLabel As MKNetLib.ctl_MKLabel
End Class
End Namespace
