Imports MKNetLib
Imports System.Data.SqlTypes

Namespace HyperSpin_RomManager
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public NotInheritable Class frm_Main
    Inherits MKNetLib.frm_MKBaseform

    'Wird vom Windows Form-Designer benötigt.
    Private _components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The controls, tables and bindings below are declared WithEvents so that Handles clauses can
    ''' attach to them. Assigning a new object to one of these fields moves its handlers to the new
    ''' instance and detaches them from the old one.
    ''' </summary>
    Friend WithEvents _topPanel As MKNetLib.ctl_MKPanel
    Friend WithEvents _bottomPanel As MKNetLib.ctl_MKPanel
    Friend WithEvents _mainLeftGroupBox As MKNetLib.ctl_MKGroupBox
    Friend WithEvents _splitter As MKNetLib.ctl_MKSplitter
    Friend WithEvents _propertiesGroupBox As MKNetLib.ctl_MKGroupBox
    Friend WithEvents _gameColumn1 As System.Data.DataColumn
    Friend WithEvents _gameColumn2 As System.Data.DataColumn
    Friend WithEvents _gameColumn3 As System.Data.DataColumn
    Friend WithEvents _gameColumn4 As System.Data.DataColumn
    Friend WithEvents _gameColumn5 As System.Data.DataColumn
    Friend WithEvents _gameColumn6 As System.Data.DataColumn
    Friend WithEvents _gameColumn7 As System.Data.DataColumn
    Friend WithEvents _separator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents _romFilesColumn1 As System.Data.DataColumn
    Friend WithEvents _romFilesColumn2 As System.Data.DataColumn
    Friend WithEvents _romFilesColumn3 As System.Data.DataColumn
    Friend WithEvents _romFilesColumn4 As System.Data.DataColumn
    Friend WithEvents _romFilesColumn5 As System.Data.DataColumn
    Friend WithEvents _romFilesColumn6 As System.Data.DataColumn
    Friend WithEvents _matchScoresColumn1 As System.Data.DataColumn
    Friend WithEvents _matchScoresColumn2 As System.Data.DataColumn
    Friend WithEvents _matchScoresColumn3 As System.Data.DataColumn
    Friend WithEvents _matchScoresColumn4 As System.Data.DataColumn
    Friend WithEvents _matchScoresColumn5 As System.Data.DataColumn
    Friend WithEvents _selectedColumn1 As System.Data.DataColumn
    Friend WithEvents _selectedColumn2 As System.Data.DataColumn
    Friend WithEvents _selectedColumn3 As System.Data.DataColumn
    Friend WithEvents _settingsTable As System.Data.DataTable
    Friend WithEvents _settingsColumn1 As System.Data.DataColumn
    Friend WithEvents _settingsColumn2 As System.Data.DataColumn
    Friend WithEvents _genreTextBox As MKNetLib.ctl_MKTextBox
    Friend WithEvents _yearTextBox As MKNetLib.ctl_MKTextBox
    Friend WithEvents _manufacturerTextBox As MKNetLib.ctl_MKTextBox
    Friend WithEvents _crcTextBox As MKNetLib.ctl_MKTextBox
    Friend WithEvents _descriptionTextBox As MKNetLib.ctl_MKTextBox
    Friend WithEvents _genreLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents _yearLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents _manufacturerLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents _crcLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents _descriptionLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents _nameLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents _choiceColumn1 As System.Data.DataColumn
    Friend WithEvents _choiceColumn2 As System.Data.DataColumn
    Friend WithEvents _choiceColumn3 As System.Data.DataColumn
    Friend WithEvents _choiceLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents _choiceColumn4 As System.Data.DataColumn
    Friend WithEvents _searchLabel As MKNetLib.ctl_MKLabel
    Friend WithEvents _extraColumn1 As System.Data.DataColumn
    Friend WithEvents _extraColumn2 As System.Data.DataColumn
    Friend WithEvents _mainRightSplitter As MKNetLib.ctl_MKSplitter
    Friend WithEvents _mainRightPanel As MKNetLib.ctl_MKPanel
    Friend WithEvents _filesPanel As MKNetLib.ctl_MKPanel
    Friend WithEvents _previewPicturePanel As MKNetLib.ctl_MKPanel
    Friend WithEvents _previewSettingsPanel As MKNetLib.ctl_MKPanel

    ''' <summary>
    ''' This is created only in the constructor and wraps RomDataSet, so it depends on
    ''' InitializeComponent having run first.
    ''' </summary>
    Private _settings As MKNetLib.cls_MKSettings
    Private _isInitialized As Boolean
    Private _currentIndex As Integer

    ''' <summary>
    ''' The order in this constructor matters. RomDataSet has no initializer, so it stays Nothing
    ''' until InitializeComponent has run, and the settings object can only be built from it
    ''' afterwards. Moving the cls_MKSettings line above InitializeComponent would pass Nothing
    ''' instead of the data set.
    ''' </summary>
    Public Sub New()
        ' This is cleared before InitializeComponent runs, so it reads False while the designer
        ' code builds the controls and binds the data.
        _isInitialized = False

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()

        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.
        _settings = New cls_MKSettings(RomDataSet)

    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is always disposed, even if disposing the
        ' component container throws.
        Try
            ' Components are released only on an explicit Dispose, not when called with disposing
            ' set to False. The container can be Nothing if no component was ever placed in it,
            ' which is why it is checked first.
            If disposing AndAlso _components IsNot Nothing Then
                _components.Dispose()
            End If
        Finally
            ' The base call has to run on every path so the form's own handle and resources are
            ' released.
            MyBase.Dispose(disposing)
        End Try
    End Sub
End Class
End Namespace
