Namespace HyperSpin_RomManager
Partial Class frm_Main
    Inherits MKNetLib.frm_MKBaseform

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Me.TopPanel = New MKNetLib.ctl_MKPanel()
        Me.OnlyKeepBestMatchCheckBox = New MKNetLib.ctl_MKCheckBox(Me._components)
        Me.DirectoryModeCheckBox = New MKNetLib.ctl_MKCheckBox(Me._components)
        Me.PreferBonusSpinBox = New MKNetLib.ctl_MKSpinBox(Me._components)
        Me.ScanButton = New MKNetLib.ctl_MKButton()
        Me.OpenDestinationDirectoryButton = New MKNetLib.ctl_MKButton()
        Me.OpenSourceDirectoryButton = New MKNetLib.ctl_MKButton()
        Me.OpenXmlFileButton = New MKNetLib.ctl_MKButton()
        Me.PreferredTextBox = New MKNetLib.ctl_MKTextBox()
        Me.RomFileExtensionsTextBox = New MKNetLib.ctl_MKTextBox()
        Me.DestinationDirectoryTextBox = New MKNetLib.ctl_MKTextBox()
        Me.SourceDirectoryTextBox = New MKNetLib.ctl_MKTextBox()
        Me.XmlFileTextBox = New MKNetLib.ctl_MKTextBox()
        Me.OnlyKeepBestMatchLabel = New MKNetLib.ctl_MKLabel()
        Me.DirectoryModeLabel = New MKNetLib.ctl_MKLabel()
        Me.PreferBonusLabel = New MKNetLib.ctl_MKLabel()
        Me.PreferredLabel = New MKNetLib.ctl_MKLabel()
        Me.ExtensionsLabel = New MKNetLib.ctl_MKLabel()
        Me.DestinationDirectoryLabel = New MKNetLib.ctl_MKLabel()
        Me.SourceDirectoryLabel = New MKNetLib.ctl_MKLabel()
        Me.XmlFileLabel = New MKNetLib.ctl_MKLabel()
        Me.BottomPanel = New MKNetLib.ctl_MKPanel()
        Me.MoveCheckBox = New MKNetLib.ctl_MKCheckBox(Me._components)
        Me.RunButton = New MKNetLib.ctl_MKButton()
        Me.MainPanel = New MKNetLib.ctl_MKPanel()
        Me.MainLeftGroupBox = New MKNetLib.ctl_MKGroupBox(Me._components)
        Me.MainDataGridView = New MKNetLib.ctl_MKDataGridView(Me._components)
        Me.GameIdGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NameGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RomFilesTextGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MatchGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MainContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.RemoveMatchMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GameBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.RomDataSet = New System.Data.DataSet()
        Me.GameTable = New System.Data.DataTable()
        Me.NameColumn2 = New System.Data.DataColumn()
        Me.PathColumn = New System.Data.DataColumn()
        Me.SizeColumn = New System.Data.DataColumn()
        Me.StatusColumn = New System.Data.DataColumn()
        Me.CrcColumn = New System.Data.DataColumn()
        Me.DescriptionColumn = New System.Data.DataColumn()
        Me.YearColumn = New System.Data.DataColumn()
        Me.ThumbnailColumn = New System.Data.DataColumn()
        Me.GenreColumn2 = New System.Data.DataColumn()
        Me.RomFilesTable = New System.Data.DataTable()
        Me.PublisherColumn = New System.Data.DataColumn()
        Me.DeveloperColumn = New System.Data.DataColumn()
        Me.RatingColumn = New System.Data.DataColumn()
        Me.ReleaseDateColumn = New System.Data.DataColumn()
        Me.FileColumn = New System.Data.DataColumn()
        Me.PathColumn2 = New System.Data.DataColumn()
        Me.MatchScoresTable = New System.Data.DataTable()
        Me.PlatformIdColumn = New System.Data.DataColumn()
        Me.PlatformNameColumn = New System.Data.DataColumn()
        Me.RegionColumn = New System.Data.DataColumn()
        Me.LanguageColumn = New System.Data.DataColumn()
        Me.FileNameColumn = New System.Data.DataColumn()
        Me.SelectedTable = New System.Data.DataTable()
        Me.FileSizeColumn = New System.Data.DataColumn()
        Me.FileHashColumn = New System.Data.DataColumn()
        Me.FileDateColumn = New System.Data.DataColumn()
        Me.ImageTable = New System.Data.DataTable()
        Me.ImagePathColumn = New System.Data.DataColumn()
        Me.ImageTypeColumn = New System.Data.DataColumn()
        Me.ChoiceTable = New System.Data.DataTable()
        Me.NameColumn = New System.Data.DataColumn()
        Me.SizeColumn2 = New System.Data.DataColumn()
        Me.DateColumn = New System.Data.DataColumn()
        Me.IdColumn = New System.Data.DataColumn()
        Me.MainSplitter = New MKNetLib.ctl_MKSplitter(Me._components)
        Me.MainRightPanel = New MKNetLib.ctl_MKPanel()
        Me.FilesPanel = New MKNetLib.ctl_MKPanel()
        Me.AutoScrollBestMatchCheckBox = New MKNetLib.ctl_MKCheckBox(Me._components)
        Me.AutoSaveCheckBox = New MKNetLib.ctl_MKCheckBox(Me._components)
        Me.ChoiceLabel = New MKNetLib.ctl_MKLabel()
        Me.ClearSelectionButton = New MKNetLib.ctl_MKButton()
        Me.SearchLabel = New MKNetLib.ctl_MKLabel()
        Me.SaveButton = New MKNetLib.ctl_MKButton()
        Me.FilterTextBox = New MKNetLib.ctl_MKTextBox()
        Me.ChoiceDataGridView = New MKNetLib.ctl_MKDataGridView(Me._components)
        Me.ChoiceUseGridColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ChoiceNameGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChoiceMatchGridColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ChoiceBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.MainRightSplitter = New MKNetLib.ctl_MKSplitter(Me._components)
        Me.MainRightPreviewGroupBox = New MKNetLib.ctl_MKGroupCheckBox(Me._components)
        Me.PreviewPicturePanel = New MKNetLib.ctl_MKPanel()
        Me.PreviewPictureBox = New MKNetLib.ctl_MKPictureBox(Me._components)
        Me.PreviewSettingsPanel = New MKNetLib.ctl_MKPanel()
        Me.PreviewLimitSpinBox = New MKNetLib.ctl_MKSpinBox(Me._components)
        Me.PreviewLimitKbLabel = New MKNetLib.ctl_MKLabel()
        Me.PreviewLimitLabel = New MKNetLib.ctl_MKLabel()
        Me.PropertiesGroupBox = New MKNetLib.ctl_MKGroupBox(Me._components)
        Me.SearchTextBox = New MKNetLib.ctl_MKTextBox()
        Me.PathTextBox2 = New MKNetLib.ctl_MKTextBox()
        Me.PathLabel2 = New MKNetLib.ctl_MKLabel()
        Me.NameTextBox = New MKNetLib.ctl_MKTextBox()
        Me.DateLabel = New MKNetLib.ctl_MKLabel()
        Me.FolderTextBox = New MKNetLib.ctl_MKTextBox()
        Me.SizeLabel = New MKNetLib.ctl_MKLabel()
        Me.FilterTextBox2 = New MKNetLib.ctl_MKTextBox()
        Me.CountLabel = New MKNetLib.ctl_MKLabel()
        Me.GameNameTextBox = New MKNetLib.ctl_MKTextBox()
        Me.StatusLabel = New MKNetLib.ctl_MKLabel()
        Me.TitleLabel = New MKNetLib.ctl_MKLabel()
        Me.MainMenuStrip = New MKNetLib.ctl_MKMenuStrip(Me._components)
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LoadMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RomFilesBindingSource = New System.Windows.Forms.BindingSource(Me._components)
        Me.TopPanel.SuspendLayout()
        CType(Me.PreferBonusSpinBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.BottomPanel.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.MainLeftGroupBox.SuspendLayout()
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainContextMenuStrip.SuspendLayout()
        CType(Me.GameBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RomDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GameTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RomFilesTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MatchScoresTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SelectedTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageTable, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChoiceTable, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainRightPanel.SuspendLayout()
        Me.FilesPanel.SuspendLayout()
        CType(Me.ChoiceDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChoiceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MainRightPreviewGroupBox.SuspendLayout()
        Me.PreviewPicturePanel.SuspendLayout()
        CType(Me.PreviewPictureBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PreviewSettingsPanel.SuspendLayout()
        CType(Me.PreviewLimitSpinBox, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PropertiesGroupBox.SuspendLayout()
        Me.MainMenuStrip.SuspendLayout()
        CType(Me.RomFilesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TopPanel
        '
        Me.TopPanel.Controls.Add(Me.OnlyKeepBestMatchCheckBox)
        Me.TopPanel.Controls.Add(Me.DirectoryModeCheckBox)
        Me.TopPanel.Controls.Add(Me.PreferBonusSpinBox)
        Me.TopPanel.Controls.Add(Me.ScanButton)
        Me.TopPanel.Controls.Add(Me.OpenDestinationDirectoryButton)
        Me.TopPanel.Controls.Add(Me.OpenSourceDirectoryButton)
        Me.TopPanel.Controls.Add(Me.OpenXmlFileButton)
        Me.TopPanel.Controls.Add(Me.PreferredTextBox)
        Me.TopPanel.Controls.Add(Me.RomFileExtensionsTextBox)
        Me.TopPanel.Controls.Add(Me.DestinationDirectoryTextBox)
        Me.TopPanel.Controls.Add(Me.SourceDirectoryTextBox)
        Me.TopPanel.Controls.Add(Me.XmlFileTextBox)
        Me.TopPanel.Controls.Add(Me.OnlyKeepBestMatchLabel)
        Me.TopPanel.Controls.Add(Me.DirectoryModeLabel)
        Me.TopPanel.Controls.Add(Me.PreferBonusLabel)
        Me.TopPanel.Controls.Add(Me.PreferredLabel)
        Me.TopPanel.Controls.Add(Me.ExtensionsLabel)
        Me.TopPanel.Controls.Add(Me.DestinationDirectoryLabel)
        Me.TopPanel.Controls.Add(Me.SourceDirectoryLabel)
        Me.TopPanel.Controls.Add(Me.XmlFileLabel)
        Me.TopPanel.Dock = System.Windows.Forms.DockStyle.Top
        Me.TopPanel.Location = New System.Drawing.Point(0, 24)
        Me.TopPanel.Name = "panGlobalHeader"
        Me.TopPanel.Size = New System.Drawing.Size(834, 95)
        Me.TopPanel.TabIndex = 0
        Me.TopPanel.TipText = Nothing
        '
        'OnlyKeepBestMatchCheckBox
        '
        Me.OnlyKeepBestMatchCheckBox.AutoSize = True
        Me.OnlyKeepBestMatchCheckBox.Checked = True
        Me.OnlyKeepBestMatchCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.OnlyKeepBestMatchCheckBox.Location = New System.Drawing.Point(737, 75)
        Me.OnlyKeepBestMatchCheckBox.Name = "cbGlobalIsSet"
        Me.OnlyKeepBestMatchCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.OnlyKeepBestMatchCheckBox.TabIndex = 5
        Me.OnlyKeepBestMatchCheckBox.UseVisualStyleBackColor = True
        '
        'DirectoryModeCheckBox
        '
        Me.DirectoryModeCheckBox.AutoSize = True
        Me.DirectoryModeCheckBox.Location = New System.Drawing.Point(601, 75)
        Me.DirectoryModeCheckBox.Name = "cbGlobalIsDef"
        Me.DirectoryModeCheckBox.Size = New System.Drawing.Size(15, 14)
        Me.DirectoryModeCheckBox.TabIndex = 5
        Me.DirectoryModeCheckBox.UseVisualStyleBackColor = True
        '
        'PreferBonusSpinBox
        '
        Me.PreferBonusSpinBox.Location = New System.Drawing.Point(470, 72)
        Me.PreferBonusSpinBox.Name = "txtGlobalMaxThreads"
        Me.PreferBonusSpinBox.Size = New System.Drawing.Size(36, 20)
        Me.PreferBonusSpinBox.TabIndex = 4
        Me.PreferBonusSpinBox.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'ScanButton
        '
        Me.ScanButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ScanButton.Image = Global.My.Resources.Resources.arrow_refresh_small
        Me.ScanButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ScanButton.Location = New System.Drawing.Point(769, 71)
        Me.ScanButton.Name = "btnGlobalRefresh"
        Me.ScanButton.Size = New System.Drawing.Size(62, 22)
        Me.ScanButton.TabIndex = 3
        Me.ScanButton.Text = "R&efresh"
        Me.ScanButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ScanButton.TipText = Nothing
        Me.ScanButton.UseVisualStyleBackColor = True
        '
        'OpenDestinationDirectoryButton
        '
        Me.OpenDestinationDirectoryButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpenDestinationDirectoryButton.Image = Global.My.Resources.Resources.folder
        Me.OpenDestinationDirectoryButton.Location = New System.Drawing.Point(800, 49)
        Me.OpenDestinationDirectoryButton.Name = "btnGlobalSetExe"
        Me.OpenDestinationDirectoryButton.Size = New System.Drawing.Size(31, 20)
        Me.OpenDestinationDirectoryButton.TabIndex = 2
        Me.OpenDestinationDirectoryButton.TipText = "Set default exe path"
        Me.OpenDestinationDirectoryButton.UseVisualStyleBackColor = True
        '
        'OpenSourceDirectoryButton
        '
        Me.OpenSourceDirectoryButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpenSourceDirectoryButton.Image = Global.My.Resources.Resources.folder
        Me.OpenSourceDirectoryButton.Location = New System.Drawing.Point(800, 26)
        Me.OpenSourceDirectoryButton.Name = "btnGlobalSetRomPath"
        Me.OpenSourceDirectoryButton.Size = New System.Drawing.Size(31, 20)
        Me.OpenSourceDirectoryButton.TabIndex = 2
        Me.OpenSourceDirectoryButton.TipText = "Set default rom path"
        Me.OpenSourceDirectoryButton.UseVisualStyleBackColor = True
        '
        'OpenXmlFileButton
        '
        Me.OpenXmlFileButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OpenXmlFileButton.Image = Global.My.Resources.Resources.folder
        Me.OpenXmlFileButton.Location = New System.Drawing.Point(800, 3)
        Me.OpenXmlFileButton.Name = "btnGlobalSetClrPath"
        Me.OpenXmlFileButton.Size = New System.Drawing.Size(31, 20)
        Me.OpenXmlFileButton.TabIndex = 2
        Me.OpenXmlFileButton.TipText = "Set default clr path"
        Me.OpenXmlFileButton.UseVisualStyleBackColor = True
        '
        'PreferredTextBox
        '
        Me.PreferredTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreferredTextBox.Location = New System.Drawing.Point(292, 72)
        Me.PreferredTextBox.Name = "txtGlobalClrFilter"
        Me.PreferredTextBox.Size = New System.Drawing.Size(84, 20)
        Me.PreferredTextBox.TabIndex = 1
        Me.PreferredTextBox.Text = "*.* |"
        Me.PreferredTextBox.TipText = "Clr file filter"
        '
        'RomFileExtensionsTextBox
        '
        Me.RomFileExtensionsTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RomFileExtensionsTextBox.Location = New System.Drawing.Point(119, 72)
        Me.RomFileExtensionsTextBox.Name = "txtGlobalOptions"
        Me.RomFileExtensionsTextBox.Size = New System.Drawing.Size(79, 20)
        Me.RomFileExtensionsTextBox.TabIndex = 1
        Me.RomFileExtensionsTextBox.Text = "NoOpts"
        Me.RomFileExtensionsTextBox.TipText = "Da Cmd Options fo yo program"
        '
        'DestinationDirectoryTextBox
        '
        Me.DestinationDirectoryTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DestinationDirectoryTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.DestinationDirectoryTextBox.Location = New System.Drawing.Point(119, 49)
        Me.DestinationDirectoryTextBox.Name = "txtGlobalRomPath"
        Me.DestinationDirectoryTextBox.Size = New System.Drawing.Size(678, 20)
        Me.DestinationDirectoryTextBox.TabIndex = 1
        Me.DestinationDirectoryTextBox.TipText = "Global Rom path"
        '
        'SourceDirectoryTextBox
        '
        Me.SourceDirectoryTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SourceDirectoryTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SourceDirectoryTextBox.Location = New System.Drawing.Point(119, 26)
        Me.SourceDirectoryTextBox.Name = "txtGlobalClrPath"
        Me.SourceDirectoryTextBox.Size = New System.Drawing.Size(678, 20)
        Me.SourceDirectoryTextBox.TabIndex = 1
        Me.SourceDirectoryTextBox.TipText = "Clr Path"
        '
        'XmlFileTextBox
        '
        Me.XmlFileTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XmlFileTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.XmlFileTextBox.Location = New System.Drawing.Point(119, 3)
        Me.XmlFileTextBox.Name = "txtGlobalExePath"
        Me.XmlFileTextBox.Size = New System.Drawing.Size(678, 20)
        Me.XmlFileTextBox.TabIndex = 1
        Me.XmlFileTextBox.TipText = "Exe Path"
        '
        'OnlyKeepBestMatchLabel
        '
        Me.OnlyKeepBestMatchLabel.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.OnlyKeepBestMatchLabel.Location = New System.Drawing.Point(618, 72)
        Me.OnlyKeepBestMatchLabel.Name = "lblGlobalIsSet"
        Me.OnlyKeepBestMatchLabel.Size = New System.Drawing.Size(115, 20)
        Me.OnlyKeepBestMatchLabel.TabIndex = 0
        Me.OnlyKeepBestMatchLabel.Text = "Is Set:"
        Me.OnlyKeepBestMatchLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.OnlyKeepBestMatchLabel.TipText = "if True the global data is used as default for all Threads"
        '
        'DirectoryModeLabel
        '
        Me.DirectoryModeLabel.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DirectoryModeLabel.Location = New System.Drawing.Point(509, 72)
        Me.DirectoryModeLabel.Name = "lblGlobalIsDef"
        Me.DirectoryModeLabel.Size = New System.Drawing.Size(88, 20)
        Me.DirectoryModeLabel.TabIndex = 0
        Me.DirectoryModeLabel.Text = "Is Default:"
        Me.DirectoryModeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DirectoryModeLabel.TipText = "if True this global data is the default settings"
        '
        'PreferBonusLabel
        '
        Me.PreferBonusLabel.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PreferBonusLabel.Location = New System.Drawing.Point(379, 72)
        Me.PreferBonusLabel.Name = "lblGlobalMaxThreads"
        Me.PreferBonusLabel.Size = New System.Drawing.Size(88, 20)
        Me.PreferBonusLabel.TabIndex = 0
        Me.PreferBonusLabel.Text = "Max Threads:"
        Me.PreferBonusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PreferBonusLabel.TipText = Nothing
        '
        'PreferredLabel
        '
        Me.PreferredLabel.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.PreferredLabel.Location = New System.Drawing.Point(201, 72)
        Me.PreferredLabel.Name = "lblGlobalClrFilter"
        Me.PreferredLabel.Size = New System.Drawing.Size(88, 20)
        Me.PreferredLabel.TabIndex = 0
        Me.PreferredLabel.Text = "Clr Filter:"
        Me.PreferredLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PreferredLabel.TipText = Nothing
        '
        'ExtensionsLabel
        '
        Me.ExtensionsLabel.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.ExtensionsLabel.Location = New System.Drawing.Point(3, 72)
        Me.ExtensionsLabel.Name = "lblGlobalOptions"
        Me.ExtensionsLabel.Size = New System.Drawing.Size(113, 20)
        Me.ExtensionsLabel.TabIndex = 0
        Me.ExtensionsLabel.Text = "Global Options:"
        Me.ExtensionsLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ExtensionsLabel.TipText = Nothing
        '
        'DestinationDirectoryLabel
        '
        Me.DestinationDirectoryLabel.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.DestinationDirectoryLabel.Location = New System.Drawing.Point(3, 49)
        Me.DestinationDirectoryLabel.Name = "lblGlobalRomPath"
        Me.DestinationDirectoryLabel.Size = New System.Drawing.Size(113, 20)
        Me.DestinationDirectoryLabel.TabIndex = 0
        Me.DestinationDirectoryLabel.Text = "Global Rom Path:"
        Me.DestinationDirectoryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DestinationDirectoryLabel.TipText = Nothing
        '
        'SourceDirectoryLabel
        '
        Me.SourceDirectoryLabel.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SourceDirectoryLabel.Location = New System.Drawing.Point(3, 26)
        Me.SourceDirectoryLabel.Name = "lblGlobalClrPath"
        Me.SourceDirectoryLabel.Size = New System.Drawing.Size(113, 20)
        Me.SourceDirectoryLabel.TabIndex = 0
        Me.SourceDirectoryLabel.Text = "Global Clr Path:"
        Me.SourceDirectoryLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SourceDirectoryLabel.TipText = Nothing
        '
        'XmlFileLabel
        '
        Me.XmlFileLabel.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.XmlFileLabel.Location = New System.Drawing.Point(3, 3)
        Me.XmlFileLabel.Name = "lblGlobalExePath"
        Me.XmlFileLabel.Size = New System.Drawing.Size(113, 20)
        Me.XmlFileLabel.TabIndex = 0
        Me.XmlFileLabel.Text = "Global Exe Path:"
        Me.XmlFileLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.XmlFileLabel.TipText = Nothing
        '
        'BottomPanel
        '
        Me.BottomPanel.Controls.Add(Me.MoveCheckBox)
        Me.BottomPanel.Controls.Add(Me.RunButton)
        Me.BottomPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BottomPanel.Location = New System.Drawing.Point(0, 526)
        Me.BottomPanel.Name = "panThreadHeader"
        Me.BottomPanel.Size = New System.Drawing.Size(834, 36)
        Me.BottomPanel.TabIndex = 1
        Me.BottomPanel.TipText = Nothing
        '
        'MoveCheckBox
        '
        Me.MoveCheckBox.AutoSize = True
        Me.MoveCheckBox.Location = New System.Drawing.Point(71, 11)
        Me.MoveCheckBox.Name = "cbThreadNoGUI"
        Me.MoveCheckBox.Size = New System.Drawing.Size(129, 17)
        Me.MoveCheckBox.TabIndex = 1
        Me.MoveCheckBox.Text = "Launch without GUI"
        Me.MoveCheckBox.UseVisualStyleBackColor = True
        '
        'RunButton
        '
        Me.RunButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.RunButton.Image = Global.My.Resources.Resources.resultset_next
        Me.RunButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.RunButton.Location = New System.Drawing.Point(3, 4)
        Me.RunButton.Name = "btnAddNewThread"
        Me.RunButton.Size = New System.Drawing.Size(62, 29)
        Me.RunButton.TabIndex = 0
        Me.RunButton.Text = "&New"
        Me.RunButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.RunButton.TipText = Nothing
        Me.RunButton.UseVisualStyleBackColor = True
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.MainLeftGroupBox)
        Me.MainPanel.Controls.Add(Me.MainSplitter)
        Me.MainPanel.Controls.Add(Me.MainRightPanel)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(0, 119)
        Me.MainPanel.Name = "panThreadControls"
        Me.MainPanel.Size = New System.Drawing.Size(834, 407)
        Me.MainPanel.TabIndex = 2
        Me.MainPanel.TipText = Nothing
        '
        'MainLeftGroupBox
        '
        Me.MainLeftGroupBox.Controls.Add(Me.MainDataGridView)
        Me.MainLeftGroupBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLeftGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.MainLeftGroupBox.Name = "GroupBox1"
        Me.MainLeftGroupBox.Size = New System.Drawing.Size(417, 407)
        Me.MainLeftGroupBox.TabIndex = 0
        Me.MainLeftGroupBox.TabStop = False
        Me.MainLeftGroupBox.Text = "Threads"
        Me.MainLeftGroupBox.TipText = Nothing
        '
        'MainDataGridView
        '
        Me.MainDataGridView.AllowUserToAddRows = False
        Me.MainDataGridView.AllowUserToDeleteRows = False
        Me.MainDataGridView.AllowUserToResizeRows = False
        Me.MainDataGridView.AutoGenerateColumns = False
        Me.MainDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.MainDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.MainDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.MainDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.MainDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.GameIdGridColumn, Me.NameGridColumn, Me.RomFilesTextGridColumn, Me.MatchGridColumn})
        Me.MainDataGridView.ContextMenuStrip = Me.MainContextMenuStrip
        Me.MainDataGridView.DataSource = Me.GameBindingSource
        Me.MainDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainDataGridView.GridColor = System.Drawing.SystemColors.ControlLight
        Me.MainDataGridView.Location = New System.Drawing.Point(3, 16)
        Me.MainDataGridView.Name = "ctlGrid_Threads"
        Me.MainDataGridView.ReadOnly = True
        Me.MainDataGridView.RowHeadersVisible = False
        Me.MainDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.MainDataGridView.Size = New System.Drawing.Size(411, 388)
        Me.MainDataGridView.TabIndex = 0
        '
        'GameIdGridColumn
        '
        Me.GameIdGridColumn.DataPropertyName = "ThreadID"
        Me.GameIdGridColumn.HeaderText = "#"
        Me.GameIdGridColumn.Name = "ThreadID"
        Me.GameIdGridColumn.ReadOnly = True
        Me.GameIdGridColumn.Width = 40
        '
        'NameGridColumn
        '
        Me.NameGridColumn.DataPropertyName = "Description"
        Me.NameGridColumn.HeaderText = "Description"
        Me.NameGridColumn.Name = "NameColumn"
        Me.NameGridColumn.ReadOnly = True
        Me.NameGridColumn.Width = 280
        '
        'RomFilesTextGridColumn
        '
        Me.RomFilesTextGridColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.RomFilesTextGridColumn.DataPropertyName = "ExePath"
        Me.RomFilesTextGridColumn.HeaderText = "ExePath"
        Me.RomFilesTextGridColumn.Name = "ExePath"
        Me.RomFilesTextGridColumn.ReadOnly = True
        '
        'MatchGridColumn
        '
        Me.MatchGridColumn.DataPropertyName = "IsDef"
        Me.MatchGridColumn.HeaderText = "IsDef"
        Me.MatchGridColumn.Name = "IsDef"
        Me.MatchGridColumn.ReadOnly = True
        Me.MatchGridColumn.Width = 75
        '
        'MainContextMenuStrip
        '
        Me.MainContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.RemoveMatchMenuItem})
        Me.MainContextMenuStrip.Name = "ContextMenuStrip1"
        Me.MainContextMenuStrip.Size = New System.Drawing.Size(174, 26)
        '
        'RemoveMatchMenuItem
        '
        Me.RemoveMatchMenuItem.Image = Global.My.Resources.Resources.delete
        Me.RemoveMatchMenuItem.Name = "cmsItemRemoveThread"
        Me.RemoveMatchMenuItem.Size = New System.Drawing.Size(173, 22)
        Me.RemoveMatchMenuItem.Text = "&Remove Thread"
        '
        'GameBindingSource
        '
        Me.GameBindingSource.DataSource = Me.RomDataSet
        Me.GameBindingSource.DataMember = "tbl_Threads"
        '
        'RomDataSet
        '
        Me.RomDataSet.DataSetName = "NewDataSet"
        Me.RomDataSet.Tables.AddRange(New System.Data.DataTable() {Me.GameTable, Me.RomFilesTable, Me.MatchScoresTable, Me.SelectedTable, Me.ImageTable, Me.ChoiceTable})
        '
        'GameTable
        '
        Me.GameTable.Columns.AddRange(New System.Data.DataColumn() {Me.NameColumn2, Me.PathColumn, Me.SizeColumn, Me.StatusColumn, Me.CrcColumn, Me.DescriptionColumn, Me.YearColumn, Me.ThumbnailColumn, Me.GenreColumn2})
        Me.GameTable.TableName = "tbl_Threads"
        '
        'NameColumn2
        '
        Me.NameColumn2.ColumnMapping = System.Data.MappingType.Attribute
        Me.NameColumn2.ColumnName = "Description"
        '
        'PathColumn
        '
        Me.PathColumn.ColumnName = "CmdOption"
        '
        'SizeColumn
        '
        Me.SizeColumn.ColumnName = "IsSet"
        '
        'StatusColumn
        '
        Me.StatusColumn.ColumnName = "RomPath"
        '
        'CrcColumn
        '
        Me.CrcColumn.ColumnName = "ClrPath"
        '
        'DescriptionColumn
        '
        Me.DescriptionColumn.ColumnName = "ClrFilter"
        '
        'YearColumn
        '
        Me.YearColumn.AllowDBNull = False
        Me.YearColumn.AutoIncrement = True
        Me.YearColumn.AutoIncrementSeed = 1
        Me.YearColumn.ColumnName = "ThreadID"
        Me.YearColumn.DataType = GetType(Integer)
        '
        'ThumbnailColumn
        '
        Me.ThumbnailColumn.ColumnName = "ExePath"
        '
        'GenreColumn2
        '
        Me.GenreColumn2.Caption = "IsDef"
        Me.GenreColumn2.ColumnName = "IsDef"
        '
        'RomFilesTable
        '
        Me.RomFilesTable.Columns.AddRange(New System.Data.DataColumn() {Me.PublisherColumn, Me.DeveloperColumn, Me.RatingColumn, Me.ReleaseDateColumn, Me.FileColumn, Me.PathColumn2})
        Me.RomFilesTable.TableName = "tbl_Platforms"
        '
        'PublisherColumn
        '
        Me.PublisherColumn.AllowDBNull = False
        Me.PublisherColumn.AutoIncrement = True
        Me.PublisherColumn.AutoIncrementSeed = 1
        Me.PublisherColumn.ColumnName = "PlatformID"
        Me.PublisherColumn.DataType = GetType(Integer)
        '
        'DeveloperColumn
        '
        Me.DeveloperColumn.ColumnName = "Descr"
        '
        'RatingColumn
        '
        Me.RatingColumn.ColumnName = "HSAlterPath"
        '
        'ReleaseDateColumn
        '
        Me.ReleaseDateColumn.ColumnName = "GlobalHSPath"
        '
        'FileColumn
        '
        Me.FileColumn.ColumnName = "GlobalEmuPath"
        '
        'PathColumn2
        '
        Me.PathColumn2.ColumnName = "HasZipBias"
        Me.PathColumn2.DataType = GetType(Boolean)
        Me.PathColumn2.DefaultValue = False
        '
        'MatchScoresTable
        '
        Me.MatchScoresTable.Columns.AddRange(New System.Data.DataColumn() {Me.PlatformIdColumn, Me.PlatformNameColumn, Me.RegionColumn, Me.LanguageColumn, Me.FileNameColumn})
        Me.MatchScoresTable.TableName = "tbl_Roms"
        '
        'PlatformIdColumn
        '
        Me.PlatformIdColumn.AllowDBNull = False
        Me.PlatformIdColumn.AutoIncrement = True
        Me.PlatformIdColumn.AutoIncrementSeed = 1
        Me.PlatformIdColumn.ColumnName = "ID"
        Me.PlatformIdColumn.DataType = GetType(Integer)
        '
        'PlatformNameColumn
        '
        Me.PlatformNameColumn.AllowDBNull = False
        Me.PlatformNameColumn.ColumnName = "PlatformID"
        Me.PlatformNameColumn.DataType = GetType(Integer)
        '
        'RegionColumn
        '
        Me.RegionColumn.AllowDBNull = False
        Me.RegionColumn.ColumnName = "ThreadID"
        Me.RegionColumn.DataType = GetType(Integer)
        '
        'LanguageColumn
        '
        Me.LanguageColumn.ColumnName = "Path"
        '
        'FileNameColumn
        '
        Me.FileNameColumn.ColumnName = "isOkay"
        Me.FileNameColumn.DataType = GetType(Boolean)
        '
        'SelectedTable
        '
        Me.SelectedTable.Columns.AddRange(New System.Data.DataColumn() {Me.FileSizeColumn, Me.FileHashColumn, Me.FileDateColumn})
        Me.SelectedTable.TableName = "tbl_Preview"
        '
        'FileSizeColumn
        '
        Me.FileSizeColumn.AllowDBNull = False
        Me.FileSizeColumn.AutoIncrement = True
        Me.FileSizeColumn.AutoIncrementSeed = 1
        Me.FileSizeColumn.ColumnName = "ID"
        Me.FileSizeColumn.DataType = GetType(Integer)
        '
        'FileHashColumn
        '
        Me.FileHashColumn.AllowDBNull = False
        Me.FileHashColumn.ColumnName = "ThreadID"
        Me.FileHashColumn.DataType = GetType(Integer)
        '
        'FileDateColumn
        '
        Me.FileDateColumn.AllowDBNull = False
        Me.FileDateColumn.ColumnName = "PlatformID"
        Me.FileDateColumn.DataType = GetType(Integer)
        '
        'ImageTable
        '
        Me.ImageTable.Columns.AddRange(New System.Data.DataColumn() {Me.ImagePathColumn, Me.ImageTypeColumn})
        Me.ImageTable.Constraints.AddRange(New System.Data.Constraint() {New System.Data.UniqueConstraint("Constraint1", New String() {"URL"}, True)})
        Me.ImageTable.PrimaryKey = New System.Data.DataColumn() {Me.ImagePathColumn}
        Me.ImageTable.TableName = "tbl_Pics"
        '
        'ImagePathColumn
        '
        Me.ImagePathColumn.AllowDBNull = False
        Me.ImagePathColumn.ColumnName = "URL"
        '
        'ImageTypeColumn
        '
        Me.ImageTypeColumn.ColumnName = "FileType"
        '
        'ChoiceTable
        '
        Me.ChoiceTable.Columns.AddRange(New System.Data.DataColumn() {Me.NameColumn, Me.SizeColumn2, Me.DateColumn, Me.IdColumn})
        Me.ChoiceTable.TableName = "tbl_Selection"
        '
        'NameColumn
        '
        Me.NameColumn.AllowDBNull = False
        Me.NameColumn.ColumnName = "Use"
        Me.NameColumn.DataType = GetType(Boolean)
        Me.NameColumn.DefaultValue = False
        '
        'SizeColumn2
        '
        Me.SizeColumn2.ColumnName = "Descr"
        '
        'DateColumn
        '
        Me.DateColumn.ColumnName = "IsDef"
        '
        'IdColumn
        '
        Me.IdColumn.AllowDBNull = False
        Me.IdColumn.ColumnName = "PlatformID"
        Me.IdColumn.DataType = GetType(Integer)
        '
        'MainSplitter
        '
        Me.MainSplitter.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MainSplitter.Dock = System.Windows.Forms.DockStyle.Right
        Me.MainSplitter.Location = New System.Drawing.Point(417, 0)
        Me.MainSplitter.Name = "Splitter1"
        Me.MainSplitter.Size = New System.Drawing.Size(5, 407)
        Me.MainSplitter.TabIndex = 1
        Me.MainSplitter.TabStop = False
        Me.MainSplitter.TipText = Nothing
        '
        'MainRightPanel
        '
        Me.MainRightPanel.Controls.Add(Me.FilesPanel)
        Me.MainRightPanel.Controls.Add(Me.MainRightSplitter)
        Me.MainRightPanel.Controls.Add(Me.MainRightPreviewGroupBox)
        Me.MainRightPanel.Controls.Add(Me.PropertiesGroupBox)
        Me.MainRightPanel.Dock = System.Windows.Forms.DockStyle.Right
        Me.MainRightPanel.Location = New System.Drawing.Point(422, 0)
        Me.MainRightPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.MainRightPanel.Name = "panThreadRHS"
        Me.MainRightPanel.Size = New System.Drawing.Size(412, 407)
        Me.MainRightPanel.TabIndex = 1
        Me.MainRightPanel.TipText = Nothing
        '
        'FilesPanel
        '
        Me.FilesPanel.Controls.Add(Me.AutoScrollBestMatchCheckBox)
        Me.FilesPanel.Controls.Add(Me.AutoSaveCheckBox)
        Me.FilesPanel.Controls.Add(Me.ChoiceLabel)
        Me.FilesPanel.Controls.Add(Me.ClearSelectionButton)
        Me.FilesPanel.Controls.Add(Me.SearchLabel)
        Me.FilesPanel.Controls.Add(Me.SaveButton)
        Me.FilesPanel.Controls.Add(Me.FilterTextBox)
        Me.FilesPanel.Controls.Add(Me.ChoiceDataGridView)
        Me.FilesPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FilesPanel.Location = New System.Drawing.Point(0, 132)
        Me.FilesPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.FilesPanel.Name = "panThreadRHS_Top"
        Me.FilesPanel.Size = New System.Drawing.Size(412, 119)
        Me.FilesPanel.TabIndex = 3
        Me.FilesPanel.TipText = Nothing
        '
        'AutoScrollBestMatchCheckBox
        '
        Me.AutoScrollBestMatchCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AutoScrollBestMatchCheckBox.AutoSize = True
        Me.AutoScrollBestMatchCheckBox.BackColor = System.Drawing.SystemColors.HotTrack
        Me.AutoScrollBestMatchCheckBox.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.AutoScrollBestMatchCheckBox.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.AutoScrollBestMatchCheckBox.Location = New System.Drawing.Point(226, 6)
        Me.AutoScrollBestMatchCheckBox.Name = "cbThreadPics"
        Me.AutoScrollBestMatchCheckBox.Size = New System.Drawing.Size(182, 17)
        Me.AutoScrollBestMatchCheckBox.TabIndex = 5
        Me.AutoScrollBestMatchCheckBox.Text = "Print bunny matrix to log (true/false)"
        Me.AutoScrollBestMatchCheckBox.UseVisualStyleBackColor = False
        '
        'AutoSaveCheckBox
        '
        Me.AutoSaveCheckBox.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AutoSaveCheckBox.AutoSize = True
        Me.AutoSaveCheckBox.Checked = True
        Me.AutoSaveCheckBox.CheckState = System.Windows.Forms.CheckState.Checked
        Me.AutoSaveCheckBox.Location = New System.Drawing.Point(338, 98)
        Me.AutoSaveCheckBox.Name = "cbThreadSkipDL"
        Me.AutoSaveCheckBox.Size = New System.Drawing.Size(71, 17)
        Me.AutoSaveCheckBox.TabIndex = 5
        Me.AutoSaveCheckBox.Text = "Skipping"
        Me.AutoSaveCheckBox.UseVisualStyleBackColor = True
        '
        'ChoiceLabel
        '
        Me.ChoiceLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChoiceLabel.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ChoiceLabel.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChoiceLabel.ForeColor = System.Drawing.SystemColors.HighlightText
        Me.ChoiceLabel.Location = New System.Drawing.Point(4, 4)
        Me.ChoiceLabel.Name = "lblSelThrdHeader"
        Me.ChoiceLabel.Size = New System.Drawing.Size(405, 20)
        Me.ChoiceLabel.TabIndex = 2
        Me.ChoiceLabel.Text = "Selected Thread"
        Me.ChoiceLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ChoiceLabel.TipText = Nothing
        '
        'ClearSelectionButton
        '
        Me.ClearSelectionButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.ClearSelectionButton.Image = Global.My.Resources.Resources.delete
        Me.ClearSelectionButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ClearSelectionButton.Location = New System.Drawing.Point(2, 93)
        Me.ClearSelectionButton.Name = "btnThreadViewList"
        Me.ClearSelectionButton.Size = New System.Drawing.Size(87, 24)
        Me.ClearSelectionButton.TabIndex = 4
        Me.ClearSelectionButton.Text = "View List"
        Me.ClearSelectionButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ClearSelectionButton.TipText = Nothing
        Me.ClearSelectionButton.UseVisualStyleBackColor = True
        '
        'SearchLabel
        '
        Me.SearchLabel.BackColor = System.Drawing.SystemColors.InactiveCaption
        Me.SearchLabel.Location = New System.Drawing.Point(4, 27)
        Me.SearchLabel.Name = "lblThreadIndex"
        Me.SearchLabel.Size = New System.Drawing.Size(73, 20)
        Me.SearchLabel.TabIndex = 0
        Me.SearchLabel.Text = "Desc:"
        Me.SearchLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SearchLabel.TipText = Nothing
        '
        'SaveButton
        '
        Me.SaveButton.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SaveButton.Image = Global.My.Resources.Resources.disk
        Me.SaveButton.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.SaveButton.Location = New System.Drawing.Point(273, 93)
        Me.SaveButton.Name = "btnThreadSaveDesc"
        Me.SaveButton.Size = New System.Drawing.Size(62, 24)
        Me.SaveButton.TabIndex = 4
        Me.SaveButton.Text = "&Save"
        Me.SaveButton.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SaveButton.TipText = Nothing
        Me.SaveButton.UseVisualStyleBackColor = True
        '
        'FilterTextBox
        '
        Me.FilterTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilterTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterTextBox.Location = New System.Drawing.Point(80, 27)
        Me.FilterTextBox.Name = "txtSelThrdDesc"
        Me.FilterTextBox.Size = New System.Drawing.Size(329, 20)
        Me.FilterTextBox.TabIndex = 1
        Me.FilterTextBox.TipText = "Selected Thread Description"
        '
        'ChoiceDataGridView
        '
        Me.ChoiceDataGridView.AllowUserToAddRows = False
        Me.ChoiceDataGridView.AllowUserToDeleteRows = False
        Me.ChoiceDataGridView.AllowUserToResizeRows = False
        Me.ChoiceDataGridView.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChoiceDataGridView.AutoGenerateColumns = False
        Me.ChoiceDataGridView.BackgroundColor = System.Drawing.SystemColors.ControlLightLight
        Me.ChoiceDataGridView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ChoiceDataGridView.CellBorderStyle = System.Windows.Forms.DataGridViewCellBorderStyle.SingleHorizontal
        Me.ChoiceDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.ChoiceDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ChoiceUseGridColumn, Me.ChoiceNameGridColumn, Me.ChoiceMatchGridColumn})
        Me.ChoiceDataGridView.DataSource = Me.ChoiceBindingSource
        Me.ChoiceDataGridView.GridColor = System.Drawing.SystemColors.ControlLight
        Me.ChoiceDataGridView.Location = New System.Drawing.Point(4, 50)
        Me.ChoiceDataGridView.Name = "ctlDG_ThreadUpdate"
        Me.ChoiceDataGridView.RowHeadersVisible = False
        Me.ChoiceDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.ChoiceDataGridView.Size = New System.Drawing.Size(405, 41)
        Me.ChoiceDataGridView.TabIndex = 3
        '
        'ChoiceUseGridColumn
        '
        Me.ChoiceUseGridColumn.DataPropertyName = "HasZipBias"
        Me.ChoiceUseGridColumn.HeaderText = "Use"
        Me.ChoiceUseGridColumn.Name = "cbGridChk"
        Me.ChoiceUseGridColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ChoiceUseGridColumn.Width = 40
        '
        'ChoiceNameGridColumn
        '
        Me.ChoiceNameGridColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.ChoiceNameGridColumn.DataPropertyName = "Descr"
        Me.ChoiceNameGridColumn.HeaderText = "Platform"
        Me.ChoiceNameGridColumn.Name = "PlatTitleColumn"
        Me.ChoiceNameGridColumn.ReadOnly = True
        '
        'ChoiceMatchGridColumn
        '
        Me.ChoiceMatchGridColumn.DataPropertyName = "GlobalEmuPath"
        Me.ChoiceMatchGridColumn.HeaderText = "IsDef"
        Me.ChoiceMatchGridColumn.Name = "PlatIdxColumn"
        Me.ChoiceMatchGridColumn.ReadOnly = True
        Me.ChoiceMatchGridColumn.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.ChoiceMatchGridColumn.Width = 50
        '
        'ChoiceBindingSource
        '
        Me.ChoiceBindingSource.DataSource = Me.RomDataSet
        Me.ChoiceBindingSource.DataMember = "tbl_Platforms"
        Me.ChoiceBindingSource.Sort = ""
        '
        'MainRightSplitter
        '
        Me.MainRightSplitter.BackColor = System.Drawing.SystemColors.ControlLight
        Me.MainRightSplitter.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainRightSplitter.Location = New System.Drawing.Point(0, 251)
        Me.MainRightSplitter.Name = "Splitter2"
        Me.MainRightSplitter.Size = New System.Drawing.Size(412, 5)
        Me.MainRightSplitter.TabIndex = 1
        Me.MainRightSplitter.TabStop = False
        Me.MainRightSplitter.TipText = Nothing
        '
        'MainRightPreviewGroupBox
        '
        Me.MainRightPreviewGroupBox.Checked = True
        Me.MainRightPreviewGroupBox.Controls.Add(Me.PreviewPicturePanel)
        Me.MainRightPreviewGroupBox.Controls.Add(Me.PreviewSettingsPanel)
        Me.MainRightPreviewGroupBox.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MainRightPreviewGroupBox.Location = New System.Drawing.Point(0, 256)
        Me.MainRightPreviewGroupBox.MinimumSize = New System.Drawing.Size(0, 18)
        Me.MainRightPreviewGroupBox.Name = "ctlGrpBox_ThreadFileDL"
        Me.MainRightPreviewGroupBox.Size = New System.Drawing.Size(412, 151)
        Me.MainRightPreviewGroupBox.TabIndex = 2
        Me.MainRightPreviewGroupBox.TabStop = False
        Me.MainRightPreviewGroupBox.Text = "File Downloads (Rom Thumbnails)"
        Me.MainRightPreviewGroupBox.TipText = Nothing
        '
        'PreviewPicturePanel
        '
        Me.PreviewPicturePanel.Controls.Add(Me.PreviewPictureBox)
        Me.PreviewPicturePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviewPicturePanel.Location = New System.Drawing.Point(3, 16)
        Me.PreviewPicturePanel.Name = "panFileDLControls"
        Me.PreviewPicturePanel.Size = New System.Drawing.Size(406, 110)
        Me.PreviewPicturePanel.TabIndex = 2
        Me.PreviewPicturePanel.TipText = Nothing
        '
        'PreviewPictureBox
        '
        Me.PreviewPictureBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PreviewPictureBox.ImageLocation = ""
        Me.PreviewPictureBox.InitialImage = Nothing
        Me.PreviewPictureBox.Location = New System.Drawing.Point(0, 0)
        Me.PreviewPictureBox.Name = "ctlPicBox"
        Me.PreviewPictureBox.Size = New System.Drawing.Size(406, 110)
        Me.PreviewPictureBox.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PreviewPictureBox.TabIndex = 0
        Me.PreviewPictureBox.TabStop = False
        '
        'PreviewSettingsPanel
        '
        Me.PreviewSettingsPanel.Controls.Add(Me.PreviewLimitSpinBox)
        Me.PreviewSettingsPanel.Controls.Add(Me.PreviewLimitKbLabel)
        Me.PreviewSettingsPanel.Controls.Add(Me.PreviewLimitLabel)
        Me.PreviewSettingsPanel.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.PreviewSettingsPanel.Location = New System.Drawing.Point(3, 126)
        Me.PreviewSettingsPanel.Name = "ctlImgPanelSlider"
        Me.PreviewSettingsPanel.Size = New System.Drawing.Size(406, 22)
        Me.PreviewSettingsPanel.TabIndex = 1
        Me.PreviewSettingsPanel.TipText = Nothing
        '
        'PreviewLimitSpinBox
        '
        Me.PreviewLimitSpinBox.Location = New System.Drawing.Point(76, 1)
        Me.PreviewLimitSpinBox.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.PreviewLimitSpinBox.Name = "txtThreadBoxArt"
        Me.PreviewLimitSpinBox.Size = New System.Drawing.Size(51, 20)
        Me.PreviewLimitSpinBox.TabIndex = 1
        Me.PreviewLimitSpinBox.Value = New Decimal(New Integer() {1024, 0, 0, 0})
        '
        'PreviewLimitKbLabel
        '
        Me.PreviewLimitKbLabel.Location = New System.Drawing.Point(130, 1)
        Me.PreviewLimitKbLabel.Name = "lblSpinOutOf"
        Me.PreviewLimitKbLabel.Size = New System.Drawing.Size(40, 20)
        Me.PreviewLimitKbLabel.TabIndex = 0
        Me.PreviewLimitKbLabel.Text = "Out Of"
        Me.PreviewLimitKbLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PreviewLimitKbLabel.TipText = Nothing
        '
        'PreviewLimitLabel
        '
        Me.PreviewLimitLabel.Location = New System.Drawing.Point(0, 1)
        Me.PreviewLimitLabel.Name = "lblThreadBoxArt"
        Me.PreviewLimitLabel.Size = New System.Drawing.Size(73, 20)
        Me.PreviewLimitLabel.TabIndex = 0
        Me.PreviewLimitLabel.Text = "Displaying:"
        Me.PreviewLimitLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PreviewLimitLabel.TipText = Nothing
        '
        'PropertiesGroupBox
        '
        Me.PropertiesGroupBox.Controls.Add(Me.SearchTextBox)
        Me.PropertiesGroupBox.Controls.Add(Me.PathTextBox2)
        Me.PropertiesGroupBox.Controls.Add(Me.PathLabel2)
        Me.PropertiesGroupBox.Controls.Add(Me.NameTextBox)
        Me.PropertiesGroupBox.Controls.Add(Me.DateLabel)
        Me.PropertiesGroupBox.Controls.Add(Me.FolderTextBox)
        Me.PropertiesGroupBox.Controls.Add(Me.SizeLabel)
        Me.PropertiesGroupBox.Controls.Add(Me.FilterTextBox2)
        Me.PropertiesGroupBox.Controls.Add(Me.CountLabel)
        Me.PropertiesGroupBox.Controls.Add(Me.GameNameTextBox)
        Me.PropertiesGroupBox.Controls.Add(Me.StatusLabel)
        Me.PropertiesGroupBox.Controls.Add(Me.TitleLabel)
        Me.PropertiesGroupBox.Dock = System.Windows.Forms.DockStyle.Top
        Me.PropertiesGroupBox.Location = New System.Drawing.Point(0, 0)
        Me.PropertiesGroupBox.Name = "panThreadUpdate_Status"
        Me.PropertiesGroupBox.Size = New System.Drawing.Size(412, 132)
        Me.PropertiesGroupBox.TabIndex = 2
        Me.PropertiesGroupBox.TabStop = False
        Me.PropertiesGroupBox.Text = "Status"
        Me.PropertiesGroupBox.TipText = Nothing
        '
        'SearchTextBox
        '
        Me.SearchTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SearchTextBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.SearchTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SearchTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GameBindingSource, "ClrFilter", True))
        Me.SearchTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.SearchTextBox.Location = New System.Drawing.Point(216, 108)
        Me.SearchTextBox.Name = "ctlTextStatus"
        Me.SearchTextBox.ReadOnly = True
        Me.SearchTextBox.Size = New System.Drawing.Size(192, 20)
        Me.SearchTextBox.TabIndex = 1
        Me.SearchTextBox.TipText = Nothing
        '
        'PathTextBox2
        '
        Me.PathTextBox2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.PathTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PathTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GameBindingSource, "ClrPath", True))
        Me.PathTextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.PathTextBox2.Location = New System.Drawing.Point(79, 108)
        Me.PathTextBox2.Name = "ctlTextUrl"
        Me.PathTextBox2.ReadOnly = True
        Me.PathTextBox2.Size = New System.Drawing.Size(83, 20)
        Me.PathTextBox2.TabIndex = 1
        Me.PathTextBox2.TipText = Nothing
        '
        'PathLabel2
        '
        Me.PathLabel2.Location = New System.Drawing.Point(3, 16)
        Me.PathLabel2.Name = "lblStatusHeader"
        Me.PathLabel2.Size = New System.Drawing.Size(73, 20)
        Me.PathLabel2.TabIndex = 0
        Me.PathLabel2.Text = "Platform:"
        Me.PathLabel2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PathLabel2.TipText = Nothing
        '
        'NameTextBox
        '
        Me.NameTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.NameTextBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.NameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GameBindingSource, "RomPath", True))
        Me.NameTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.NameTextBox.Location = New System.Drawing.Point(79, 85)
        Me.NameTextBox.Name = "ctlTextTotalComplete"
        Me.NameTextBox.ReadOnly = True
        Me.NameTextBox.Size = New System.Drawing.Size(329, 20)
        Me.NameTextBox.TabIndex = 1
        Me.NameTextBox.TipText = Nothing
        '
        'DateLabel
        '
        Me.DateLabel.Location = New System.Drawing.Point(3, 39)
        Me.DateLabel.Name = "lblTotalComplete"
        Me.DateLabel.Size = New System.Drawing.Size(73, 20)
        Me.DateLabel.TabIndex = 0
        Me.DateLabel.Text = "Desc:"
        Me.DateLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DateLabel.TipText = Nothing
        '
        'FolderTextBox
        '
        Me.FolderTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FolderTextBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.FolderTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FolderTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GameBindingSource, "IsSet", True))
        Me.FolderTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FolderTextBox.Location = New System.Drawing.Point(79, 62)
        Me.FolderTextBox.Name = "ctlTextAvgSpeed"
        Me.FolderTextBox.ReadOnly = True
        Me.FolderTextBox.Size = New System.Drawing.Size(329, 20)
        Me.FolderTextBox.TabIndex = 1
        Me.FolderTextBox.TipText = Nothing
        '
        'SizeLabel
        '
        Me.SizeLabel.Location = New System.Drawing.Point(3, 62)
        Me.SizeLabel.Name = "lblAvgSpeed"
        Me.SizeLabel.Size = New System.Drawing.Size(73, 20)
        Me.SizeLabel.TabIndex = 0
        Me.SizeLabel.Text = "ClrFilter:"
        Me.SizeLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.SizeLabel.TipText = Nothing
        '
        'FilterTextBox2
        '
        Me.FilterTextBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilterTextBox2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.FilterTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FilterTextBox2.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GameBindingSource, "CmdOption", True))
        Me.FilterTextBox2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.FilterTextBox2.Location = New System.Drawing.Point(79, 39)
        Me.FilterTextBox2.Name = "ctlTextDownloadSize"
        Me.FilterTextBox2.ReadOnly = True
        Me.FilterTextBox2.Size = New System.Drawing.Size(329, 20)
        Me.FilterTextBox2.TabIndex = 1
        Me.FilterTextBox2.TipText = Nothing
        '
        'CountLabel
        '
        Me.CountLabel.Location = New System.Drawing.Point(3, 85)
        Me.CountLabel.Name = "lblDownloadSize"
        Me.CountLabel.Size = New System.Drawing.Size(73, 20)
        Me.CountLabel.TabIndex = 0
        Me.CountLabel.Text = "ID:"
        Me.CountLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.CountLabel.TipText = Nothing
        '
        'GameNameTextBox
        '
        Me.GameNameTextBox.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GameNameTextBox.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.GameNameTextBox.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.GameNameTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.GameBindingSource, "Description", True))
        Me.GameNameTextBox.ForeColor = System.Drawing.SystemColors.WindowText
        Me.GameNameTextBox.Location = New System.Drawing.Point(79, 16)
        Me.GameNameTextBox.Name = "ctlTextRemainingEst"
        Me.GameNameTextBox.ReadOnly = True
        Me.GameNameTextBox.Size = New System.Drawing.Size(329, 20)
        Me.GameNameTextBox.TabIndex = 1
        Me.GameNameTextBox.TipText = Nothing
        '
        'StatusLabel
        '
        Me.StatusLabel.Location = New System.Drawing.Point(3, 108)
        Me.StatusLabel.Name = "lblRemainingEst"
        Me.StatusLabel.Size = New System.Drawing.Size(73, 20)
        Me.StatusLabel.TabIndex = 0
        Me.StatusLabel.Text = "Rom Path:"
        Me.StatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.StatusLabel.TipText = Nothing
        '
        'TitleLabel
        '
        Me.TitleLabel.Location = New System.Drawing.Point(165, 108)
        Me.TitleLabel.Name = "lblStatusURL"
        Me.TitleLabel.Size = New System.Drawing.Size(48, 20)
        Me.TitleLabel.TabIndex = 0
        Me.TitleLabel.Text = "Status:"
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.TitleLabel.TipText = Nothing
        '
        'MainMenuStrip
        '
        Me.MainMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.HelpMenuItem})
        Me.MainMenuStrip.Location = New System.Drawing.Point(0, 0)
        Me.MainMenuStrip.Name = "menuCmdBar"
        Me.MainMenuStrip.Size = New System.Drawing.Size(834, 24)
        Me.MainMenuStrip.TabIndex = 1
        Me.MainMenuStrip.Text = "MenuStrip1"
        '
        'FileMenuItem
        '
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LoadMenuItem, Me.SaveMenuItem, Me.FileSeparator, Me.ExitMenuItem})
        Me.FileMenuItem.Name = "mnuFileMenu"
        Me.FileMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.FileMenuItem.Text = "&File"
        '
        'LoadMenuItem
        '
        Me.LoadMenuItem.Name = "mnuNewControl"
        Me.LoadMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.LoadMenuItem.Text = "New &Control"
        '
        'SaveMenuItem
        '
        Me.SaveMenuItem.Name = "mnuNewWindow"
        Me.SaveMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SaveMenuItem.Text = "New &Window"
        '
        'FileSeparator
        '
        Me.FileSeparator.Name = "spacer2"
        Me.FileSeparator.Size = New System.Drawing.Size(146, 6)
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Name = "mnuControlMenu"
        Me.ExitMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.F4 Or System.Windows.Forms.Keys.Alt), System.Windows.Forms.Keys)
        Me.ExitMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ExitMenuItem.Text = "Close Current Control"
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.Alignment = System.Windows.Forms.ToolStripItemAlignment.Right
        Me.HelpMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutMenuItem})
        Me.HelpMenuItem.Name = "mnuDelCurrentControl"
        Me.HelpMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpMenuItem.Text = "Exit"
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.Name = "mnuHelpMenu"
        Me.AboutMenuItem.Size = New System.Drawing.Size(107, 22)
        Me.AboutMenuItem.Text = "About MKNetLib"
        '
        'RomFilesBindingSource
        '
        Me.RomFilesBindingSource.DataSource = Me.RomDataSet
        Me.RomFilesBindingSource.DataMember = "tbl_Platforms"
        '
        'frm_Main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.ClientSize = New System.Drawing.Size(834, 562)
        Me.Controls.Add(Me.MainPanel)
        Me.Controls.Add(Me.BottomPanel)
        Me.Controls.Add(Me.TopPanel)
        Me.Controls.Add(Me.MainMenuStrip)
        Me.Name = "frm_Main"
        Me.Text = "Form1"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TopPanel.ResumeLayout(False)
        Me.TopPanel.PerformLayout()
        CType(Me.PreferBonusSpinBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.BottomPanel.ResumeLayout(False)
        Me.BottomPanel.PerformLayout()
        Me.MainPanel.ResumeLayout(False)
        Me.MainLeftGroupBox.ResumeLayout(False)
        CType(Me.MainDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainContextMenuStrip.ResumeLayout(False)
        CType(Me.GameBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RomDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GameTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RomFilesTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MatchScoresTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SelectedTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageTable, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChoiceTable, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainRightPanel.ResumeLayout(False)
        Me.FilesPanel.ResumeLayout(False)
        Me.FilesPanel.PerformLayout()
        CType(Me.ChoiceDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChoiceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MainRightPreviewGroupBox.ResumeLayout(False)
        Me.PreviewPicturePanel.ResumeLayout(False)
        CType(Me.PreviewPictureBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PreviewSettingsPanel.ResumeLayout(False)
        CType(Me.PreviewLimitSpinBox, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PropertiesGroupBox.ResumeLayout(False)
        Me.PropertiesGroupBox.PerformLayout()
        Me.MainMenuStrip.ResumeLayout(False)
        Me.MainMenuStrip.PerformLayout()
        CType(Me.RomFilesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

#End Region

End Class
End Namespace
