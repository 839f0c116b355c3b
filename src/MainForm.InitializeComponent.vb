Imports Strings

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me._components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        Me.FileOpenPicker = New System.Windows.Forms.OpenFileDialog()
        Me.FolderPicker = New System.Windows.Forms.FolderBrowserDialog()
        Me.ColorPicker = New System.Windows.Forms.ColorDialog()
        Me.RefreshTimer = New System.Windows.Forms.Timer(Me._components)
        Me.ListContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.OpenMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SaveAsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TreeContextMenu = New System.Windows.Forms.ContextMenuStrip(Me._components)
        Me.CopyMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PasteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DeleteMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RenameMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SelectAllMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RefreshMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ScanWorker = New System.ComponentModel.BackgroundWorker()
        Me.LoadWorker = New System.ComponentModel.BackgroundWorker()
        Me.ToolbarPanel = New System.Windows.Forms.Panel()
        Me.MainLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.GetMainToolStrip = New System.Windows.Forms.ToolStrip()
        Me.GetToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.GetToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.SetToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.GetToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.SetToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.GetToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.GetToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.SetToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.GetToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.SetToolStripSplitButton1 = New System.Windows.Forms.ToolStripSplitButton()
        Me.GetToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.GetToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.SetToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.GetToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.SetToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ContentLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.ContentPanel = New System.Windows.Forms.Panel()
        Me.BrowseButton = New System.Windows.Forms.Button()
        Me.SetItemListBox = New System.Windows.Forms.ListBox()
        Me.GetRadioButton12 = New System.Windows.Forms.RadioButton()
        Me.GetRadioButton22 = New System.Windows.Forms.RadioButton()
        Me.GetCheckBox1 = New System.Windows.Forms.CheckBox()
        Me.GetPanel1 = New System.Windows.Forms.Panel()
        Me.GetButton1 = New System.Windows.Forms.Button()
        Me.ItemList = New System.Windows.Forms.ListView()
        Me.NameColumn = New System.Windows.Forms.ColumnHeader()
        Me.SizeColumn = New System.Windows.Forms.ColumnHeader()
        Me.DateColumn = New System.Windows.Forms.ColumnHeader()
        Me.DetailPanel = New System.Windows.Forms.Panel()
        Me.DetailLabel = New System.Windows.Forms.Label()
        Me.SidePanel = New System.Windows.Forms.Panel()
        Me.GetStatusLabel = New System.Windows.Forms.Label()
        Me.TitleLabel = New System.Windows.Forms.Label()
        Me.MenuBar = New System.Windows.Forms.MenuStrip()
        Me.FileMenu = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FileSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ReportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ImportMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpTopicMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolsSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.ViewMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusBar = New System.Windows.Forms.StatusStrip()
        Me.StatusMessageLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusCountLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.StatusTimeLabel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ButtonLayout = New System.Windows.Forms.TableLayoutPanel()
        Me.ThumbnailWorker = New System.ComponentModel.BackgroundWorker()
        Me.PreviewPanel = New System.Windows.Forms.Panel()
        Me.PreviewLabel = New System.Windows.Forms.Label()
        Me.SetMainButton = New System.Windows.Forms.Button()
        Me.GetProgressBar = New System.Windows.Forms.ProgressBar()
        Me.GetPanel2 = New System.Windows.Forms.Panel()
        Me.GetApplyButton = New System.Windows.Forms.Button()
        Me.SetBackButton = New System.Windows.Forms.Button()
        Me.GetCommentBox = New System.Windows.Forms.GroupBox()
        Me.GetRadioButton17 = New System.Windows.Forms.RadioButton()
        Me.SetRadioButton18 = New System.Windows.Forms.RadioButton()
        Me.GetCommentTextBox = New System.Windows.Forms.TextBox()
        Me.GetGroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GetRadioButton3 = New System.Windows.Forms.RadioButton()
        Me.SetRadioButton4 = New System.Windows.Forms.RadioButton()
        Me.GetTextBox1 = New System.Windows.Forms.TextBox()
        Me.GetGroupBox2 = New System.Windows.Forms.GroupBox()
        Me.GetRadioButton5 = New System.Windows.Forms.RadioButton()
        Me.SetRadioButton6 = New System.Windows.Forms.RadioButton()
        Me.SetTextBox2 = New System.Windows.Forms.TextBox()
        Me.GetGroupBox3 = New System.Windows.Forms.GroupBox()
        Me.SetRadioButton7 = New System.Windows.Forms.RadioButton()
        Me.GetRadioButton8 = New System.Windows.Forms.RadioButton()
        Me.SetTextBox3 = New System.Windows.Forms.TextBox()
        Me.GetGroupBox4 = New System.Windows.Forms.GroupBox()
        Me.GetRadioButton9 = New System.Windows.Forms.RadioButton()
        Me.GetRadioButton10 = New System.Windows.Forms.RadioButton()
        Me.GetTextBox4 = New System.Windows.Forms.TextBox()
        Me.GetGroupBox5 = New System.Windows.Forms.GroupBox()
        Me.SetRadioButton72 = New System.Windows.Forms.RadioButton()
        Me.GetRadioButton7 = New System.Windows.Forms.RadioButton()
        Me.GetCompanyTextBox = New System.Windows.Forms.TextBox()
        Me.GetAuthorBox = New System.Windows.Forms.GroupBox()
        Me.SetRadioButton32 = New System.Windows.Forms.RadioButton()
        Me.GetRadioButton4 = New System.Windows.Forms.RadioButton()
        Me.SetAuthorTextBox = New System.Windows.Forms.TextBox()
        Me.GetTitleBox = New System.Windows.Forms.GroupBox()
        Me.GetRadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GetRadioButton1 = New System.Windows.Forms.RadioButton()
        Me.GetTitleTextBox = New System.Windows.Forms.TextBox()
        Me.ListContextMenu.SuspendLayout()
        Me.TreeContextMenu.SuspendLayout()
        Me.ToolbarPanel.SuspendLayout()
        Me.MainLayout.SuspendLayout()
        Me.GetMainToolStrip.SuspendLayout()
        Me.ContentLayout.SuspendLayout()
        Me.ContentPanel.SuspendLayout()
        Me.DetailPanel.SuspendLayout()
        Me.SidePanel.SuspendLayout()
        Me.MenuBar.SuspendLayout()
        Me.StatusBar.SuspendLayout()
        Me.PreviewPanel.SuspendLayout()
        Me.GetPanel2.SuspendLayout()
        Me.GetCommentBox.SuspendLayout()
        Me.GetGroupBox1.SuspendLayout()
        Me.GetGroupBox2.SuspendLayout()
        Me.GetGroupBox3.SuspendLayout()
        Me.GetGroupBox4.SuspendLayout()
        Me.GetGroupBox5.SuspendLayout()
        Me.GetAuthorBox.SuspendLayout()
        Me.GetTitleBox.SuspendLayout()
        Me.SuspendLayout()
        'FileOpenPicker
        Me.FileOpenPicker.Multiselect = True
        Me.FileOpenPicker.Title = StringTable.GetString159()
        'RefreshTimer
        Me.RefreshTimer.Interval = 3000
        'ListContextMenu
        Me.ListContextMenu.Font = New System.Drawing.Font(StringTable.GetString160(), 9.0!)
        Me.ListContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenMenuItem, Me.SaveMenuItem, Me.SaveAsMenuItem})
        Me.ListContextMenu.Name = StringTable.GetString161()
        Me.ListContextMenu.ShowImageMargin = False
        Me.ListContextMenu.Size = New System.Drawing.Size(150, 70)
        'OpenMenuItem
        Me.OpenMenuItem.Name = StringTable.GetString162()
        Me.OpenMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.OpenMenuItem.Text = StringTable.GetString163()
        'SaveMenuItem
        Me.SaveMenuItem.Name = StringTable.GetString164()
        Me.SaveMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SaveMenuItem.Text = StringTable.GetString165()
        'SaveAsMenuItem
        Me.SaveAsMenuItem.Name = StringTable.GetString166()
        Me.SaveAsMenuItem.Size = New System.Drawing.Size(149, 22)
        Me.SaveAsMenuItem.Text = StringTable.GetString167()
        'TreeContextMenu
        Me.TreeContextMenu.Font = New System.Drawing.Font(StringTable.GetString160(), 8.25!)
        Me.TreeContextMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CopyMenuItem, Me.PasteMenuItem, Me.DeleteMenuItem, Me.RenameMenuItem, Me.SelectAllMenuItem, Me.RefreshMenuItem})
        Me.TreeContextMenu.Name = StringTable.GetString161()
        Me.TreeContextMenu.ShowImageMargin = False
        Me.TreeContextMenu.Size = New System.Drawing.Size(147, 136)
        'CopyMenuItem
        Me.CopyMenuItem.Name = StringTable.GetString168()
        Me.CopyMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.CopyMenuItem.Text = StringTable.GetString163()
        'PasteMenuItem
        Me.PasteMenuItem.Name = StringTable.GetString169()
        Me.PasteMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.PasteMenuItem.Text = StringTable.GetString165()
        'DeleteMenuItem
        Me.DeleteMenuItem.Name = StringTable.GetString170()
        Me.DeleteMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.DeleteMenuItem.Text = StringTable.GetString171()
        'RenameMenuItem
        Me.RenameMenuItem.Name = StringTable.GetString172()
        Me.RenameMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.RenameMenuItem.Text = StringTable.GetString173()
        'SelectAllMenuItem
        Me.SelectAllMenuItem.Name = StringTable.GetString174()
        Me.SelectAllMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.SelectAllMenuItem.Text = StringTable.GetString167()
        'RefreshMenuItem
        Me.RefreshMenuItem.Name = StringTable.GetString175()
        Me.RefreshMenuItem.Size = New System.Drawing.Size(146, 22)
        Me.RefreshMenuItem.Text = StringTable.GetString176()
        'ToolbarPanel
        Me.ToolbarPanel.Controls.Add(Me.MainLayout)
        Me.ToolbarPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ToolbarPanel.Location = New System.Drawing.Point(1, 1)
        Me.ToolbarPanel.Name = StringTable.GetString177()
        Me.ToolbarPanel.Size = New System.Drawing.Size(723, 641)
        Me.ToolbarPanel.TabIndex = 116
        'MainLayout
        Me.MainLayout.BackColor = System.Drawing.Color.Transparent
        Me.MainLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.MainLayout.ColumnCount = 1
        Me.MainLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayout.Controls.Add(Me.GetMainToolStrip, 0, 2)
        Me.MainLayout.Controls.Add(Me.ContentLayout, 0, 5)
        Me.MainLayout.Controls.Add(Me.ItemList, 0, 3)
        Me.MainLayout.Controls.Add(Me.DetailPanel, 0, 1)
        Me.MainLayout.Controls.Add(Me.SidePanel, 0, 4)
        Me.MainLayout.Controls.Add(Me.MenuBar, 0, 0)
        Me.MainLayout.Controls.Add(Me.StatusBar, 0, 6)
        Me.MainLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainLayout.Location = New System.Drawing.Point(0, 0)
        Me.MainLayout.Name = StringTable.GetString178()
        Me.MainLayout.RowCount = 7
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 22.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 69.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 23.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 63.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 21.0!))
        Me.MainLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.MainLayout.Size = New System.Drawing.Size(723, 641)
        Me.MainLayout.TabIndex = 115
        'GetMainToolStrip
        Me.GetMainToolStrip.BackColor = System.Drawing.Color.Transparent
        Me.GetMainToolStrip.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.GetMainToolStrip.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetMainToolStrip.Font = New System.Drawing.Font(StringTable.GetString160(), 9.0!)
        Me.GetMainToolStrip.ImageScalingSize = New System.Drawing.Size(32, 32)
        Me.GetMainToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetToolStripButton1, Me.GetToolStripButton2, Me.SetToolStripButton3, Me.GetToolStripButton4, Me.SetToolStripSeparator1, Me.GetToolStripButton5, Me.GetToolStripSeparator2, Me.SetToolStripButton6, Me.SetToolStripSeparator3, Me.GetToolStripButton7, Me.SetToolStripSplitButton1, Me.SetToolStripSeparator6})
        Me.GetMainToolStrip.Location = New System.Drawing.Point(1, 48)
        Me.GetMainToolStrip.Name = StringTable.GetString179()
        Me.GetMainToolStrip.Size = New System.Drawing.Size(721, 69)
        Me.GetMainToolStrip.TabIndex = 0
        Me.GetMainToolStrip.Text = StringTable.GetString180()
        'GetToolStripButton1
        Me.GetToolStripButton1.Image = CType(resources.GetObject(StringTable.GetString181()), System.Drawing.Image)
        Me.GetToolStripButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GetToolStripButton1.Name = StringTable.GetString182()
        Me.GetToolStripButton1.Size = New System.Drawing.Size(62, 66)
        Me.GetToolStripButton1.Text = StringTable.GetString183()
        Me.GetToolStripButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'GetToolStripButton2
        Me.GetToolStripButton2.Image = CType(resources.GetObject(StringTable.GetString184()), System.Drawing.Image)
        Me.GetToolStripButton2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GetToolStripButton2.Name = StringTable.GetString185()
        Me.GetToolStripButton2.Size = New System.Drawing.Size(72, 66)
        Me.GetToolStripButton2.Text = StringTable.GetString186()
        Me.GetToolStripButton2.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'SetToolStripButton3
        Me.SetToolStripButton3.Image = CType(resources.GetObject(StringTable.GetString187()), System.Drawing.Image)
        Me.SetToolStripButton3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SetToolStripButton3.Name = StringTable.GetString188()
        Me.SetToolStripButton3.Size = New System.Drawing.Size(104, 66)
        Me.SetToolStripButton3.Text = StringTable.GetString189()
        Me.SetToolStripButton3.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'GetToolStripButton4
        Me.GetToolStripButton4.Image = CType(resources.GetObject(StringTable.GetString190()), System.Drawing.Image)
        Me.GetToolStripButton4.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GetToolStripButton4.Name = StringTable.GetString191()
        Me.GetToolStripButton4.Size = New System.Drawing.Size(83, 66)
        Me.GetToolStripButton4.Text = StringTable.GetString192()
        Me.GetToolStripButton4.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'SetToolStripSeparator1
        Me.SetToolStripSeparator1.Name = StringTable.GetString193()
        Me.SetToolStripSeparator1.Size = New System.Drawing.Size(6, 69)
        'GetToolStripButton5
        Me.GetToolStripButton5.Image = CType(UiImages.mu(), System.Drawing.Image)
        Me.GetToolStripButton5.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GetToolStripButton5.Name = StringTable.GetString194()
        Me.GetToolStripButton5.Size = New System.Drawing.Size(111, 66)
        Me.GetToolStripButton5.Text = StringTable.GetString195()
        Me.GetToolStripButton5.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'GetToolStripSeparator2
        Me.GetToolStripSeparator2.Name = StringTable.GetString196()
        Me.GetToolStripSeparator2.Size = New System.Drawing.Size(6, 69)
        'SetToolStripButton6
        Me.SetToolStripButton6.Image = CType(resources.GetObject(StringTable.GetString197()), System.Drawing.Image)
        Me.SetToolStripButton6.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SetToolStripButton6.Name = StringTable.GetString198()
        Me.SetToolStripButton6.Size = New System.Drawing.Size(92, 66)
        Me.SetToolStripButton6.Text = StringTable.GetString199()
        Me.SetToolStripButton6.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'SetToolStripSeparator3
        Me.SetToolStripSeparator3.Name = StringTable.GetString200()
        Me.SetToolStripSeparator3.Size = New System.Drawing.Size(6, 69)
        'GetToolStripButton7
        Me.GetToolStripButton7.Image = CType(resources.GetObject(StringTable.GetString201()), System.Drawing.Image)
        Me.GetToolStripButton7.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.GetToolStripButton7.Name = StringTable.GetString202()
        Me.GetToolStripButton7.Size = New System.Drawing.Size(98, 66)
        Me.GetToolStripButton7.Text = StringTable.GetString203()
        Me.GetToolStripButton7.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        'SetToolStripSplitButton1
        Me.SetToolStripSplitButton1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GetToolStripMenuItem1, Me.GetToolStripMenuItem2, Me.GetToolStripSeparator4, Me.GetToolStripMenuItem3, Me.GetToolStripMenuItem4, Me.GetToolStripSeparator5, Me.SetToolStripMenuItem5, Me.GetToolStripMenuItem6})
        Me.SetToolStripSplitButton1.Enabled = False
        Me.SetToolStripSplitButton1.Image = CType(resources.GetObject(StringTable.GetString204()), System.Drawing.Image)
        Me.SetToolStripSplitButton1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SetToolStripSplitButton1.Name = StringTable.GetString205()
        Me.SetToolStripSplitButton1.Size = New System.Drawing.Size(141, 51)
        Me.SetToolStripSplitButton1.Text = StringTable.GetString206()
        Me.SetToolStripSplitButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.SetToolStripSplitButton1.Visible = False
        'GetToolStripMenuItem1
        Me.GetToolStripMenuItem1.Name = StringTable.GetString207()
        Me.GetToolStripMenuItem1.Size = New System.Drawing.Size(291, 22)
        Me.GetToolStripMenuItem1.Text = StringTable.GetString208()
        'GetToolStripMenuItem2
        Me.GetToolStripMenuItem2.Name = StringTable.GetString209()
        Me.GetToolStripMenuItem2.Size = New System.Drawing.Size(291, 22)
        Me.GetToolStripMenuItem2.Text = StringTable.GetString210()
        'GetToolStripSeparator4
        Me.GetToolStripSeparator4.Name = StringTable.GetString211()
        Me.GetToolStripSeparator4.Size = New System.Drawing.Size(288, 6)
        'GetToolStripMenuItem3
        Me.GetToolStripMenuItem3.Name = StringTable.GetString212()
        Me.GetToolStripMenuItem3.Size = New System.Drawing.Size(291, 22)
        Me.GetToolStripMenuItem3.Text = StringTable.GetString213()
        'GetToolStripMenuItem4
        Me.GetToolStripMenuItem4.Name = StringTable.GetString214()
        Me.GetToolStripMenuItem4.Size = New System.Drawing.Size(291, 22)
        Me.GetToolStripMenuItem4.Text = StringTable.GetString215()
        'GetToolStripSeparator5
        Me.GetToolStripSeparator5.Name = StringTable.GetString216()
        Me.GetToolStripSeparator5.Size = New System.Drawing.Size(288, 6)
        'SetToolStripMenuItem5
        Me.SetToolStripMenuItem5.Name = StringTable.GetString217()
        Me.SetToolStripMenuItem5.Size = New System.Drawing.Size(291, 22)
        Me.SetToolStripMenuItem5.Text = StringTable.GetString218()
        'GetToolStripMenuItem6
        Me.GetToolStripMenuItem6.Name = StringTable.GetString219()
        Me.GetToolStripMenuItem6.Size = New System.Drawing.Size(291, 22)
        Me.GetToolStripMenuItem6.Text = StringTable.GetString220()
        'SetToolStripSeparator6
        Me.SetToolStripSeparator6.Name = StringTable.GetString221()
        Me.SetToolStripSeparator6.Size = New System.Drawing.Size(6, 69)
        'ContentLayout
        Me.ContentLayout.ColumnCount = 2
        Me.ContentLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.ContentLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.ContentLayout.Controls.Add(Me.ContentPanel, 0, 0)
        Me.ContentLayout.Controls.Add(Me.GetButton1, 1, 0)
        Me.ContentLayout.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentLayout.Location = New System.Drawing.Point(1, 555)
        Me.ContentLayout.Margin = New System.Windows.Forms.Padding(0)
        Me.ContentLayout.Name = StringTable.GetString222()
        Me.ContentLayout.RowCount = 1
        Me.ContentLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ContentLayout.Size = New System.Drawing.Size(721, 63)
        Me.ContentLayout.TabIndex = 1
        'ContentPanel
        Me.ContentPanel.Controls.Add(Me.BrowseButton)
        Me.ContentPanel.Controls.Add(Me.SetItemListBox)
        Me.ContentPanel.Controls.Add(Me.GetRadioButton12)
        Me.ContentPanel.Controls.Add(Me.GetRadioButton22)
        Me.ContentPanel.Controls.Add(Me.GetCheckBox1)
        Me.ContentPanel.Controls.Add(Me.GetPanel1)
        Me.ContentPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ContentPanel.Location = New System.Drawing.Point(3, 3)
        Me.ContentPanel.Name = StringTable.GetString223()
        Me.ContentPanel.Size = New System.Drawing.Size(354, 57)
        Me.ContentPanel.TabIndex = 0
        'BrowseButton
        Me.BrowseButton.BackColor = System.Drawing.Color.Transparent
        Me.BrowseButton.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BrowseButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.BrowseButton.Font = New System.Drawing.Font(StringTable.GetString160(), 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrowseButton.ForeColor = System.Drawing.Color.MidnightBlue
        Me.BrowseButton.Image = CType(resources.GetObject(StringTable.GetString224()), System.Drawing.Image)
        Me.BrowseButton.Location = New System.Drawing.Point(0, 0)
        Me.BrowseButton.Margin = New System.Windows.Forms.Padding(1)
        Me.BrowseButton.Name = StringTable.GetString225()
        Me.BrowseButton.Size = New System.Drawing.Size(354, 57)
        Me.BrowseButton.TabIndex = 1
        Me.BrowseButton.Text = StringTable.GetString151()
        Me.BrowseButton.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.BrowseButton.UseMnemonic = False
        Me.BrowseButton.UseVisualStyleBackColor = False
        'SetItemListBox
        Me.SetItemListBox.Font = New System.Drawing.Font(StringTable.GetString160(), 10.0!)
        Me.SetItemListBox.FormattingEnabled = True
        Me.SetItemListBox.ItemHeight = 17
        Me.SetItemListBox.Items.AddRange(New Object() {StringTable.GetString208()})
        Me.SetItemListBox.Location = New System.Drawing.Point(0, 63)
        Me.SetItemListBox.Name = StringTable.GetString226()
        Me.SetItemListBox.Size = New System.Drawing.Size(547, 21)
        Me.SetItemListBox.TabIndex = 0
        'GetRadioButton12
        Me.GetRadioButton12.AutoSize = True
        Me.GetRadioButton12.Font = New System.Drawing.Font(StringTable.GetString160(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetRadioButton12.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GetRadioButton12.Location = New System.Drawing.Point(12, 15)
        Me.GetRadioButton12.Name = StringTable.GetString227()
        Me.GetRadioButton12.Size = New System.Drawing.Size(138, 25)
        Me.GetRadioButton12.TabIndex = 1
        Me.GetRadioButton12.Text = StringTable.GetString228()
        Me.GetRadioButton12.UseVisualStyleBackColor = True
        Me.GetRadioButton12.Visible = False
        'GetRadioButton22
        Me.GetRadioButton22.AutoSize = True
        Me.GetRadioButton22.Font = New System.Drawing.Font(StringTable.GetString160(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetRadioButton22.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GetRadioButton22.Location = New System.Drawing.Point(187, 18)
        Me.GetRadioButton22.Name = StringTable.GetString229()
        Me.GetRadioButton22.Size = New System.Drawing.Size(134, 25)
        Me.GetRadioButton22.TabIndex = 2
        Me.GetRadioButton22.Text = StringTable.GetString230()
        Me.GetRadioButton22.UseVisualStyleBackColor = True
        Me.GetRadioButton22.Visible = False
        'GetCheckBox1
        Me.GetCheckBox1.AutoSize = True
        Me.GetCheckBox1.Font = New System.Drawing.Font(StringTable.GetString160(), 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetCheckBox1.ForeColor = System.Drawing.Color.DarkBlue
        Me.GetCheckBox1.Location = New System.Drawing.Point(346, 17)
        Me.GetCheckBox1.Name = StringTable.GetString231()
        Me.GetCheckBox1.Size = New System.Drawing.Size(191, 25)
        Me.GetCheckBox1.TabIndex = 3
        Me.GetCheckBox1.Text = StringTable.GetString232()
        Me.GetCheckBox1.UseVisualStyleBackColor = True
        Me.GetCheckBox1.Visible = False
        'GetPanel1
        Me.GetPanel1.BackColor = System.Drawing.Color.SteelBlue
        Me.GetPanel1.Location = New System.Drawing.Point(327, 14)
        Me.GetPanel1.Name = StringTable.GetString28()
        Me.GetPanel1.Size = New System.Drawing.Size(1, 31)
        Me.GetPanel1.TabIndex = 4
        Me.GetPanel1.Visible = False
        'GetButton1
        Me.GetButton1.BackColor = System.Drawing.Color.Transparent
        Me.GetButton1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetButton1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Azure
        Me.GetButton1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.White
        Me.GetButton1.Font = New System.Drawing.Font(StringTable.GetString160(), 10.0!, System.Drawing.FontStyle.Bold)
        Me.GetButton1.ForeColor = System.Drawing.SystemColors.HotTrack
        Me.GetButton1.Image = CType(resources.GetObject(StringTable.GetString233()), System.Drawing.Image)
        Me.GetButton1.Location = New System.Drawing.Point(362, 2)
        Me.GetButton1.Margin = New System.Windows.Forms.Padding(2)
        Me.GetButton1.Name = StringTable.GetString234()
        Me.GetButton1.Size = New System.Drawing.Size(357, 59)
        Me.GetButton1.TabIndex = 2
        Me.GetButton1.Text = StringTable.GetString195()
        Me.GetButton1.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageBeforeText
        Me.GetButton1.UseVisualStyleBackColor = False
        'ItemList
        Me.ItemList.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ItemList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.NameColumn, Me.SizeColumn, Me.DateColumn})
        Me.ItemList.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ItemList.Font = New System.Drawing.Font(StringTable.GetString160(), 9.0!)
        Me.ItemList.FullRowSelect = True
        Me.ItemList.GridLines = True
        Me.ItemList.HideSelection = False
        Me.ItemList.Location = New System.Drawing.Point(1, 118)
        Me.ItemList.Margin = New System.Windows.Forms.Padding(0)
        Me.ItemList.Name = StringTable.GetString235()
        Me.ItemList.Size = New System.Drawing.Size(721, 412)
        Me.ItemList.TabIndex = 76
        Me.ItemList.UseCompatibleStateImageBehavior = False
        Me.ItemList.View = System.Windows.Forms.View.Details
        'NameColumn
        Me.NameColumn.Text = StringTable.GetString236()
        Me.NameColumn.Width = 250
        'SizeColumn
        Me.SizeColumn.Text = StringTable.GetString237()
        Me.SizeColumn.Width = 275
        'DateColumn
        Me.DateColumn.Text = StringTable.GetString238()
        Me.DateColumn.Width = 202
        'DetailPanel
        Me.DetailPanel.BackColor = System.Drawing.Color.Transparent
        Me.DetailPanel.Controls.Add(Me.DetailLabel)
        Me.DetailPanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailPanel.Location = New System.Drawing.Point(1, 24)
        Me.DetailPanel.Margin = New System.Windows.Forms.Padding(0)
        Me.DetailPanel.Name = StringTable.GetString239()
        Me.DetailPanel.Size = New System.Drawing.Size(721, 23)
        Me.DetailPanel.TabIndex = 48
        'DetailLabel
        Me.DetailLabel.BackColor = System.Drawing.Color.Transparent
        Me.DetailLabel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DetailLabel.Font = New System.Drawing.Font(StringTable.GetString29(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DetailLabel.ForeColor = System.Drawing.Color.SlateGray
        Me.DetailLabel.Location = New System.Drawing.Point(0, 0)
        Me.DetailLabel.Name = StringTable.GetString240()
        Me.DetailLabel.Size = New System.Drawing.Size(721, 23)
        Me.DetailLabel.TabIndex = 72
        Me.DetailLabel.Text = StringTable.GetString241()
        Me.DetailLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'SidePanel
        Me.SidePanel.BackColor = System.Drawing.Color.Transparent
        Me.MainLayout.SetColumnSpan(Me.SidePanel, 2)
        Me.SidePanel.Controls.Add(Me.GetStatusLabel)
        Me.SidePanel.Controls.Add(Me.TitleLabel)
        Me.SidePanel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SidePanel.Location = New System.Drawing.Point(1, 531)
        Me.SidePanel.Margin = New System.Windows.Forms.Padding(0)
        Me.SidePanel.Name = StringTable.GetString242()
        Me.SidePanel.Size = New System.Drawing.Size(721, 23)
        Me.SidePanel.TabIndex = 47
        'GetStatusLabel
        Me.GetStatusLabel.AutoSize = True
        Me.GetStatusLabel.BackColor = System.Drawing.Color.Transparent
        Me.GetStatusLabel.Dock = System.Windows.Forms.DockStyle.Right
        Me.GetStatusLabel.Font = New System.Drawing.Font(StringTable.GetString29(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GetStatusLabel.ForeColor = System.Drawing.Color.SlateGray
        Me.GetStatusLabel.Location = New System.Drawing.Point(721, 0)
        Me.GetStatusLabel.Name = StringTable.GetString243()
        Me.GetStatusLabel.Size = New System.Drawing.Size(0, 13)
        Me.GetStatusLabel.TabIndex = 72
        Me.GetStatusLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'TitleLabel
        Me.TitleLabel.BackColor = System.Drawing.Color.Transparent
        Me.TitleLabel.Dock = System.Windows.Forms.DockStyle.Left
        Me.TitleLabel.Font = New System.Drawing.Font(StringTable.GetString29(), 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TitleLabel.ForeColor = System.Drawing.Color.SlateGray
        Me.TitleLabel.Location = New System.Drawing.Point(0, 0)
        Me.TitleLabel.Name = StringTable.GetString30()
        Me.TitleLabel.Size = New System.Drawing.Size(383, 23)
        Me.TitleLabel.TabIndex = 71
        Me.TitleLabel.Text = StringTable.GetString244()
        Me.TitleLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'MenuBar
        Me.MenuBar.BackColor = System.Drawing.Color.Transparent
        Me.MenuBar.Font = New System.Drawing.Font(StringTable.GetString160(), 9.0!)
        Me.MenuBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileMenu, Me.ExportMenuItem, Me.OptionsMenuItem})
        Me.MenuBar.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.HorizontalStackWithOverflow
        Me.MenuBar.Location = New System.Drawing.Point(1, 1)
        Me.MenuBar.Name = StringTable.GetString245()
        Me.MenuBar.Size = New System.Drawing.Size(721, 22)
        Me.MenuBar.TabIndex = 5
        Me.MenuBar.Text = StringTable.GetString246()
        'FileMenu
        Me.FileMenu.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitMenuItem, Me.HelpMenuItem, Me.FileSeparator, Me.ReportMenuItem})
        Me.FileMenu.Name = StringTable.GetString247()
        Me.FileMenu.Size = New System.Drawing.Size(37, 18)
        Me.FileMenu.Text = StringTable.GetString248()
        'ExitMenuItem
        Me.ExitMenuItem.Name = StringTable.GetString249()
        Me.ExitMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ExitMenuItem.Text = StringTable.GetString250()
        'HelpMenuItem
        Me.HelpMenuItem.Name = StringTable.GetString251()
        Me.HelpMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.HelpMenuItem.Text = StringTable.GetString252()
        'FileSeparator
        Me.FileSeparator.Name = StringTable.GetString253()
        Me.FileSeparator.Size = New System.Drawing.Size(184, 6)
        'ReportMenuItem
        Me.ReportMenuItem.Name = StringTable.GetString254()
        Me.ReportMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ReportMenuItem.Text = StringTable.GetString255()
        'ExportMenuItem
        Me.ExportMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportMenuItem})
        Me.ExportMenuItem.Name = StringTable.GetString256()
        Me.ExportMenuItem.Size = New System.Drawing.Size(46, 18)
        Me.ExportMenuItem.Text = StringTable.GetString257()
        'ImportMenuItem
        Me.ImportMenuItem.Name = StringTable.GetString258()
        Me.ImportMenuItem.Size = New System.Drawing.Size(161, 22)
        Me.ImportMenuItem.Text = StringTable.GetString203()
        'OptionsMenuItem
        Me.OptionsMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AboutMenuItem, Me.HelpTopicMenuItem, Me.ToolsSeparator, Me.ViewMenuItem})
        Me.OptionsMenuItem.Name = StringTable.GetString259()
        Me.OptionsMenuItem.Size = New System.Drawing.Size(44, 18)
        Me.OptionsMenuItem.Text = StringTable.GetString260()
        'AboutMenuItem
        Me.AboutMenuItem.Name = StringTable.GetString261()
        Me.AboutMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.AboutMenuItem.Text = StringTable.GetString260()
        'HelpTopicMenuItem
        Me.HelpTopicMenuItem.Name = StringTable.GetString262()
        Me.HelpTopicMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.HelpTopicMenuItem.Text = StringTable.GetString263()
        'ToolsSeparator
        Me.ToolsSeparator.Name = StringTable.GetString264()
        Me.ToolsSeparator.Size = New System.Drawing.Size(149, 6)
        'ViewMenuItem
        Me.ViewMenuItem.Name = StringTable.GetString265()
        Me.ViewMenuItem.Size = New System.Drawing.Size(152, 22)
        Me.ViewMenuItem.Text = StringTable.GetString35()
        'StatusBar
        Me.StatusBar.BackColor = System.Drawing.Color.Transparent
        Me.StatusBar.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.StatusMessageLabel, Me.StatusCountLabel, Me.StatusTimeLabel})
        Me.StatusBar.Location = New System.Drawing.Point(1, 619)
        Me.StatusBar.Name = StringTable.GetString266()
        Me.StatusBar.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusBar.Size = New System.Drawing.Size(721, 21)
        Me.StatusBar.TabIndex = 4
        Me.StatusBar.Text = StringTable.GetString266()
        'StatusMessageLabel
        Me.StatusMessageLabel.Name = StringTable.GetString267()
        Me.StatusMessageLabel.Size = New System.Drawing.Size(39, 16)
        Me.StatusMessageLabel.Text = StringTable.GetString238()
        'StatusCountLabel
        Me.StatusCountLabel.Name = StringTable.GetString268()
        Me.StatusCountLabel.Size = New System.Drawing.Size(10, 16)
        Me.StatusCountLabel.Text = StringTable.GetString121()
        'StatusTimeLabel
        Me.StatusTimeLabel.Name = StringTable.GetString269()
        Me.StatusTimeLabel.Size = New System.Drawing.Size(29, 16)
        Me.StatusTimeLabel.Text = StringTable.GetString149()
        'ButtonLayout
        Me.ButtonLayout.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.ButtonLayout.ColumnCount = 1
        Me.ButtonLayout.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.ButtonLayout.Location = New System.Drawing.Point(0, 0)
        Me.ButtonLayout.Name = StringTable.GetString270()
        Me.ButtonLayout.RowCount = 3
        Me.ButtonLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ButtonLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ButtonLayout.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.ButtonLayout.Size = New System.Drawing.Size(200, 100)
        Me.ButtonLayout.TabIndex = 0
        'PreviewPanel
        Me.PreviewPanel.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.PreviewPanel.BackColor = System.Drawing.Color.LightYellow
        Me.PreviewPanel.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PreviewPanel.Controls.Add(Me.PreviewLabel)
        Me.PreviewPanel.Controls.Add(Me.SetMainButton)
        Me.PreviewPanel.Controls.Add(Me.GetProgressBar)
        Me.PreviewPanel.Location = New System.Drawing.Point(152, 229)
        Me.PreviewPanel.Name = StringTable.GetString271()
        Me.PreviewPanel.Size = New System.Drawing.Size(420, 80)
        Me.PreviewPanel.TabIndex = 118
        Me.PreviewPanel.Visible = False
        'PreviewLabel
        Me.PreviewLabel.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.PreviewLabel.Location = New System.Drawing.Point(11, 9)
        Me.PreviewLabel.Name = StringTable.GetString272()
        Me.PreviewLabel.Size = New System.Drawing.Size(399, 34)
        Me.PreviewLabel.TabIndex = 5
        Me.PreviewLabel.Text = StringTable.GetString30()
        Me.PreviewLabel.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.PreviewLabel.UseCompatibleTextRendering = True
        'SetMainButton
        Me.SetMainButton.Location = New System.Drawing.Point(325, 49)
        Me.SetMainButton.Name = StringTable.GetString273()
        Me.SetMainButton.Size = New System.Drawing.Size(85, 23)
        Me.SetMainButton.TabIndex = 4
        Me.SetMainButton.Text = StringTable.GetString274()
        Me.SetMainButton.UseVisualStyleBackColor = True
        'GetProgressBar
        Me.GetProgressBar.Location = New System.Drawing.Point(11, 49)
        Me.GetProgressBar.Name = StringTable.GetString275()
        Me.GetProgressBar.Size = New System.Drawing.Size(308, 23)
        Me.GetProgressBar.TabIndex = 3
        'GetPanel2
        Me.GetPanel2.Controls.Add(Me.GetApplyButton)
        Me.GetPanel2.Controls.Add(Me.SetBackButton)
        Me.GetPanel2.Controls.Add(Me.GetCommentBox)
        Me.GetPanel2.Controls.Add(Me.GetGroupBox1)
        Me.GetPanel2.Controls.Add(Me.GetGroupBox2)
        Me.GetPanel2.Controls.Add(Me.GetGroupBox3)
        Me.GetPanel2.Controls.Add(Me.GetGroupBox4)
        Me.GetPanel2.Controls.Add(Me.GetGroupBox5)
        Me.GetPanel2.Controls.Add(Me.GetAuthorBox)
        Me.GetPanel2.Controls.Add(Me.GetTitleBox)
        Me.GetPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GetPanel2.Location = New System.Drawing.Point(1, 1)
        Me.GetPanel2.Name = StringTable.GetString276()
        Me.GetPanel2.Size = New System.Drawing.Size(723, 641)
        Me.GetPanel2.TabIndex = 120
        Me.GetPanel2.Visible = False
        'GetApplyButton
        Me.GetApplyButton.Location = New System.Drawing.Point(403, 581)
        Me.GetApplyButton.Name = StringTable.GetString277()
        Me.GetApplyButton.Size = New System.Drawing.Size(168, 43)
        Me.GetApplyButton.TabIndex = 25
        Me.GetApplyButton.Text = StringTable.GetString278()
        Me.GetApplyButton.UseVisualStyleBackColor = True
        'SetBackButton
        Me.SetBackButton.Location = New System.Drawing.Point(163, 581)
        Me.SetBackButton.Name = StringTable.GetString279()
        Me.SetBackButton.Size = New System.Drawing.Size(168, 43)
        Me.SetBackButton.TabIndex = 24
        Me.SetBackButton.Text = StringTable.GetString280()
        Me.SetBackButton.UseVisualStyleBackColor = True
        'GetCommentBox
        Me.GetCommentBox.Controls.Add(Me.GetRadioButton17)
        Me.GetCommentBox.Controls.Add(Me.SetRadioButton18)
        Me.GetCommentBox.Controls.Add(Me.GetCommentTextBox)
        Me.GetCommentBox.Location = New System.Drawing.Point(375, 365)
        Me.GetCommentBox.Name = StringTable.GetString281()
        Me.GetCommentBox.Size = New System.Drawing.Size(329, 150)
        Me.GetCommentBox.TabIndex = 8
        Me.GetCommentBox.TabStop = False
        Me.GetCommentBox.Text = StringTable.GetString282()
        'GetRadioButton17
        Me.GetRadioButton17.AutoSize = True
        Me.GetRadioButton17.Location = New System.Drawing.Point(196, 112)
        Me.GetRadioButton17.Name = StringTable.GetString283()
        Me.GetRadioButton17.Size = New System.Drawing.Size(122, 17)
        Me.GetRadioButton17.TabIndex = 23
        Me.GetRadioButton17.Text = StringTable.GetString284()
        Me.GetRadioButton17.UseVisualStyleBackColor = True
        'SetRadioButton18
        Me.SetRadioButton18.AutoSize = True
        Me.SetRadioButton18.Checked = True
        Me.SetRadioButton18.Location = New System.Drawing.Point(43, 113)
        Me.SetRadioButton18.Name = StringTable.GetString285()
        Me.SetRadioButton18.Size = New System.Drawing.Size(103, 17)
        Me.SetRadioButton18.TabIndex = 22
        Me.SetRadioButton18.TabStop = True
        Me.SetRadioButton18.Text = StringTable.GetString286()
        Me.SetRadioButton18.UseVisualStyleBackColor = True
        'GetCommentTextBox
        Me.GetCommentTextBox.Enabled = False
        Me.GetCommentTextBox.Location = New System.Drawing.Point(25, 20)
        Me.GetCommentTextBox.Multiline = True
        Me.GetCommentTextBox.Name = StringTable.GetString287()
        Me.GetCommentTextBox.Size = New System.Drawing.Size(291, 73)
        Me.GetCommentTextBox.TabIndex = 21
        'GetGroupBox1
        Me.GetGroupBox1.Controls.Add(Me.GetRadioButton3)
        Me.GetGroupBox1.Controls.Add(Me.SetRadioButton4)
        Me.GetGroupBox1.Controls.Add(Me.GetTextBox1)
        Me.GetGroupBox1.Location = New System.Drawing.Point(375, 24)
        Me.GetGroupBox1.Name = StringTable.GetString288()
        Me.GetGroupBox1.Size = New System.Drawing.Size(329, 93)
        Me.GetGroupBox1.TabIndex = 7
        Me.GetGroupBox1.TabStop = False
        Me.GetGroupBox1.Text = StringTable.GetString289()
        'GetRadioButton3
        Me.GetRadioButton3.AutoSize = True
        Me.GetRadioButton3.Location = New System.Drawing.Point(196, 48)
        Me.GetRadioButton3.Name = StringTable.GetString290()
        Me.GetRadioButton3.Size = New System.Drawing.Size(122, 17)
        Me.GetRadioButton3.TabIndex = 5
        Me.GetRadioButton3.Text = StringTable.GetString284()
        Me.GetRadioButton3.UseVisualStyleBackColor = True
        'SetRadioButton4
        Me.SetRadioButton4.AutoSize = True
        Me.SetRadioButton4.Checked = True
        Me.SetRadioButton4.Location = New System.Drawing.Point(43, 48)
        Me.SetRadioButton4.Name = StringTable.GetString291()
        Me.SetRadioButton4.Size = New System.Drawing.Size(103, 17)
        Me.SetRadioButton4.TabIndex = 4
        Me.SetRadioButton4.TabStop = True
        Me.SetRadioButton4.Text = StringTable.GetString286()
        Me.SetRadioButton4.UseVisualStyleBackColor = True
        'GetTextBox1
        Me.GetTextBox1.Enabled = False
        Me.GetTextBox1.Location = New System.Drawing.Point(25, 20)
        Me.GetTextBox1.Name = StringTable.GetString292()
        Me.GetTextBox1.Size = New System.Drawing.Size(291, 21)
        Me.GetTextBox1.TabIndex = 3
        'GetGroupBox2
        Me.GetGroupBox2.Controls.Add(Me.GetRadioButton5)
        Me.GetGroupBox2.Controls.Add(Me.SetRadioButton6)
        Me.GetGroupBox2.Controls.Add(Me.SetTextBox2)
        Me.GetGroupBox2.Location = New System.Drawing.Point(375, 127)
        Me.GetGroupBox2.Name = StringTable.GetString293()
        Me.GetGroupBox2.Size = New System.Drawing.Size(329, 100)
        Me.GetGroupBox2.TabIndex = 5
        Me.GetGroupBox2.TabStop = False
        Me.GetGroupBox2.Text = StringTable.GetString294()
        'GetRadioButton5
        Me.GetRadioButton5.AutoSize = True
        Me.GetRadioButton5.Location = New System.Drawing.Point(196, 48)
        Me.GetRadioButton5.Name = StringTable.GetString295()
        Me.GetRadioButton5.Size = New System.Drawing.Size(122, 17)
        Me.GetRadioButton5.TabIndex = 11
        Me.GetRadioButton5.Text = StringTable.GetString284()
        Me.GetRadioButton5.UseVisualStyleBackColor = True
        'SetRadioButton6
        Me.SetRadioButton6.AutoSize = True
        Me.SetRadioButton6.Checked = True
        Me.SetRadioButton6.Location = New System.Drawing.Point(43, 48)
        Me.SetRadioButton6.Name = StringTable.GetString296()
        Me.SetRadioButton6.Size = New System.Drawing.Size(103, 17)
        Me.SetRadioButton6.TabIndex = 10
        Me.SetRadioButton6.TabStop = True
        Me.SetRadioButton6.Text = StringTable.GetString286()
        Me.SetRadioButton6.UseVisualStyleBackColor = True
        'SetTextBox2
        Me.SetTextBox2.Enabled = False
        Me.SetTextBox2.Location = New System.Drawing.Point(25, 20)
        Me.SetTextBox2.Name = StringTable.GetString297()
        Me.SetTextBox2.Size = New System.Drawing.Size(291, 21)
        Me.SetTextBox2.TabIndex = 9
        'GetGroupBox3
        Me.GetGroupBox3.Controls.Add(Me.SetRadioButton7)
        Me.GetGroupBox3.Controls.Add(Me.GetRadioButton8)
        Me.GetGroupBox3.Controls.Add(Me.SetTextBox3)
        Me.GetGroupBox3.Location = New System.Drawing.Point(375, 245)
        Me.GetGroupBox3.Name = StringTable.GetString298()
        Me.GetGroupBox3.Size = New System.Drawing.Size(329, 100)
        Me.GetGroupBox3.TabIndex = 4
        Me.GetGroupBox3.TabStop = False
        Me.GetGroupBox3.Text = StringTable.GetString299()
        'SetRadioButton7
        Me.SetRadioButton7.AutoSize = True
        Me.SetRadioButton7.Location = New System.Drawing.Point(196, 48)
        Me.SetRadioButton7.Name = StringTable.GetString300()
        Me.SetRadioButton7.Size = New System.Drawing.Size(122, 17)
        Me.SetRadioButton7.TabIndex = 17
        Me.SetRadioButton7.Text = StringTable.GetString284()
        Me.SetRadioButton7.UseVisualStyleBackColor = True
        'GetRadioButton8
        Me.GetRadioButton8.AutoSize = True
        Me.GetRadioButton8.Checked = True
        Me.GetRadioButton8.Location = New System.Drawing.Point(43, 48)
        Me.GetRadioButton8.Name = StringTable.GetString301()
        Me.GetRadioButton8.Size = New System.Drawing.Size(103, 17)
        Me.GetRadioButton8.TabIndex = 16
        Me.GetRadioButton8.TabStop = True
        Me.GetRadioButton8.Text = StringTable.GetString286()
        Me.GetRadioButton8.UseVisualStyleBackColor = True
        'SetTextBox3
        Me.SetTextBox3.Enabled = False
        Me.SetTextBox3.Location = New System.Drawing.Point(25, 20)
        Me.SetTextBox3.Name = StringTable.GetString302()
        Me.SetTextBox3.Size = New System.Drawing.Size(291, 21)
        Me.SetTextBox3.TabIndex = 15
        'GetGroupBox4
        Me.GetGroupBox4.Controls.Add(Me.GetRadioButton9)
        Me.GetGroupBox4.Controls.Add(Me.GetRadioButton10)
        Me.GetGroupBox4.Controls.Add(Me.GetTextBox4)
        Me.GetGroupBox4.Location = New System.Drawing.Point(11, 245)
        Me.GetGroupBox4.Name = StringTable.GetString303()
        Me.GetGroupBox4.Size = New System.Drawing.Size(329, 100)
        Me.GetGroupBox4.TabIndex = 3
        Me.GetGroupBox4.TabStop = False
        Me.GetGroupBox4.Text = StringTable.GetString304()
        'GetRadioButton9
        Me.GetRadioButton9.AutoSize = True
        Me.GetRadioButton9.Location = New System.Drawing.Point(196, 48)
        Me.GetRadioButton9.Name = StringTable.GetString305()
        Me.GetRadioButton9.Size = New System.Drawing.Size(122, 17)
        Me.GetRadioButton9.TabIndex = 14
        Me.GetRadioButton9.Text = StringTable.GetString284()
        Me.GetRadioButton9.UseVisualStyleBackColor = True
        'GetRadioButton10
        Me.GetRadioButton10.AutoSize = True
        Me.GetRadioButton10.Checked = True
        Me.GetRadioButton10.Location = New System.Drawing.Point(43, 48)
        Me.GetRadioButton10.Name = StringTable.GetString306()
        Me.GetRadioButton10.Size = New System.Drawing.Size(103, 17)
        Me.GetRadioButton10.TabIndex = 13
        Me.GetRadioButton10.TabStop = True
        Me.GetRadioButton10.Text = StringTable.GetString286()
        Me.GetRadioButton10.UseVisualStyleBackColor = True
        'GetTextBox4
        Me.GetTextBox4.Enabled = False
        Me.GetTextBox4.Location = New System.Drawing.Point(25, 20)
        Me.GetTextBox4.Name = StringTable.GetString307()
        Me.GetTextBox4.Size = New System.Drawing.Size(291, 21)
        Me.GetTextBox4.TabIndex = 12
        'GetGroupBox5
        Me.GetGroupBox5.Controls.Add(Me.SetRadioButton72)
        Me.GetGroupBox5.Controls.Add(Me.GetRadioButton7)
        Me.GetGroupBox5.Controls.Add(Me.GetCompanyTextBox)
        Me.GetGroupBox5.Location = New System.Drawing.Point(11, 385)
        Me.GetGroupBox5.Name = StringTable.GetString308()
        Me.GetGroupBox5.Size = New System.Drawing.Size(329, 130)
        Me.GetGroupBox5.TabIndex = 2
        Me.GetGroupBox5.TabStop = False
        Me.GetGroupBox5.Text = StringTable.GetString309()
        'SetRadioButton72
        Me.SetRadioButton72.AutoSize = True
        Me.SetRadioButton72.Location = New System.Drawing.Point(196, 48)
        Me.SetRadioButton72.Name = StringTable.GetString310()
        Me.SetRadioButton72.Size = New System.Drawing.Size(122, 17)
        Me.SetRadioButton72.TabIndex = 20
        Me.SetRadioButton72.Text = StringTable.GetString284()
        Me.SetRadioButton72.UseVisualStyleBackColor = True
        'GetRadioButton7
        Me.GetRadioButton7.AutoSize = True
        Me.GetRadioButton7.Checked = True
        Me.GetRadioButton7.Location = New System.Drawing.Point(43, 48)
        Me.GetRadioButton7.Name = StringTable.GetString311()
        Me.GetRadioButton7.Size = New System.Drawing.Size(103, 17)
        Me.GetRadioButton7.TabIndex = 19
        Me.GetRadioButton7.TabStop = True
        Me.GetRadioButton7.Text = StringTable.GetString286()
        Me.GetRadioButton7.UseVisualStyleBackColor = True
        'GetCompanyTextBox
        Me.GetCompanyTextBox.Enabled = False
        Me.GetCompanyTextBox.Location = New System.Drawing.Point(21, 21)
        Me.GetCompanyTextBox.Name = StringTable.GetString312()
        Me.GetCompanyTextBox.Size = New System.Drawing.Size(291, 21)
        Me.GetCompanyTextBox.TabIndex = 18
        'GetAuthorBox
        Me.GetAuthorBox.Controls.Add(Me.SetRadioButton32)
        Me.GetAuthorBox.Controls.Add(Me.GetRadioButton4)
        Me.GetAuthorBox.Controls.Add(Me.SetAuthorTextBox)
        Me.GetAuthorBox.Location = New System.Drawing.Point(11, 127)
        Me.GetAuthorBox.Name = StringTable.GetString313()
        Me.GetAuthorBox.Size = New System.Drawing.Size(329, 100)
        Me.GetAuthorBox.TabIndex = 1
        Me.GetAuthorBox.TabStop = False
        Me.GetAuthorBox.Text = StringTable.GetString314()
        'SetRadioButton32
        Me.SetRadioButton32.AutoSize = True
        Me.SetRadioButton32.Location = New System.Drawing.Point(196, 48)
        Me.SetRadioButton32.Name = StringTable.GetString315()
        Me.SetRadioButton32.Size = New System.Drawing.Size(122, 17)
        Me.SetRadioButton32.TabIndex = 8
        Me.SetRadioButton32.Text = StringTable.GetString284()
        Me.SetRadioButton32.UseVisualStyleBackColor = True
        'GetRadioButton4
        Me.GetRadioButton4.AutoSize = True
        Me.GetRadioButton4.Checked = True
        Me.GetRadioButton4.Location = New System.Drawing.Point(43, 48)
        Me.GetRadioButton4.Name = StringTable.GetString316()
        Me.GetRadioButton4.Size = New System.Drawing.Size(103, 17)
        Me.GetRadioButton4.TabIndex = 7
        Me.GetRadioButton4.TabStop = True
        Me.GetRadioButton4.Text = StringTable.GetString286()
        Me.GetRadioButton4.UseVisualStyleBackColor = True
        'SetAuthorTextBox
        Me.SetAuthorTextBox.Enabled = False
        Me.SetAuthorTextBox.Location = New System.Drawing.Point(25, 20)
        Me.SetAuthorTextBox.Name = StringTable.GetString317()
        Me.SetAuthorTextBox.Size = New System.Drawing.Size(291, 21)
        Me.SetAuthorTextBox.TabIndex = 6
        'GetTitleBox
        Me.GetTitleBox.Controls.Add(Me.GetRadioButton2)
        Me.GetTitleBox.Controls.Add(Me.GetRadioButton1)
        Me.GetTitleBox.Controls.Add(Me.GetTitleTextBox)
        Me.GetTitleBox.Location = New System.Drawing.Point(11, 19)
        Me.GetTitleBox.Name = StringTable.GetString318()
        Me.GetTitleBox.Size = New System.Drawing.Size(329, 100)
        Me.GetTitleBox.TabIndex = 0
        Me.GetTitleBox.TabStop = False
        Me.GetTitleBox.Text = StringTable.GetString319()
        'GetRadioButton2
        Me.GetRadioButton2.AutoSize = True
        Me.GetRadioButton2.Location = New System.Drawing.Point(196, 48)
        Me.GetRadioButton2.Name = StringTable.GetString320()
        Me.GetRadioButton2.Size = New System.Drawing.Size(122, 17)
        Me.GetRadioButton2.TabIndex = 2
        Me.GetRadioButton2.Text = StringTable.GetString284()
        Me.GetRadioButton2.UseVisualStyleBackColor = True
        'GetRadioButton1
        Me.GetRadioButton1.AutoSize = True
        Me.GetRadioButton1.Checked = True
        Me.GetRadioButton1.Location = New System.Drawing.Point(43, 48)
        Me.GetRadioButton1.Name = StringTable.GetString321()
        Me.GetRadioButton1.Size = New System.Drawing.Size(103, 17)
        Me.GetRadioButton1.TabIndex = 1
        Me.GetRadioButton1.TabStop = True
        Me.GetRadioButton1.Text = StringTable.GetString286()
        Me.GetRadioButton1.UseVisualStyleBackColor = True
        'GetTitleTextBox
        Me.GetTitleTextBox.Enabled = False
        Me.GetTitleTextBox.Location = New System.Drawing.Point(25, 20)
        Me.GetTitleTextBox.Name = StringTable.GetString322()
        Me.GetTitleTextBox.Size = New System.Drawing.Size(291, 21)
        Me.GetTitleTextBox.TabIndex = 0
        'MainForm
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.ClientSize = New System.Drawing.Size(725, 643)
        Me.Controls.Add(Me.PreviewPanel)
        Me.Controls.Add(Me.ToolbarPanel)
        Me.Controls.Add(Me.GetPanel2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font(StringTable.GetString29(), 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject(StringTable.GetString323()), System.Drawing.Icon)
        Me.IsMdiContainer = True
        Me.MainMenuStrip = Me.MenuBar
        Me.MaximizeBox = False
        Me.Name = StringTable.GetString324()
        Me.Padding = New System.Windows.Forms.Padding(1)
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = StringTable.GetString325()
        Me.ListContextMenu.ResumeLayout(False)
        Me.TreeContextMenu.ResumeLayout(False)
        Me.ToolbarPanel.ResumeLayout(False)
        Me.MainLayout.ResumeLayout(False)
        Me.MainLayout.PerformLayout()
        Me.GetMainToolStrip.ResumeLayout(False)
        Me.GetMainToolStrip.PerformLayout()
        Me.ContentLayout.ResumeLayout(False)
        Me.ContentPanel.ResumeLayout(False)
        Me.ContentPanel.PerformLayout()
        Me.DetailPanel.ResumeLayout(False)
        Me.SidePanel.ResumeLayout(False)
        Me.SidePanel.PerformLayout()
        Me.MenuBar.ResumeLayout(False)
        Me.MenuBar.PerformLayout()
        Me.StatusBar.ResumeLayout(False)
        Me.StatusBar.PerformLayout()
        Me.PreviewPanel.ResumeLayout(False)
        Me.GetPanel2.ResumeLayout(False)
        Me.GetCommentBox.ResumeLayout(False)
        Me.GetCommentBox.PerformLayout()
        Me.GetGroupBox1.ResumeLayout(False)
        Me.GetGroupBox1.PerformLayout()
        Me.GetGroupBox2.ResumeLayout(False)
        Me.GetGroupBox2.PerformLayout()
        Me.GetGroupBox3.ResumeLayout(False)
        Me.GetGroupBox3.PerformLayout()
        Me.GetGroupBox4.ResumeLayout(False)
        Me.GetGroupBox4.PerformLayout()
        Me.GetGroupBox5.ResumeLayout(False)
        Me.GetGroupBox5.PerformLayout()
        Me.GetAuthorBox.ResumeLayout(False)
        Me.GetAuthorBox.PerformLayout()
        Me.GetTitleBox.ResumeLayout(False)
        Me.GetTitleBox.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
#End Region

End Class
