' Stand-in for MKNetLib's forms and controls, written from the calls in this program's forms:
' plain subclasses of the WinForms controls, with a TipText shown as the control's tooltip.

Public Class frm_MKBaseform
    Inherits Form
End Class

Friend Module TipTexts
    ''' <summary>The one tooltip that shows every control's TipText, whether or not its form is active.</summary>
    Friend ReadOnly Tips As New ToolTip() With {.ShowAlways = True}
End Module

Public Class ctl_MKButton
    Inherits Button

    Public Property TipText As String
        Get
            Return Tips.GetToolTip(Me)
        End Get
        Set(value As String)
            Tips.SetToolTip(Me, value)
        End Set
    End Property
End Class

Public Class ctl_MKLabel
    Inherits Label

    Public Property TipText As String
        Get
            Return Tips.GetToolTip(Me)
        End Get
        Set(value As String)
            Tips.SetToolTip(Me, value)
        End Set
    End Property
End Class

Public Class ctl_MKTextBox
    Inherits TextBox

    Public Property TipText As String
        Get
            Return Tips.GetToolTip(Me)
        End Get
        Set(value As String)
            Tips.SetToolTip(Me, value)
        End Set
    End Property
End Class

Public Class ctl_MKPanel
    Inherits Panel

    Public Property TipText As String
        Get
            Return Tips.GetToolTip(Me)
        End Get
        Set(value As String)
            Tips.SetToolTip(Me, value)
        End Set
    End Property
End Class

Public Class ctl_MKSplitter
    Inherits Splitter

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    Public Property TipText As String
        Get
            Return Tips.GetToolTip(Me)
        End Get
        Set(value As String)
            Tips.SetToolTip(Me, value)
        End Set
    End Property
End Class

Public Class ctl_MKGroupBox
    Inherits GroupBox

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub

    Public Property TipText As String
        Get
            Return Tips.GetToolTip(Me)
        End Get
        Set(value As String)
            Tips.SetToolTip(Me, value)
        End Set
    End Property
End Class

Public Class ctl_MKCheckBox
    Inherits CheckBox

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class

Public Class ctl_MKSpinBox
    Inherits NumericUpDown

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class

Public Class ctl_MKDataGridView
    Inherits DataGridView

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class

Public Class ctl_MKPictureBox
    Inherits PictureBox

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class

Public Class ctl_MKMenuStrip
    Inherits MenuStrip

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class

Public Class ctl_MKRichTextBox
    Inherits RichTextBox

    Public Sub New(container As IContainer)
        container.Add(Me)
    End Sub
End Class

''' <summary>
''' A group box whose header is a check box showing the group's Text. The header sits in the
''' group's Controls; its changes are passed on as CheckedChanged with the group as sender.
''' </summary>
Public Class ctl_MKGroupCheckBox
    Inherits GroupBox

    Public Event CheckedChanged(ByRef sender As Object)

    Private WithEvents _header As ctl_MKCheckBox

    Public Sub New(container As IContainer)
        container.Add(Me)
        _header = New ctl_MKCheckBox(container) With {.AutoSize = True, .Checked = True, .Location = New Point(6, 0)}
        Controls.Add(_header)
    End Sub

    ''' <summary>The header box draws the text, so the group's own caption stays empty.</summary>
    Public Overrides Property Text As String
        Get
            Return If(_header Is Nothing, "", _header.Text)
        End Get
        Set(value As String)
            If _header IsNot Nothing Then _header.Text = value
        End Set
    End Property

    Public Property Checked As Boolean
        Get
            Return _header.Checked
        End Get
        Set(value As Boolean)
            _header.Checked = value
        End Set
    End Property

    Public Property TipText As String
        Get
            Return Tips.GetToolTip(Me)
        End Get
        Set(value As String)
            Tips.SetToolTip(Me, value)
        End Set
    End Property

    Private Sub HeaderCheckedChanged(sender As Object, e As EventArgs) Handles _header.CheckedChanged
        RaiseEvent CheckedChanged(Me)
    End Sub
End Class

''' <summary>A small window with a label and a progress bar, shown without blocking.</summary>
Public Class cls_MKBaseform_Progress_Helper
    Private ReadOnly _window As New Form()
    Private ReadOnly _label As New Label()
    Private ReadOnly _bar As New ProgressBar()

    ''' <summary>Both flags are accepted as the callers pass them; they change nothing here.</summary>
    Public Sub New(width As Integer, height As Integer, style As ProgressBarStyle, firstFlag As Boolean,
                   labelText As String, minimum As Integer, maximum As Integer, secondFlag As Boolean)
        _window.ClientSize = New Size(width, height)
        _window.FormBorderStyle = FormBorderStyle.FixedToolWindow
        _window.StartPosition = FormStartPosition.CenterScreen
        _window.ControlBox = False
        _window.ShowInTaskbar = False
        _label.Dock = DockStyle.Fill
        _label.Text = labelText
        _bar.Dock = DockStyle.Bottom
        _bar.Style = style
        _bar.Minimum = minimum
        _bar.Maximum = maximum
        _window.Controls.Add(_label)
        _window.Controls.Add(_bar)
    End Sub

    Public Property LabelText As String
        Get
            Return _label.Text
        End Get
        Set(value As String)
            _label.Text = value
            Repaint()
        End Set
    End Property

    Public Sub Start()
        _window.Show()
        Repaint()
    End Sub

    Public Sub IncreaseCurrentValue(steps As Integer)
        _bar.Value = Math.Min(_bar.Value + steps, _bar.Maximum)
        Repaint()
    End Sub

    Public Sub Close()
        _window.Close()
    End Sub

    ''' <summary>The callers keep the UI thread busy, so the window is painted here and now.</summary>
    Private Sub Repaint()
        _label.Refresh()
        _bar.Refresh()
    End Sub
End Class
