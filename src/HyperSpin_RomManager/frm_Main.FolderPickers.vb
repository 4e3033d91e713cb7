' Declares the form's control fields and wires three button clicks, each filling a path text box
' with the string returned by cls_MKFileSupport. The datafile handler calls OpenFile with a ".dat"
' filter. The source and destination handlers call OpenFolder with identical arguments. None of
' the handlers reads its text box back or checks the value, so any code that uses these paths
' later gets exactly what the call returned. The clicks are hooked through Handles clauses, which
' only bind to fields declared WithEvents.
Option Explicit On
Imports MKNetLib

Namespace HyperSpin_RomManager
Partial Public NotInheritable Class frm_Main
    Inherits MKNetLib.frm_MKBaseform

    ''' <summary>
    ''' Every control field here is declared WithEvents, so any Handles clause that names one binds
    ''' at compile time. Assigning a new instance to such a field detaches its handlers from the old
    ''' object and attaches them to the new one. Renaming a field means every Handles clause that
    ''' names it must change too.
    ''' </summary>
    Friend WithEvents MatchGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SearchTextBox As MKNetLib.ctl_MKTextBox
    Friend WithEvents PathTextBox2 As MKNetLib.ctl_MKTextBox
    Friend WithEvents NameTextBox As MKNetLib.ctl_MKTextBox
    Friend WithEvents FolderTextBox As MKNetLib.ctl_MKTextBox
    Friend WithEvents FilterTextBox2 As MKNetLib.ctl_MKTextBox
    Friend WithEvents GameNameTextBox As MKNetLib.ctl_MKTextBox
    Friend WithEvents TitleLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents StatusLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents CountLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents SizeLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents DateLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents PathLabel2 As MKNetLib.ctl_MKLabel
    ''' <summary>
    ''' ChoiceTable and the DataColumn fields declared with it are System.Data objects, not grid
    ''' columns. The DataGridView column fields, such as ChoiceUseGridColumn and
    ''' ChoiceNameGridColumn, are a separate set of fields.
    ''' </summary>
    Friend WithEvents ChoiceTable As System.Data.DataTable
    Friend WithEvents NameColumn As System.Data.DataColumn
    Friend WithEvents SizeColumn2 As System.Data.DataColumn
    Friend WithEvents DateColumn As System.Data.DataColumn
    Friend WithEvents ChoiceDataGridView As MKNetLib.ctl_MKDataGridView
    Friend WithEvents ChoiceLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents ChoiceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents IdColumn As System.Data.DataColumn
    Friend WithEvents SaveButton As MKNetLib.ctl_MKButton
    Friend WithEvents RunButton As MKNetLib.ctl_MKButton
    Friend WithEvents FilterTextBox As MKNetLib.ctl_MKTextBox
    Friend WithEvents SearchLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents FileColumn As System.Data.DataColumn
    Friend WithEvents PathColumn2 As System.Data.DataColumn
    Friend WithEvents ClearSelectionButton As MKNetLib.ctl_MKButton
    Friend WithEvents PreferBonusLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents PreferBonusSpinBox As MKNetLib.ctl_MKSpinBox
    Friend WithEvents AutoSaveCheckBox As MKNetLib.ctl_MKCheckBox
    Friend WithEvents MainRightPreviewGroupBox As MKNetLib.ctl_MKGroupCheckBox
    Friend WithEvents MainRightSplitter As MKNetLib.ctl_MKSplitter
    Friend WithEvents MainRightPanel As MKNetLib.ctl_MKPanel
    Friend WithEvents FilesPanel As MKNetLib.ctl_MKPanel
    Friend WithEvents PreviewPicturePanel As MKNetLib.ctl_MKPanel
    Friend WithEvents PreviewPictureBox As MKNetLib.ctl_MKPictureBox
    Friend WithEvents PreviewSettingsPanel As MKNetLib.ctl_MKPanel
    Friend WithEvents PreviewLimitSpinBox As MKNetLib.ctl_MKSpinBox
    Friend WithEvents PreviewLimitKbLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents PreviewLimitLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents MainContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents RemoveMatchMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DirectoryModeCheckBox As MKNetLib.ctl_MKCheckBox
    Friend WithEvents DirectoryModeLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents ChoiceUseGridColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ChoiceNameGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ChoiceMatchGridColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AutoScrollBestMatchCheckBox As MKNetLib.ctl_MKCheckBox
    Friend WithEvents OnlyKeepBestMatchCheckBox As MKNetLib.ctl_MKCheckBox
    Friend WithEvents OnlyKeepBestMatchLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents MoveCheckBox As MKNetLib.ctl_MKCheckBox


#Region "OpenAdd Datafile and Folder"
    ''' <summary>
    ''' Handles binds this at compile time, so OpenXmlFileButton must stay a WithEvents field. Renaming
    ''' or removing it fails the build rather than silently unhooking the click.
    ''' </summary>
    Private Sub OpenFileButtonClick(sender As Object, e As EventArgs) Handles OpenXmlFileButton.Click
        ' The OpenFile result is always assigned straight to XmlFileTextBox. The filter takes
        ' description and pattern pairs separated by "|", so more extensions need another
        ' "|Name|*.ext" pair.
        XmlFileTextBox.Text = cls_MKFileSupport.OpenFile("Please select a datafile", "Dat Files (*.dat)|*.dat", 0, "Dat", "")
    End Sub


    ''' <summary>
    ''' The result overwrites the box with no check. Code reading SourceDirectoryTextBox cannot assume it
    ''' holds an existing folder.
    ''' </summary>
    Private Sub BrowseFolderButtonClick(sender As Object, e As EventArgs) Handles OpenSourceDirectoryButton.Click
        SourceDirectoryTextBox.Text = cls_MKFileSupport.OpenFolder("", "", True)
    End Sub

    ''' <summary>
    ''' Mirrors the source folder handler and passes OpenFolder the same arguments, so a change to
    ''' how folders are picked should be made in both handlers. DestinationDirectoryTextBox likewise
    ''' gets the returned string with no check.
    ''' </summary>
    Private Sub BrowseOutputFolderButtonClick(sender As Object, e As EventArgs) Handles OpenDestinationDirectoryButton.Click
        DestinationDirectoryTextBox.Text = cls_MKFileSupport.OpenFolder("", "", True)
    End Sub

#End Region


End Class
End Namespace
