Imports Strings

Namespace DocumentTools
Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.InputFileDialog = New System.Windows.Forms.OpenFileDialog()
        Me.OutputFolderDialog = New System.Windows.Forms.FolderBrowserDialog()
        Me.AccentColorDialog = New System.Windows.Forms.ColorDialog()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.ReplaceContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.ReplaceParagraphMarkMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReplaceTabCharacterMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReplaceManualLineBreakMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.FindParagraphMarkMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindTabCharacterMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindAnyDigitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindAnyLetterMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindManualLineBreakMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FindAnyCharacterMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScanWorker = New System.ComponentModel.BackgroundWorker()
        Me.ExportWorker = New System.ComponentModel.BackgroundWorker()
        Me.MainPanel = New System.Windows.Forms.Panel()
        Me.MainLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.MenuToolStrip = New System.Windows.Forms.ToolStrip()
        Me.AddFilesButton = New System.Windows.Forms.ToolStripButton()
        Me.AddFolderButton = New System.Windows.Forms.ToolStripButton()
        Me.RemoveSelectedButton = New System.Windows.Forms.ToolStripButton()
        Me.ClearFileListButton = New System.Windows.Forms.ToolStripButton()
        Me.Separator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.OpenTargetButton = New System.Windows.Forms.ToolStripButton()
        Me.Separator11 = New System.Windows.Forms.ToolStripSeparator()
        Me.SettingsButton = New System.Windows.Forms.ToolStripButton()
        Me.Separator12 = New System.Windows.Forms.ToolStripSeparator()
        Me.SelectCommandSplitButton = New System.Windows.Forms.ToolStripSplitButton()
        Me.AcceptRejectTrackMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RemoveObjectsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator14 = New System.Windows.Forms.ToolStripSeparator()
        Me.ChangePageSetupMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SplitPagesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Separator15 = New System.Windows.Forms.ToolStripSeparator()
        Me.RemoveHeaderFooterMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MergeAllFilesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConvertButton = New System.Windows.Forms.ToolStripButton()
        Me.Separator13 = New System.Windows.Forms.ToolStripSeparator()
        Me.ListLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.OpenTargetFolderButton = New System.Windows.Forms.Button()
        Me.OptionsListPanel = New System.Windows.Forms.Panel()
        Me.OptionsListBox = New System.Windows.Forms.ListBox()
        Me.StartButton = New System.Windows.Forms.Button()
        Me.FileListView = New System.Windows.Forms.ListView()
        Me.NameColumn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.PathColumn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.StatusColumn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.StepOnePanel = New System.Windows.Forms.Panel()
        Me.StepOneLabel = New System.Windows.Forms.Label()
        Me.StepTwoPanel = New System.Windows.Forms.Panel()
        Me.FilesLabel = New System.Windows.Forms.Label()
        Me.StepTwoLabel = New System.Windows.Forms.Label()
        Me.MainMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.FileMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddFilesMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AddFolderMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StartConversionMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ShowHelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ActivateMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusLine = New System.Windows.Forms.StatusStrip()
        Me.StatusCaptionLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ProgressLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusTextLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ButtonLayoutPanel = New System.Windows.Forms.TableLayoutPanel()
        Me.ThumbnailWorker = New System.ComponentModel.BackgroundWorker()
        Me.ProcessPanel = New System.Windows.Forms.Panel()
        Me.ProcessStatusLabel = New System.Windows.Forms.Label()
        Me.StopButton = New System.Windows.Forms.Button()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.OptionsPanel = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ReplaceContextMenu.SuspendLayout()
        Me.FindContextMenu.SuspendLayout()
        Me.MainPanel.SuspendLayout()
        Me.MainLayoutPanel.SuspendLayout()
        Me.MenuToolStrip.SuspendLayout()
        Me.ListLayoutPanel.SuspendLayout()
        Me.OptionsListPanel.SuspendLayout()
        Me.StepOnePanel.SuspendLayout()
        Me.StepTwoPanel.SuspendLayout()
        Me.MainMenuStrip.SuspendLayout()
        Me.StatusLine.SuspendLayout()
        Me.ProcessPanel.SuspendLayout()
        Me.OptionsPanel.SuspendLayout()
        Me.SuspendLayout()
        '
        'InputFileDialog
        '
        Me.InputFileDialog.Multiselect = True
        Me.InputFileDialog.Title = StringTable.GetString279()
        '
        'RefreshTimer
        '
        Me.RefreshTimer.Interval = 3000
        '
        'ReplaceContextMenu
        '
        Me.ReplaceContextMenu.Font = New System.Drawing.Font(StringTable.GetString280(), 9.0!)
        Me.ReplaceContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ReplaceParagraphMarkMenuItem, Me.ReplaceTabCharacterMenuItem, Me.ReplaceManualLineBreakMenuItem})
        Me.ReplaceContextMenu.Name = StringTable.GetString281()
        Me.ReplaceContextMenu.ShowImageMargin = False
        Me.ReplaceContextMenu.Size = New System.Drawing.Size(150, 70)
        '
        'ReplaceParagraphMarkMenuItem
        '
        Me.ReplaceParagraphMarkMenuItem.Name = StringTable.GetString282()
        Me.ReplaceParagraphMarkMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ReplaceParagraphMarkMenuItem.Text = StringTable.GetString283()
        '
        'ReplaceTabCharacterMenuItem
        '
        Me.ReplaceTabCharacterMenuItem.Name = StringTable.GetString284()
        Me.ReplaceTabCharacterMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ReplaceTabCharacterMenuItem.Text = StringTable.GetString285()
        '
        'ReplaceManualLineBreakMenuItem
        '
        Me.ReplaceManualLineBreakMenuItem.Name = StringTable.GetString286()
        Me.ReplaceManualLineBreakMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.ReplaceManualLineBreakMenuItem.Text = StringTable.GetString287()
        '
        'FindContextMenu
        '
        Me.FindContextMenu.Font = New System.Drawing.Font(StringTable.GetString280(), 8.25!)
        Me.FindContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FindParagraphMarkMenuItem, Me.FindTabCharacterMenuItem, Me.FindAnyDigitMenuItem, Me.FindAnyLetterMenuItem, Me.FindManualLineBreakMenuItem, Me.FindAnyCharacterMenuItem})
        Me.FindContextMenu.Name = StringTable.GetString281()
        Me.FindContextMenu.ShowImageMargin = False
        Me.FindContextMenu.Size = New System.Drawing.Size(147, 136)
        '
        'FindParagraphMarkMenuItem
        '
        Me.FindParagraphMarkMenuItem.Name = StringTable.GetString288()
        Me.FindParagraphMarkMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FindParagraphMarkMenuItem.Text = StringTable.GetString283()
        '
        'FindTabCharacterMenuItem
        '
        Me.FindTabCharacterMenuItem.Name = StringTable.GetString289()
        Me.FindTabCharacterMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FindTabCharacterMenuItem.Text = StringTable.GetString285()
        '
        'FindAnyDigitMenuItem
        '
        Me.FindAnyDigitMenuItem.Name = StringTable.GetString290()
        Me.FindAnyDigitMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FindAnyDigitMenuItem.Text = StringTable.GetString291()
        '
        'FindAnyLetterMenuItem
        '
        Me.FindAnyLetterMenuItem.Name = StringTable.GetString292()
        Me.FindAnyLetterMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FindAnyLetterMenuItem.Text = StringTable.GetString293()
        '
        'FindManualLineBreakMenuItem
        '
        Me.FindManualLineBreakMenuItem.Name = StringTable.GetString294()
        Me.FindManualLineBreakMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FindManualLineBreakMenuItem.Text = StringTable.GetString287()
        '
        'FindAnyCharacterMenuItem
        '
        Me.FindAnyCharacterMenuItem.Name = StringTable.GetString295()
        Me.FindAnyCharacterMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.FindAnyCharacterMenuItem.Text = StringTable.GetString296()
        '
        'MainPanel
        '
        Me.MainPanel.Controls.Add(Me.MainLayoutPanel)
        Me.MainPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainPanel.Location = New System.Drawing.Point(1, 1)
        Me.MainPanel.Name = StringTable.GetString297()
        Me.MainPanel.Size = New System.Drawing.Size(934, 641)
        Me.MainPanel.TabIndex = 116
        '
        'MainLayoutPanel
        '
        Me.MainLayoutPanel.BackColor = System.Drawing.Color.Transparent
        Me.MainLayoutPanel.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.MainLayoutPanel.ColumnCount = 1
        Me.MainLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayoutPanel.Controls.Add(Me.MenuToolStrip, 0, 2)
        Me.MainLayoutPanel.Controls.Add(Me.ListLayoutPanel, 0, 5)
        Me.MainLayoutPanel.Controls.Add(Me.FileListView, 0, 3)
        Me.MainLayoutPanel.Controls.Add(Me.StepOnePanel, 0, 1)
        Me.MainLayoutPanel.Controls.Add(Me.StepTwoPanel, 0, 4)
        Me.MainLayoutPanel.Controls.Add(Me.MainMenuStrip, 0, 0)
        Me.MainLayoutPanel.Controls.Add(Me.StatusLine, 0, 6)
        Me.MainLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.MainLayoutPanel.Name = StringTable.GetString298()
        Me.MainLayoutPanel.RowCount = 7
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.MainLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayoutPanel.Size = New System.Drawing.Size(934, 641)
        Me.MainLayoutPanel.TabIndex = 115
        '
        'MenuToolStrip
        '
        Me.MenuToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.MenuToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MenuToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MenuToolStrip.Font = New System.Drawing.Font(StringTable.GetString280(), 9.0!)
        Me.MenuToolStrip.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.MenuToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddFilesButton, Me.AddFolderButton, Me.RemoveSelectedButton, Me.ClearFileListButton, Me.Separator10, Me.OpenTargetButton, Me.Separator11, Me.SettingsButton, Me.Separator12, Me.SelectCommandSplitButton, Me.ConvertButton, Me.Separator13})
        Me.MenuToolStrip.Location = New System.Drawing.Point(1, 48)
        Me.MenuToolStrip.Name = StringTable.GetString299()
        Me.MenuToolStrip.Size = New System.Drawing.Size(932, 69)
        Me.MenuToolStrip.TabIndex = 0
        Me.MenuToolStrip.Text = StringTable.GetString300()
        '
        'AddFilesButton
        '
        Me.AddFilesButton.Image = CType(resources.GetObject(StringTable.GetString301()), System.Drawing.Image)
        Me.AddFilesButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddFilesButton.Name = StringTable.GetString302()
        Me.AddFilesButton.Size = New System.Drawing.Size(62, 66)
        Me.AddFilesButton.Text = StringTable.GetString303()
        Me.AddFilesButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'AddFolderButton
        '
        Me.AddFolderButton.Image = CType(resources.GetObject(StringTable.GetString304()), System.Drawing.Image)
        Me.AddFolderButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.AddFolderButton.Name = StringTable.GetString305()
        Me.AddFolderButton.Size = New System.Drawing.Size(72, 66)
        Me.AddFolderButton.Text = StringTable.GetString306()
        Me.AddFolderButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'RemoveSelectedButton
        '
        Me.RemoveSelectedButton.Image = CType(resources.GetObject(StringTable.GetString307()), System.Drawing.Image)
        Me.RemoveSelectedButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.RemoveSelectedButton.Name = StringTable.GetString308()
        Me.RemoveSelectedButton.Size = New System.Drawing.Size(104, 66)
        Me.RemoveSelectedButton.Text = StringTable.GetString309()
        Me.RemoveSelectedButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'ClearFileListButton
        '
        Me.ClearFileListButton.Image = CType(resources.GetObject(StringTable.GetString310()), System.Drawing.Image)
        Me.ClearFileListButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ClearFileListButton.Name = StringTable.GetString311()
        Me.ClearFileListButton.Size = New System.Drawing.Size(83, 66)
        Me.ClearFileListButton.Text = StringTable.GetString312()
        Me.ClearFileListButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Separator10
        '
        Me.Separator10.Name = StringTable.GetString313()
        Me.Separator10.Size = New System.Drawing.Size(6, 69)
        '
        'OpenTargetButton
        '
        Me.OpenTargetButton.Image = AppImages.OpenTargetImage
        Me.OpenTargetButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.OpenTargetButton.Name = StringTable.GetString314()
        Me.OpenTargetButton.Size = New System.Drawing.Size(111, 66)
        Me.OpenTargetButton.Text = StringTable.GetString315()
        Me.OpenTargetButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Separator11
        '
        Me.Separator11.Name = StringTable.GetString316()
        Me.Separator11.Size = New System.Drawing.Size(6, 69)
        '
        'SettingsButton
        '
        Me.SettingsButton.Image = CType(resources.GetObject(StringTable.GetString317()), System.Drawing.Image)
        Me.SettingsButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SettingsButton.Name = StringTable.GetString318()
        Me.SettingsButton.Size = New System.Drawing.Size(92, 66)
        Me.SettingsButton.Text = StringTable.GetString319()
        Me.SettingsButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Separator12
        '
        Me.Separator12.Name = StringTable.GetString320()
        Me.Separator12.Size = New System.Drawing.Size(6, 69)
        '
        'SelectCommandSplitButton
        '
        Me.SelectCommandSplitButton.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AcceptRejectTrackMenuItem, Me.RemoveObjectsMenuItem, Me.Separator14, Me.ChangePageSetupMenuItem, Me.SplitPagesMenuItem, Me.Separator15, Me.RemoveHeaderFooterMenuItem, Me.MergeAllFilesMenuItem})
        Me.SelectCommandSplitButton.Image = CType(resources.GetObject(StringTable.GetString321()), System.Drawing.Image)
        Me.SelectCommandSplitButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SelectCommandSplitButton.Name = StringTable.GetString322()
        Me.SelectCommandSplitButton.Size = New System.Drawing.Size(141, 66)
        Me.SelectCommandSplitButton.Text = StringTable.GetString323()
        Me.SelectCommandSplitButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'AcceptRejectTrackMenuItem
        '
        Me.AcceptRejectTrackMenuItem.Name = StringTable.GetString267()
        Me.AcceptRejectTrackMenuItem.Size = New System.Drawing.Size(311, 22)
        Me.AcceptRejectTrackMenuItem.Text = StringTable.GetString324()
        '
        'RemoveObjectsMenuItem
        '
        Me.RemoveObjectsMenuItem.Name = StringTable.GetString268()
        Me.RemoveObjectsMenuItem.Size = New System.Drawing.Size(311, 22)
        Me.RemoveObjectsMenuItem.Text = StringTable.GetString325()
        '
        'Separator14
        '
        Me.Separator14.Name = StringTable.GetString326()
        Me.Separator14.Size = New System.Drawing.Size(308, 6)
        '
        'ChangePageSetupMenuItem
        '
        Me.ChangePageSetupMenuItem.Name = StringTable.GetString269()
        Me.ChangePageSetupMenuItem.Size = New System.Drawing.Size(311, 22)
        Me.ChangePageSetupMenuItem.Text = StringTable.GetString327()
        '
        'SplitPagesMenuItem
        '
        Me.SplitPagesMenuItem.Name = StringTable.GetString270()
        Me.SplitPagesMenuItem.Size = New System.Drawing.Size(311, 22)
        Me.SplitPagesMenuItem.Text = StringTable.GetString328()
        '
        'Separator15
        '
        Me.Separator15.Name = StringTable.GetString329()
        Me.Separator15.Size = New System.Drawing.Size(308, 6)
        '
        'RemoveHeaderFooterMenuItem
        '
        Me.RemoveHeaderFooterMenuItem.Name = StringTable.GetString271()
        Me.RemoveHeaderFooterMenuItem.Size = New System.Drawing.Size(311, 22)
        Me.RemoveHeaderFooterMenuItem.Text = StringTable.GetString330()
        '
        'MergeAllFilesMenuItem
        '
        Me.MergeAllFilesMenuItem.Name = StringTable.GetString272()
        Me.MergeAllFilesMenuItem.Size = New System.Drawing.Size(311, 22)
        Me.MergeAllFilesMenuItem.Text = StringTable.GetString331()
        '
        'ConvertButton
        '
        Me.ConvertButton.Image = CType(resources.GetObject(StringTable.GetString332()), System.Drawing.Image)
        Me.ConvertButton.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.ConvertButton.Name = StringTable.GetString333()
        Me.ConvertButton.Size = New System.Drawing.Size(98, 66)
        Me.ConvertButton.Text = StringTable.GetString334()
        Me.ConvertButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        '
        'Separator13
        '
        Me.Separator13.Name = StringTable.GetString335()
        Me.Separator13.Size = New System.Drawing.Size(6, 69)
        '
        'ListLayoutPanel
        '
        Me.ListLayoutPanel.ColumnCount = 3
        Me.ListLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ListLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 193.0!))
        Me.ListLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 186.0!))
        Me.ListLayoutPanel.Controls.Add(Me.OpenTargetFolderButton, 1, 0)
        Me.ListLayoutPanel.Controls.Add(Me.OptionsListPanel, 0, 0)
        Me.ListLayoutPanel.Controls.Add(Me.StartButton, 1, 0)
        Me.ListLayoutPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListLayoutPanel.Location = New System.Drawing.Point(1, 555)
        Me.ListLayoutPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.ListLayoutPanel.Name = StringTable.GetString336()
        Me.ListLayoutPanel.RowCount = 1
        Me.ListLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ListLayoutPanel.Size = New System.Drawing.Size(932, 63)
        Me.ListLayoutPanel.TabIndex = 1
        '
        'OpenTargetFolderButton
        '
        Me.OpenTargetFolderButton.BackColor = System.Drawing.Color.Transparent
        Me.OpenTargetFolderButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OpenTargetFolderButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.OpenTargetFolderButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.OpenTargetFolderButton.Font = New System.Drawing.Font(StringTable.GetString280(), 10.0!, System.Drawing.FontStyle.Bold)
        Me.OpenTargetFolderButton.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.OpenTargetFolderButton.Image = CType(resources.GetObject(StringTable.GetString337()), System.Drawing.Image)
        Me.OpenTargetFolderButton.Location = New System.Drawing.Point(748, 2)
        Me.OpenTargetFolderButton.Margin = New System.Windows.Forms.Padding(2)
        Me.OpenTargetFolderButton.Name = StringTable.GetString338()
        Me.OpenTargetFolderButton.Size = New System.Drawing.Size(182, 59)
        Me.OpenTargetFolderButton.TabIndex = 2
        Me.OpenTargetFolderButton.Text = StringTable.GetString315()
        Me.OpenTargetFolderButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.OpenTargetFolderButton.UseVisualStyleBackColor = False
        '
        'OptionsListPanel
        '
        Me.OptionsListPanel.Controls.Add(Me.OptionsListBox)
        Me.OptionsListPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionsListPanel.Location = New System.Drawing.Point(3, 3)
        Me.OptionsListPanel.Name = StringTable.GetString0()
        Me.OptionsListPanel.Size = New System.Drawing.Size(547, 57)
        Me.OptionsListPanel.TabIndex = 0
        '
        'OptionsListBox
        '
        Me.OptionsListBox.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OptionsListBox.Font = New System.Drawing.Font(StringTable.GetString280(), 10.0!)
        Me.OptionsListBox.FormattingEnabled = True
        Me.OptionsListBox.ItemHeight = 17
        Me.OptionsListBox.Items.AddRange(New Object() {StringTable.GetString339(), StringTable.GetString340(), StringTable.GetString341(), StringTable.GetString342(), StringTable.GetString343(), StringTable.GetString344()})
        Me.OptionsListBox.Location = New System.Drawing.Point(0, 0)
        Me.OptionsListBox.Name = StringTable.GetString345()
        Me.OptionsListBox.Size = New System.Drawing.Size(547, 57)
        Me.OptionsListBox.TabIndex = 0
        '
        'StartButton
        '
        Me.StartButton.BackColor = System.Drawing.Color.Transparent
        Me.StartButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StartButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.StartButton.Font = New System.Drawing.Font(StringTable.GetString280(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StartButton.ForeColor = System.Drawing.Color.MidnightBlue
        Me.StartButton.Image = CType(resources.GetObject(StringTable.GetString346()), System.Drawing.Image)
        Me.StartButton.Location = New System.Drawing.Point(554, 1)
        Me.StartButton.Margin = New System.Windows.Forms.Padding(1)
        Me.StartButton.Name = StringTable.GetString347()
        Me.StartButton.Size = New System.Drawing.Size(191, 61)
        Me.StartButton.TabIndex = 1
        Me.StartButton.Text = StringTable.GetString273()
        Me.StartButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.StartButton.UseMnemonic = False
        Me.StartButton.UseVisualStyleBackColor = False
        '
        'FileListView
        '
        Me.FileListView.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.FileListView.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.NameColumn, Me.PathColumn, Me.StatusColumn})
        Me.FileListView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FileListView.Font = New System.Drawing.Font(StringTable.GetString280(), 9.0!)
        Me.FileListView.FullRowSelect = True
        Me.FileListView.GridLines = True
        Me.FileListView.HideSelection = False
        Me.FileListView.Location = New System.Drawing.Point(1, 118)
        Me.FileListView.Margin = New System.Windows.Forms.Padding(0)
        Me.FileListView.Name = StringTable.GetString348()
        Me.FileListView.Size = New System.Drawing.Size(932, 412)
        Me.FileListView.TabIndex = 76
        Me.FileListView.UseCompatibleStateImageBehavior = False
        Me.FileListView.View = System.Windows.Forms.View.Details
        '
        'NameColumn
        '
        Me.NameColumn.Text = StringTable.GetString349()
        Me.NameColumn.Width = 452
        '
        'PathColumn
        '
        Me.PathColumn.Text = StringTable.GetString350()
        Me.PathColumn.Width = 244
        '
        'StatusColumn
        '
        Me.StatusColumn.Text = StringTable.GetString351()
        Me.StatusColumn.Width = 202
        '
        'StepOnePanel
        '
        Me.StepOnePanel.BackColor = System.Drawing.Color.Transparent
        Me.StepOnePanel.Controls.Add(Me.StepOneLabel)
        Me.StepOnePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StepOnePanel.Location = New System.Drawing.Point(1, 24)
        Me.StepOnePanel.Margin = New System.Windows.Forms.Padding(0)
        Me.StepOnePanel.Name = StringTable.GetString352()
        Me.StepOnePanel.Size = New System.Drawing.Size(932, 23)
        Me.StepOnePanel.TabIndex = 48
        '
        'StepOneLabel
        '
        Me.StepOneLabel.BackColor = System.Drawing.Color.Transparent
        Me.StepOneLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StepOneLabel.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StepOneLabel.ForeColor = System.Drawing.Color.SlateGray
        Me.StepOneLabel.Location = New System.Drawing.Point(0, 0)
        Me.StepOneLabel.Name = StringTable.GetString353()
        Me.StepOneLabel.Size = New System.Drawing.Size(932, 23)
        Me.StepOneLabel.TabIndex = 72
        Me.StepOneLabel.Text = StringTable.GetString354()
        Me.StepOneLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StepTwoPanel
        '
        Me.StepTwoPanel.BackColor = System.Drawing.Color.Transparent
        Me.MainLayoutPanel.SetColumnSpan(Me.StepTwoPanel, 2)
        Me.StepTwoPanel.Controls.Add(Me.FilesLabel)
        Me.StepTwoPanel.Controls.Add(Me.StepTwoLabel)
        Me.StepTwoPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.StepTwoPanel.Location = New System.Drawing.Point(1, 531)
        Me.StepTwoPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.StepTwoPanel.Name = StringTable.GetString355()
        Me.StepTwoPanel.Size = New System.Drawing.Size(932, 23)
        Me.StepTwoPanel.TabIndex = 47
        '
        'FilesLabel
        '
        Me.FilesLabel.AutoSize = True
        Me.FilesLabel.BackColor = System.Drawing.Color.Transparent
        Me.FilesLabel.Dock = System.Windows.Forms.DockStyle.Right
        Me.FilesLabel.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FilesLabel.ForeColor = System.Drawing.Color.SlateGray
        Me.FilesLabel.Location = New System.Drawing.Point(932, 0)
        Me.FilesLabel.Name = StringTable.GetString356()
        Me.FilesLabel.Size = New System.Drawing.Size(0, 13)
        Me.FilesLabel.TabIndex = 72
        Me.FilesLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'StepTwoLabel
        '
        Me.StepTwoLabel.BackColor = System.Drawing.Color.Transparent
        Me.StepTwoLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.StepTwoLabel.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.StepTwoLabel.ForeColor = System.Drawing.Color.SlateGray
        Me.StepTwoLabel.Location = New System.Drawing.Point(0, 0)
        Me.StepTwoLabel.Name = StringTable.GetString13()
        Me.StepTwoLabel.Size = New System.Drawing.Size(383, 23)
        Me.StepTwoLabel.TabIndex = 71
        Me.StepTwoLabel.Text = StringTable.GetString357()
        Me.StepTwoLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'MainMenuStrip
        '
        Me.MainMenuStrip.BackColor = System.Drawing.Color.Transparent
        Me.MainMenuStrip.Font = New System.Drawing.Font(StringTable.GetString280(), 9.0!)
        Me.MainMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenuItem, Me.ToolsMenuItem, Me.HelpMenuItem})
        Me.MainMenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MainMenuStrip.Location = New System.Drawing.Point(1, 1)
        Me.MainMenuStrip.Name = StringTable.GetString358()
        Me.MainMenuStrip.Size = New System.Drawing.Size(932, 22)
        Me.MainMenuStrip.TabIndex = 5
        Me.MainMenuStrip.Text = StringTable.GetString359()
        '
        'FileMenuItem
        '
        Me.FileMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AddFilesMenuItem, Me.AddFolderMenuItem, Me.FileSeparator, Me.ExitMenuItem})
        Me.FileMenuItem.Name = StringTable.GetString360()
        Me.FileMenuItem.Size = New System.Drawing.Size(37, 18)
        Me.FileMenuItem.Text = StringTable.GetString361()
        '
        'AddFilesMenuItem
        '
        Me.AddFilesMenuItem.Name = StringTable.GetString362()
        Me.AddFilesMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.AddFilesMenuItem.Text = StringTable.GetString363()
        '
        'AddFolderMenuItem
        '
        Me.AddFolderMenuItem.Name = StringTable.GetString364()
        Me.AddFolderMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.AddFolderMenuItem.Text = StringTable.GetString365()
        '
        'FileSeparator
        '
        Me.FileSeparator.Name = StringTable.GetString366()
        Me.FileSeparator.Size = New System.Drawing.Size(184, 6)
        '
        'ExitMenuItem
        '
        Me.ExitMenuItem.Name = StringTable.GetString367()
        Me.ExitMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ExitMenuItem.Text = StringTable.GetString368()
        '
        'ToolsMenuItem
        '
        Me.ToolsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StartConversionMenuItem})
        Me.ToolsMenuItem.Name = StringTable.GetString369()
        Me.ToolsMenuItem.Size = New System.Drawing.Size(46, 18)
        Me.ToolsMenuItem.Text = StringTable.GetString370()
        '
        'StartConversionMenuItem
        '
        Me.StartConversionMenuItem.Name = StringTable.GetString371()
        Me.StartConversionMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.StartConversionMenuItem.Text = StringTable.GetString334()
        '
        'HelpMenuItem
        '
        Me.HelpMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ShowHelpMenuItem, Me.ActivateMenuItem, Me.HelpSeparator, Me.AboutMenuItem})
        Me.HelpMenuItem.Name = StringTable.GetString372()
        Me.HelpMenuItem.Size = New System.Drawing.Size(44, 18)
        Me.HelpMenuItem.Text = StringTable.GetString373()
        '
        'ShowHelpMenuItem
        '
        Me.ShowHelpMenuItem.Name = StringTable.GetString374()
        Me.ShowHelpMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ShowHelpMenuItem.Text = StringTable.GetString373()
        '
        'ActivateMenuItem
        '
        Me.ActivateMenuItem.Name = StringTable.GetString375()
        Me.ActivateMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.ActivateMenuItem.Text = StringTable.GetString376()
        '
        'HelpSeparator
        '
        Me.HelpSeparator.Name = StringTable.GetString377()
        Me.HelpSeparator.Size = New System.Drawing.Size(126, 6)
        '
        'AboutMenuItem
        '
        Me.AboutMenuItem.Name = StringTable.GetString378()
        Me.AboutMenuItem.Size = New System.Drawing.Size(129, 22)
        Me.AboutMenuItem.Text = StringTable.GetString36()
        '
        'StatusLine
        '
        Me.StatusLine.BackColor = System.Drawing.Color.Transparent
        Me.StatusLine.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusCaptionLabel, Me.ProgressLabel, Me.StatusTextLabel})
        Me.StatusLine.Location = New System.Drawing.Point(1, 619)
        Me.StatusLine.Name = StringTable.GetString379()
        Me.StatusLine.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusLine.Size = New System.Drawing.Size(932, 21)
        Me.StatusLine.TabIndex = 4
        Me.StatusLine.Text = StringTable.GetString379()
        '
        'StatusCaptionLabel
        '
        Me.StatusCaptionLabel.Name = StringTable.GetString380()
        Me.StatusCaptionLabel.Size = New System.Drawing.Size(39, 16)
        Me.StatusCaptionLabel.Text = StringTable.GetString351()
        '
        'ProgressLabel
        '
        Me.ProgressLabel.Name = StringTable.GetString381()
        Me.ProgressLabel.Size = New System.Drawing.Size(10, 16)
        Me.ProgressLabel.Text = StringTable.GetString244()
        '
        'StatusTextLabel
        '
        Me.StatusTextLabel.Name = StringTable.GetString382()
        Me.StatusTextLabel.Size = New System.Drawing.Size(29, 16)
        Me.StatusTextLabel.Text = StringTable.GetString265()
        '
        'ButtonLayoutPanel
        '
        Me.ButtonLayoutPanel.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.ButtonLayoutPanel.ColumnCount = 1
        Me.ButtonLayoutPanel.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ButtonLayoutPanel.Location = New System.Drawing.Point(0, 0)
        Me.ButtonLayoutPanel.Name = StringTable.GetString383()
        Me.ButtonLayoutPanel.RowCount = 3
        Me.ButtonLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ButtonLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ButtonLayoutPanel.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ButtonLayoutPanel.Size = New System.Drawing.Size(200, 100)
        Me.ButtonLayoutPanel.TabIndex = 0
        '
        'ProcessPanel
        '
        Me.ProcessPanel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ProcessPanel.BackColor = System.Drawing.Color.LightYellow
        Me.ProcessPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProcessPanel.Controls.Add(Me.ProcessStatusLabel)
        Me.ProcessPanel.Controls.Add(Me.StopButton)
        Me.ProcessPanel.Controls.Add(Me.ProgressBar)
        Me.ProcessPanel.Location = New System.Drawing.Point(258, 281)
        Me.ProcessPanel.Name = StringTable.GetString384()
        Me.ProcessPanel.Size = New System.Drawing.Size(420, 80)
        Me.ProcessPanel.TabIndex = 118
        Me.ProcessPanel.Visible = False
        '
        'ProcessStatusLabel
        '
        Me.ProcessStatusLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ProcessStatusLabel.Location = New System.Drawing.Point(11, 9)
        Me.ProcessStatusLabel.Name = StringTable.GetString385()
        Me.ProcessStatusLabel.Size = New System.Drawing.Size(399, 34)
        Me.ProcessStatusLabel.TabIndex = 5
        Me.ProcessStatusLabel.Text = StringTable.GetString13()
        Me.ProcessStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.ProcessStatusLabel.UseCompatibleTextRendering = True
        '
        'StopButton
        '
        Me.StopButton.Location = New System.Drawing.Point(325, 49)
        Me.StopButton.Name = StringTable.GetString386()
        Me.StopButton.Size = New System.Drawing.Size(85, 23)
        Me.StopButton.TabIndex = 4
        Me.StopButton.Text = StringTable.GetString387()
        Me.StopButton.UseVisualStyleBackColor = True
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(11, 49)
        Me.ProgressBar.Name = StringTable.GetString388()
        Me.ProgressBar.Size = New System.Drawing.Size(308, 23)
        Me.ProgressBar.TabIndex = 3
        '
        'OptionsPanel
        '
        Me.OptionsPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OptionsPanel.Controls.Add(Me.Label3)
        Me.OptionsPanel.Controls.Add(Me.Label8)
        Me.OptionsPanel.Location = New System.Drawing.Point(381, 297)
        Me.OptionsPanel.Name = StringTable.GetString54()
        Me.OptionsPanel.Size = New System.Drawing.Size(175, 48)
        Me.OptionsPanel.TabIndex = 120
        Me.OptionsPanel.Visible = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!)
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(50, 17)
        Me.Label3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label3.Name = StringTable.GetString389()
        Me.Label3.Size = New System.Drawing.Size(79, 13)
        Me.Label3.TabIndex = 60
        Me.Label3.Text = StringTable.GetString56()
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.White
        Me.Label8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label8.Image = CType(resources.GetObject(StringTable.GetString57()), System.Drawing.Image)
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(3, 3)
        Me.Label8.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Label8.Name = StringTable.GetString10()
        Me.Label8.Size = New System.Drawing.Size(40, 39)
        Me.Label8.TabIndex = 59
        '
        'MainForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(936, 643)
        Me.Controls.Add(Me.OptionsPanel)
        Me.Controls.Add(Me.ProcessPanel)
        Me.Controls.Add(Me.MainPanel)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font(StringTable.GetString5(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject(StringTable.GetString390()), System.Drawing.Icon)
        Me.IsMdiContainer = True
        MyBase.MainMenuStrip = Me.MainMenuStrip
        Me.Name = StringTable.GetString391()
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.GetString392()
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.ReplaceContextMenu.ResumeLayout(False)
        Me.FindContextMenu.ResumeLayout(False)
        Me.MainPanel.ResumeLayout(False)
        Me.MainLayoutPanel.ResumeLayout(False)
        Me.MainLayoutPanel.PerformLayout()
        Me.MenuToolStrip.ResumeLayout(False)
        Me.MenuToolStrip.PerformLayout()
        Me.ListLayoutPanel.ResumeLayout(False)
        Me.OptionsListPanel.ResumeLayout(False)
        Me.StepOnePanel.ResumeLayout(False)
        Me.StepTwoPanel.ResumeLayout(False)
        Me.StepTwoPanel.PerformLayout()
        Me.MainMenuStrip.ResumeLayout(False)
        Me.MainMenuStrip.PerformLayout()
        Me.StatusLine.ResumeLayout(False)
        Me.StatusLine.PerformLayout()
        Me.ProcessPanel.ResumeLayout(False)
        Me.OptionsPanel.ResumeLayout(False)
        Me.OptionsPanel.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
End Namespace
