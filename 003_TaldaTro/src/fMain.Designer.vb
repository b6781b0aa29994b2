Partial Class fMain
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Me.PanelNavi = New System.Windows.Forms.Panel
        Me.bPasteAfter = New System.Windows.Forms.Button
        Me.bPaste = New System.Windows.Forms.Button
        Me.bCopy = New System.Windows.Forms.Button
        Me.bCut = New System.Windows.Forms.Button
        Me.bUp = New System.Windows.Forms.Button
        Me.bAddFavo = New System.Windows.Forms.Button
        Me.BForward = New System.Windows.Forms.Button
        Me.BRefresh = New System.Windows.Forms.Button
        Me.cmbAdd = New System.Windows.Forms.ComboBox
        Me.BCom = New System.Windows.Forms.Button
        Me.bGo = New System.Windows.Forms.Button
        Me.BDoc = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.BBack = New System.Windows.Forms.Button
        Me.ProText = New System.Windows.Forms.Label
        Me.pPro = New System.Windows.Forms.ProgressBar
        Me.MainMenu = New System.Windows.Forms.MenuStrip
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddToFavoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MultiSelectToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AutoLoadThumbnailsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowHiddenFilesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowFolderBackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.SaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SaveAsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.toolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.CloseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.EditToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasteAfterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.RenameToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DeleteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.PropertiesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator27 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectInverseToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ViewToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.NavigationPaneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformationPaneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionPaneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.ClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.TipsAndLessonsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ShowPaneToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ControlPanelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.InformationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FoldersToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RecentlyBrowsesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MyFavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FilterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FolderBackgroundToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NavigateToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.GoBackwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoForwardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoUpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RefreshToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator
        Me.ComputerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DocumentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FolderAppearanceToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MyProgramsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManageClipboardToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManageFavouritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ManageRecentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator
        Me.AutoSaveSettingsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ContentsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SearchToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator29 = New System.Windows.Forms.ToolStripSeparator
        Me.TipsAndLessonsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.WhatsNewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.toolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.SplitMain = New System.Windows.Forms.SplitContainer
        Me.tabInfo = New System.Windows.Forms.TabControl
        Me.TabPageInfo = New System.Windows.Forms.TabPage
        Me.PanelInfo = New System.Windows.Forms.FlowLayoutPanel
        Me.PicIcon = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.lblName = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.lblType = New System.Windows.Forms.Label
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.grFolders = New System.Windows.Forms.GroupBox
        Me.lblModifies = New System.Windows.Forms.Label
        Me.lblAcesses = New System.Windows.Forms.Label
        Me.lblFoldSize = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.lblCreated = New System.Windows.Forms.Label
        Me.grDrives = New System.Windows.Forms.GroupBox
        Me.lblDriveFree = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.lblDriveTotal = New System.Windows.Forms.Label
        Me.lblDriveFormat = New System.Windows.Forms.Label
        Me.lblTot = New System.Windows.Forms.Label
        Me.bTest = New System.Windows.Forms.Button
        Me.tabPageFolders = New System.Windows.Forms.TabPage
        Me.TabPageControlP = New System.Windows.Forms.TabPage
        Me.PanelControlItems = New System.Windows.Forms.FlowLayoutPanel
        Me.bProgramFeatures = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.bControlPanel = New System.Windows.Forms.Button
        Me.MainImages = New System.Windows.Forms.ImageList(Me.components)
        Me.PanelFolder = New System.Windows.Forms.FlowLayoutPanel
        Me.EmptyRightClickMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.CreateAFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AddToFavoritesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator26 = New System.Windows.Forms.ToolStripSeparator
        Me.GoBackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.GoForwardToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GoUpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.RefreshToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator19 = New System.Windows.Forms.ToolStripSeparator
        Me.ComputerToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.DocumentsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator15 = New System.Windows.Forms.ToolStripSeparator
        Me.SelectAllToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.SelectInverseToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator25 = New System.Windows.Forms.ToolStripSeparator
        Me.EmptyPasteToolStripMenuItem18 = New System.Windows.Forms.ToolStripMenuItem
        Me.EmptyPasteAfterToolStripMenuItem19 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator20 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem28 = New System.Windows.Forms.ToolStripMenuItem
        Me.SplitDrives = New System.Windows.Forms.SplitContainer
        Me.grHard = New System.Windows.Forms.GroupBox
        Me.PanelHard = New System.Windows.Forms.FlowLayoutPanel
        Me.grRem = New System.Windows.Forms.GroupBox
        Me.PanelRem = New System.Windows.Forms.FlowLayoutPanel
        Me.picTest = New System.Windows.Forms.PictureBox
        Me.PanelHidden = New System.Windows.Forms.Panel
        Me.bBySize = New System.Windows.Forms.Button
        Me.lFontsample = New System.Windows.Forms.Label
        Me.bByEx = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.bByname = New System.Windows.Forms.Button
        Me.bGetinfo = New System.Windows.Forms.Button
        Me.bExecute = New System.Windows.Forms.Button
        Me.bSeleInverse = New System.Windows.Forms.Button
        Me.lSelected = New System.Windows.Forms.TextBox
        Me.lGoTo = New System.Windows.Forms.TextBox
        Me.bPerLine = New System.Windows.Forms.Button
        Me.lPerLine = New System.Windows.Forms.TextBox
        Me.bselected = New System.Windows.Forms.Button
        Me.bLoadSettings = New System.Windows.Forms.Button
        Me.bLoadRecent = New System.Windows.Forms.Button
        Me.bLoadFavo = New System.Windows.Forms.Button
        Me.listFold = New System.Windows.Forms.ListBox
        Me.BSelAll = New System.Windows.Forms.Button
        Me.bDeselect = New System.Windows.Forms.Button
        Me.ListItem = New System.Windows.Forms.ListBox
        Me.bLoadThumb = New System.Windows.Forms.Button
        Me.ListForward = New System.Windows.Forms.ListBox
        Me.ListBack = New System.Windows.Forms.ListBox
        Me.bFolder = New System.Windows.Forms.Button
        Me.lSize = New System.Windows.Forms.TextBox
        Me.bSize = New System.Windows.Forms.Button
        Me.bDrives = New System.Windows.Forms.Button
        Me.tabC = New System.Windows.Forms.TabControl
        Me.tabPageFavo = New System.Windows.Forms.TabPage
        Me.OPPanelFavo = New System.Windows.Forms.FlowLayoutPanel
        Me.TabPageRecent = New System.Windows.Forms.TabPage
        Me.OPPanelRecent = New System.Windows.Forms.FlowLayoutPanel
        Me.TabPageSearch = New System.Windows.Forms.TabPage
        Me.bFilterAll = New System.Windows.Forms.Button
        Me.bClarFilters = New System.Windows.Forms.Button
        Me.cmbFileSize = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtFilterExten = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtFiltFileName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabPageOptions = New System.Windows.Forms.TabPage
        Me.bClearRecents = New System.Windows.Forms.Button
        Me.bClearFavo = New System.Windows.Forms.Button
        Me.ChkAutoSave = New System.Windows.Forms.CheckBox
        Me.chkBackground = New System.Windows.Forms.CheckBox
        Me.chkThumb = New System.Windows.Forms.CheckBox
        Me.chkMulty = New System.Windows.Forms.CheckBox
        Me.tmrDouble = New System.Windows.Forms.Timer(Me.components)
        Me.tmrThumb = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundWorker = New System.ComponentModel.BackgroundWorker
        Me.tmrLoadThumb = New System.Windows.Forms.Timer(Me.components)
        Me.tmrStartup = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblStatus = New System.Windows.Forms.Label
        Me.tmrFocus = New System.Windows.Forms.Timer(Me.components)
        Me.Watcher = New System.IO.FileSystemWatcher
        Me.FolderRightClickMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.OpenFolderToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenInANewWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator
        Me.CutToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.CopyToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator
        Me.FoldPasteToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.FoldPasteAfterToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator12 = New System.Windows.Forms.ToolStripSeparator
        Me.DeleteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.RenameToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator11 = New System.Windows.Forms.ToolStripSeparator
        Me.PropertiesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FileRightClickMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.OpenWithMenus = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator13 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator14 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem9 = New System.Windows.Forms.ToolStripMenuItem
        Me.RenameFileToolStripMenuItem10 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator16 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem11 = New System.Windows.Forms.ToolStripMenuItem
        Me.DriveRightClickMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.DriveExToolStripMenuItem12 = New System.Windows.Forms.ToolStripMenuItem
        Me.AutoplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem13 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator17 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem15 = New System.Windows.Forms.ToolStripMenuItem
        Me.DrivePasteToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.DrivePasteAfterToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator28 = New System.Windows.Forms.ToolStripSeparator
        Me.ReLabelToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.DefragToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckDiskToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator18 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem20 = New System.Windows.Forms.ToolStripMenuItem
        Me.ItemRightCLickMenu = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem21 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem22 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator21 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator22 = New System.Windows.Forms.ToolStripSeparator
        Me.ItemPasteToolStripMenuItem25 = New System.Windows.Forms.ToolStripMenuItem
        Me.ItemPasteAfterToolStripMenuItem26 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator23 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem27 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator24 = New System.Windows.Forms.ToolStripSeparator
        Me.ItemPropToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem
        Me.tmrType = New System.Windows.Forms.Timer(Me.components)
        Me.tmrClipBoard = New System.Windows.Forms.Timer(Me.components)
        Me.BackgroundSize = New System.ComponentModel.BackgroundWorker
        Me.tmrSize = New System.Windows.Forms.Timer(Me.components)
        Me.tmrPop = New System.Windows.Forms.Timer(Me.components)
        Me.tmrGetInfo = New System.Windows.Forms.Timer(Me.components)
        Me.PanelNavi.SuspendLayout()
        Me.MainMenu.SuspendLayout()
        Me.SplitMain.Panel1.SuspendLayout()
        Me.SplitMain.Panel2.SuspendLayout()
        Me.SplitMain.SuspendLayout()
        Me.tabInfo.SuspendLayout()
        Me.TabPageInfo.SuspendLayout()
        Me.PanelInfo.SuspendLayout()
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grFolders.SuspendLayout()
        Me.grDrives.SuspendLayout()
        Me.TabPageControlP.SuspendLayout()
        Me.PanelControlItems.SuspendLayout()
        Me.EmptyRightClickMenu.SuspendLayout()
        Me.SplitDrives.Panel1.SuspendLayout()
        Me.SplitDrives.Panel2.SuspendLayout()
        Me.SplitDrives.SuspendLayout()
        Me.grHard.SuspendLayout()
        Me.grRem.SuspendLayout()
        CType(Me.picTest, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelHidden.SuspendLayout()
        Me.tabC.SuspendLayout()
        Me.tabPageFavo.SuspendLayout()
        Me.TabPageRecent.SuspendLayout()
        Me.TabPageSearch.SuspendLayout()
        Me.TabPageOptions.SuspendLayout()
        CType(Me.Watcher, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FolderRightClickMenu.SuspendLayout()
        Me.FileRightClickMenu.SuspendLayout()
        Me.DriveRightClickMenu.SuspendLayout()
        Me.ItemRightCLickMenu.SuspendLayout()
        Me.SuspendLayout()
        '
        'PanelNavi
        '
        Me.PanelNavi.BackColor = System.Drawing.Color.Transparent
        Me.PanelNavi.BackgroundImage = CType(resources.GetObject("PanelNavi.BackgroundImage"), System.Drawing.Image)
        Me.PanelNavi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelNavi.Controls.Add(Me.bPasteAfter)
        Me.PanelNavi.Controls.Add(Me.bPaste)
        Me.PanelNavi.Controls.Add(Me.bCopy)
        Me.PanelNavi.Controls.Add(Me.bCut)
        Me.PanelNavi.Controls.Add(Me.bUp)
        Me.PanelNavi.Controls.Add(Me.bAddFavo)
        Me.PanelNavi.Controls.Add(Me.BForward)
        Me.PanelNavi.Controls.Add(Me.BRefresh)
        Me.PanelNavi.Controls.Add(Me.cmbAdd)
        Me.PanelNavi.Controls.Add(Me.BCom)
        Me.PanelNavi.Controls.Add(Me.bGo)
        Me.PanelNavi.Controls.Add(Me.BDoc)
        Me.PanelNavi.Controls.Add(Me.Label2)
        Me.PanelNavi.Controls.Add(Me.BBack)
        Me.PanelNavi.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelNavi.Location = New System.Drawing.Point(0, 24)
        Me.PanelNavi.Name = "PanelNavi"
        Me.PanelNavi.Size = New System.Drawing.Size(773, 78)
        Me.PanelNavi.TabIndex = 28
        '
        'bPasteAfter
        '
        Me.bPasteAfter.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bPasteAfter.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bPasteAfter.Enabled = False
        Me.bPasteAfter.FlatAppearance.BorderSize = 0
        Me.bPasteAfter.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.bPasteAfter.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.bPasteAfter.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bPasteAfter.Location = New System.Drawing.Point(337, 8)
        Me.bPasteAfter.Name = "bPasteAfter"
        Me.bPasteAfter.Size = New System.Drawing.Size(39, 37)
        Me.bPasteAfter.TabIndex = 90
        Me.ToolTip.SetToolTip(Me.bPasteAfter, "Paste after" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Ctrl+Shift+V]")
        Me.bPasteAfter.UseVisualStyleBackColor = True
        '
        'bPaste
        '
        Me.bPaste.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bPaste.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bPaste.Enabled = False
        Me.bPaste.FlatAppearance.BorderSize = 0
        Me.bPaste.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.bPaste.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.bPaste.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bPaste.Location = New System.Drawing.Point(292, 7)
        Me.bPaste.Name = "bPaste"
        Me.bPaste.Size = New System.Drawing.Size(39, 37)
        Me.bPaste.TabIndex = 89
        Me.ToolTip.SetToolTip(Me.bPaste, "Paste" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Ctrl+V]")
        Me.bPaste.UseVisualStyleBackColor = True
        '
        'bCopy
        '
        Me.bCopy.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bCopy.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCopy.Enabled = False
        Me.bCopy.FlatAppearance.BorderSize = 0
        Me.bCopy.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.bCopy.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.bCopy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bCopy.Location = New System.Drawing.Point(246, 7)
        Me.bCopy.Name = "bCopy"
        Me.bCopy.Size = New System.Drawing.Size(39, 37)
        Me.bCopy.TabIndex = 88
        Me.ToolTip.SetToolTip(Me.bCopy, "Copy" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Ctrl+C]")
        Me.bCopy.UseVisualStyleBackColor = True
        '
        'bCut
        '
        Me.bCut.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bCut.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCut.Enabled = False
        Me.bCut.FlatAppearance.BorderSize = 0
        Me.bCut.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.bCut.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.bCut.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bCut.Location = New System.Drawing.Point(201, 7)
        Me.bCut.Name = "bCut"
        Me.bCut.Size = New System.Drawing.Size(39, 37)
        Me.bCut.TabIndex = 87
        Me.ToolTip.SetToolTip(Me.bCut, "Cut" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Ctrl+X]")
        Me.bCut.UseVisualStyleBackColor = True
        '
        'bUp
        '
        Me.bUp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bUp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bUp.FlatAppearance.BorderSize = 0
        Me.bUp.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.bUp.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.bUp.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bUp.Location = New System.Drawing.Point(94, 8)
        Me.bUp.Name = "bUp"
        Me.bUp.Size = New System.Drawing.Size(39, 37)
        Me.bUp.TabIndex = 31
        Me.ToolTip.SetToolTip(Me.bUp, "Up" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Backspace]")
        Me.bUp.UseVisualStyleBackColor = True
        '
        'bAddFavo
        '
        Me.bAddFavo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bAddFavo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bAddFavo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bAddFavo.FlatAppearance.BorderSize = 0
        Me.bAddFavo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.bAddFavo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.bAddFavo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bAddFavo.Location = New System.Drawing.Point(733, 7)
        Me.bAddFavo.Name = "bAddFavo"
        Me.bAddFavo.Size = New System.Drawing.Size(37, 37)
        Me.bAddFavo.TabIndex = 28
        Me.ToolTip.SetToolTip(Me.bAddFavo, "Add to favorites" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Ctrl+F]")
        Me.bAddFavo.UseVisualStyleBackColor = True
        '
        'BForward
        '
        Me.BForward.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BForward.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BForward.Enabled = False
        Me.BForward.FlatAppearance.BorderSize = 0
        Me.BForward.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.BForward.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.BForward.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BForward.Location = New System.Drawing.Point(48, 8)
        Me.BForward.Name = "BForward"
        Me.BForward.Size = New System.Drawing.Size(39, 37)
        Me.BForward.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.BForward, "Forward" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Alt+right]")
        Me.BForward.UseVisualStyleBackColor = True
        '
        'BRefresh
        '
        Me.BRefresh.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BRefresh.FlatAppearance.BorderSize = 0
        Me.BRefresh.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.BRefresh.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.BRefresh.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BRefresh.Location = New System.Drawing.Point(140, 8)
        Me.BRefresh.Name = "BRefresh"
        Me.BRefresh.Size = New System.Drawing.Size(39, 37)
        Me.BRefresh.TabIndex = 5
        Me.ToolTip.SetToolTip(Me.BRefresh, "Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F5]")
        Me.BRefresh.UseVisualStyleBackColor = True
        '
        'cmbAdd
        '
        Me.cmbAdd.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.cmbAdd.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.cmbAdd.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.FileSystem
        Me.cmbAdd.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbAdd.ItemHeight = 15
        Me.cmbAdd.Location = New System.Drawing.Point(57, 49)
        Me.cmbAdd.Name = "cmbAdd"
        Me.cmbAdd.Size = New System.Drawing.Size(689, 23)
        Me.cmbAdd.TabIndex = 24
        Me.cmbAdd.Tag = "Computer"
        Me.ToolTip.SetToolTip(Me.cmbAdd, "Enter file location here" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F4]")
        '
        'BCom
        '
        Me.BCom.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BCom.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BCom.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BCom.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BCom.FlatAppearance.BorderSize = 0
        Me.BCom.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.BCom.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.BCom.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BCom.Location = New System.Drawing.Point(643, 7)
        Me.BCom.Name = "BCom"
        Me.BCom.Size = New System.Drawing.Size(39, 37)
        Me.BCom.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.BCom, "Computer" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[F8]")
        Me.BCom.UseVisualStyleBackColor = True
        '
        'bGo
        '
        Me.bGo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bGo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.bGo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bGo.Location = New System.Drawing.Point(748, 47)
        Me.bGo.Name = "bGo"
        Me.bGo.Size = New System.Drawing.Size(23, 23)
        Me.bGo.TabIndex = 25
        Me.ToolTip.SetToolTip(Me.bGo, "Go")
        Me.bGo.UseVisualStyleBackColor = True
        '
        'BDoc
        '
        Me.BDoc.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BDoc.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BDoc.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BDoc.FlatAppearance.BorderSize = 0
        Me.BDoc.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.BDoc.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.BDoc.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BDoc.Location = New System.Drawing.Point(688, 7)
        Me.BDoc.Name = "BDoc"
        Me.BDoc.Size = New System.Drawing.Size(39, 37)
        Me.BDoc.TabIndex = 7
        Me.ToolTip.SetToolTip(Me.BDoc, "Documents" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Alt+D]")
        Me.BDoc.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(2, 52)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(61, 15)
        Me.Label2.TabIndex = 23
        Me.Label2.Text = "Address : "
        '
        'BBack
        '
        Me.BBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.BBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BBack.Enabled = False
        Me.BBack.FlatAppearance.BorderSize = 0
        Me.BBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.BBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.BBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BBack.Location = New System.Drawing.Point(3, 8)
        Me.BBack.Name = "BBack"
        Me.BBack.Size = New System.Drawing.Size(39, 37)
        Me.BBack.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.BBack, "Back" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "[Alt+left]")
        Me.BBack.UseVisualStyleBackColor = True
        '
        'ProText
        '
        Me.ProText.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ProText.BackColor = System.Drawing.Color.Transparent
        Me.ProText.Location = New System.Drawing.Point(491, 592)
        Me.ProText.Name = "ProText"
        Me.ProText.Size = New System.Drawing.Size(176, 14)
        Me.ProText.TabIndex = 86
        Me.ProText.Text = "Loading thumbnails..."
        Me.ProText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.ToolTip.SetToolTip(Me.ProText, "Details of progress")
        Me.ProText.Visible = False
        '
        'pPro
        '
        Me.pPro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.pPro.Location = New System.Drawing.Point(670, 594)
        Me.pPro.MarqueeAnimationSpeed = 50
        Me.pPro.Name = "pPro"
        Me.pPro.Size = New System.Drawing.Size(100, 10)
        Me.pPro.TabIndex = 85
        Me.ToolTip.SetToolTip(Me.pPro, "Progress of work")
        Me.pPro.Visible = False
        '
        'MainMenu
        '
        Me.MainMenu.BackColor = System.Drawing.Color.Transparent
        Me.MainMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.EditToolStripMenuItem, Me.ViewToolStripMenuItem1, Me.NavigateToolStripMenuItem2, Me.ToolsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MainMenu.Location = New System.Drawing.Point(0, 0)
        Me.MainMenu.Name = "MainMenu"
        Me.MainMenu.Size = New System.Drawing.Size(773, 24)
        Me.MainMenu.TabIndex = 29
        Me.MainMenu.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NewToolStripMenuItem, Me.NewFolderToolStripMenuItem, Me.AddToFavoToolStripMenuItem, Me.OptionsToolStripMenuItem1, Me.toolStripSeparator, Me.SaveToolStripMenuItem, Me.SaveAsToolStripMenuItem, Me.toolStripSeparator1, Me.toolStripSeparator2, Me.CloseToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(46, 20)
        Me.FileToolStripMenuItem.Text = "&Tasks"
        '
        'NewToolStripMenuItem
        '
        Me.NewToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.NewToolStripMenuItem.Image = CType(resources.GetObject("NewToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewToolStripMenuItem.Name = "NewToolStripMenuItem"
        Me.NewToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.NewToolStripMenuItem.Text = "&New window"
        '
        'NewFolderToolStripMenuItem
        '
        Me.NewFolderToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.NewFolderToolStripMenuItem.Image = CType(resources.GetObject("NewFolderToolStripMenuItem.Image"), System.Drawing.Image)
        Me.NewFolderToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.NewFolderToolStripMenuItem.Name = "NewFolderToolStripMenuItem"
        Me.NewFolderToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.N), System.Windows.Forms.Keys)
        Me.NewFolderToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.NewFolderToolStripMenuItem.Text = "&New folder"
        '
        'AddToFavoToolStripMenuItem
        '
        Me.AddToFavoToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.AddToFavoToolStripMenuItem.Name = "AddToFavoToolStripMenuItem"
        Me.AddToFavoToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F), System.Windows.Forms.Keys)
        Me.AddToFavoToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.AddToFavoToolStripMenuItem.Text = "Add to favorites"
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.BackColor = System.Drawing.Color.AliceBlue
        Me.OptionsToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MultiSelectToolStripMenuItem, Me.AutoLoadThumbnailsToolStripMenuItem, Me.ShowHiddenFilesToolStripMenuItem, Me.ShowFolderBackgroundToolStripMenuItem})
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(206, 22)
        Me.OptionsToolStripMenuItem1.Text = "Options"
        '
        'MultiSelectToolStripMenuItem
        '
        Me.MultiSelectToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.MultiSelectToolStripMenuItem.CheckOnClick = True
        Me.MultiSelectToolStripMenuItem.Name = "MultiSelectToolStripMenuItem"
        Me.MultiSelectToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.MultiSelectToolStripMenuItem.Text = "Multi select"
        '
        'AutoLoadThumbnailsToolStripMenuItem
        '
        Me.AutoLoadThumbnailsToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.AutoLoadThumbnailsToolStripMenuItem.CheckOnClick = True
        Me.AutoLoadThumbnailsToolStripMenuItem.Name = "AutoLoadThumbnailsToolStripMenuItem"
        Me.AutoLoadThumbnailsToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.AutoLoadThumbnailsToolStripMenuItem.Text = "Auto load thumbnails"
        '
        'ShowHiddenFilesToolStripMenuItem
        '
        Me.ShowHiddenFilesToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.ShowHiddenFilesToolStripMenuItem.CheckOnClick = True
        Me.ShowHiddenFilesToolStripMenuItem.Name = "ShowHiddenFilesToolStripMenuItem"
        Me.ShowHiddenFilesToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ShowHiddenFilesToolStripMenuItem.Text = "Show hidden files"
        '
        'ShowFolderBackgroundToolStripMenuItem
        '
        Me.ShowFolderBackgroundToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.ShowFolderBackgroundToolStripMenuItem.CheckOnClick = True
        Me.ShowFolderBackgroundToolStripMenuItem.Name = "ShowFolderBackgroundToolStripMenuItem"
        Me.ShowFolderBackgroundToolStripMenuItem.Size = New System.Drawing.Size(201, 22)
        Me.ShowFolderBackgroundToolStripMenuItem.Text = "Show folder background"
        '
        'toolStripSeparator
        '
        Me.toolStripSeparator.BackColor = System.Drawing.Color.AliceBlue
        Me.toolStripSeparator.Name = "toolStripSeparator"
        Me.toolStripSeparator.Size = New System.Drawing.Size(203, 6)
        '
        'SaveToolStripMenuItem
        '
        Me.SaveToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.SaveToolStripMenuItem.Image = CType(resources.GetObject("SaveToolStripMenuItem.Image"), System.Drawing.Image)
        Me.SaveToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.SaveToolStripMenuItem.Name = "SaveToolStripMenuItem"
        Me.SaveToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.S), System.Windows.Forms.Keys)
        Me.SaveToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.SaveToolStripMenuItem.Text = "&Save settings"
        '
        'SaveAsToolStripMenuItem
        '
        Me.SaveAsToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.SaveAsToolStripMenuItem.Name = "SaveAsToolStripMenuItem"
        Me.SaveAsToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.SaveAsToolStripMenuItem.Text = "&Default File manager"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.BackColor = System.Drawing.Color.AliceBlue
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(203, 6)
        '
        'toolStripSeparator2
        '
        Me.toolStripSeparator2.BackColor = System.Drawing.Color.AliceBlue
        Me.toolStripSeparator2.Name = "toolStripSeparator2"
        Me.toolStripSeparator2.Size = New System.Drawing.Size(203, 6)
        '
        'CloseToolStripMenuItem
        '
        Me.CloseToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.CloseToolStripMenuItem.Name = "CloseToolStripMenuItem"
        Me.CloseToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.CloseToolStripMenuItem.Size = New System.Drawing.Size(206, 22)
        Me.CloseToolStripMenuItem.Text = "&Close"
        '
        'EditToolStripMenuItem
        '
        Me.EditToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CutToolStripMenuItem, Me.CopyToolStripMenuItem, Me.PasteToolStripMenuItem, Me.PasteAfterToolStripMenuItem, Me.toolStripSeparator4, Me.RenameToolStripMenuItem1, Me.DeleteToolStripMenuItem1, Me.PropertiesToolStripMenuItem1, Me.ToolStripSeparator27, Me.SelectAllToolStripMenuItem, Me.SelectInverseToolStripMenuItem1})
        Me.EditToolStripMenuItem.Name = "EditToolStripMenuItem"
        Me.EditToolStripMenuItem.Size = New System.Drawing.Size(37, 20)
        Me.EditToolStripMenuItem.Text = "&Edit"
        '
        'CutToolStripMenuItem
        '
        Me.CutToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.CutToolStripMenuItem.Image = CType(resources.GetObject("CutToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CutToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CutToolStripMenuItem.Name = "CutToolStripMenuItem"
        Me.CutToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.X), System.Windows.Forms.Keys)
        Me.CutToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.CutToolStripMenuItem.Text = "Cu&t"
        '
        'CopyToolStripMenuItem
        '
        Me.CopyToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.CopyToolStripMenuItem.Image = CType(resources.GetObject("CopyToolStripMenuItem.Image"), System.Drawing.Image)
        Me.CopyToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CopyToolStripMenuItem.Name = "CopyToolStripMenuItem"
        Me.CopyToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.C), System.Windows.Forms.Keys)
        Me.CopyToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.CopyToolStripMenuItem.Text = "&Copy"
        '
        'PasteToolStripMenuItem
        '
        Me.PasteToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.PasteToolStripMenuItem.Image = CType(resources.GetObject("PasteToolStripMenuItem.Image"), System.Drawing.Image)
        Me.PasteToolStripMenuItem.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.PasteToolStripMenuItem.Name = "PasteToolStripMenuItem"
        Me.PasteToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.PasteToolStripMenuItem.Text = "&Paste"
        '
        'PasteAfterToolStripMenuItem
        '
        Me.PasteAfterToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.PasteAfterToolStripMenuItem.Name = "PasteAfterToolStripMenuItem"
        Me.PasteAfterToolStripMenuItem.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.V), System.Windows.Forms.Keys)
        Me.PasteAfterToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.PasteAfterToolStripMenuItem.Text = "Paste a&fter"
        '
        'toolStripSeparator4
        '
        Me.toolStripSeparator4.BackColor = System.Drawing.Color.AliceBlue
        Me.toolStripSeparator4.Name = "toolStripSeparator4"
        Me.toolStripSeparator4.Size = New System.Drawing.Size(220, 6)
        '
        'RenameToolStripMenuItem1
        '
        Me.RenameToolStripMenuItem1.BackColor = System.Drawing.Color.AliceBlue
        Me.RenameToolStripMenuItem1.Name = "RenameToolStripMenuItem1"
        Me.RenameToolStripMenuItem1.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.RenameToolStripMenuItem1.Size = New System.Drawing.Size(223, 22)
        Me.RenameToolStripMenuItem1.Text = "Rena&me"
        '
        'DeleteToolStripMenuItem1
        '
        Me.DeleteToolStripMenuItem1.BackColor = System.Drawing.Color.AliceBlue
        Me.DeleteToolStripMenuItem1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteToolStripMenuItem1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DeleteToolStripMenuItem1.Image = CType(resources.GetObject("DeleteToolStripMenuItem1.Image"), System.Drawing.Image)
        Me.DeleteToolStripMenuItem1.Name = "DeleteToolStripMenuItem1"
        Me.DeleteToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Shift Or System.Windows.Forms.Keys.Delete), System.Windows.Forms.Keys)
        Me.DeleteToolStripMenuItem1.Size = New System.Drawing.Size(223, 22)
        Me.DeleteToolStripMenuItem1.Text = "&Delete"
        '
        'PropertiesToolStripMenuItem1
        '
        Me.PropertiesToolStripMenuItem1.BackColor = System.Drawing.Color.AliceBlue
        Me.PropertiesToolStripMenuItem1.Name = "PropertiesToolStripMenuItem1"
        Me.PropertiesToolStripMenuItem1.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.R), System.Windows.Forms.Keys)
        Me.PropertiesToolStripMenuItem1.Size = New System.Drawing.Size(223, 22)
        Me.PropertiesToolStripMenuItem1.Text = "P&roperties"
        '
        'ToolStripSeparator27
        '
        Me.ToolStripSeparator27.Name = "ToolStripSeparator27"
        Me.ToolStripSeparator27.Size = New System.Drawing.Size(220, 6)
        '
        'SelectAllToolStripMenuItem
        '
        Me.SelectAllToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.SelectAllToolStripMenuItem.Name = "SelectAllToolStripMenuItem"
        Me.SelectAllToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectAllToolStripMenuItem.Size = New System.Drawing.Size(223, 22)
        Me.SelectAllToolStripMenuItem.Text = "Select &All"
        '
        'SelectInverseToolStripMenuItem1
        '
        Me.SelectInverseToolStripMenuItem1.BackColor = System.Drawing.Color.AliceBlue
        Me.SelectInverseToolStripMenuItem1.Name = "SelectInverseToolStripMenuItem1"
        Me.SelectInverseToolStripMenuItem1.ShortcutKeys = CType(((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.Shift) _
                    Or System.Windows.Forms.Keys.A), System.Windows.Forms.Keys)
        Me.SelectInverseToolStripMenuItem1.Size = New System.Drawing.Size(223, 22)
        Me.SelectInverseToolStripMenuItem1.Text = "Select &Inverse"
        '
        'ViewToolStripMenuItem1
        '
        Me.ViewToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NavigationPaneToolStripMenuItem, Me.InformationPaneToolStripMenuItem, Me.OptionPaneToolStripMenuItem, Me.ToolStripSeparator6, Me.ClipboardToolStripMenuItem, Me.TipsAndLessonsToolStripMenuItem1, Me.ShowPaneToolStripMenuItem, Me.FolderBackgroundToolStripMenuItem})
        Me.ViewToolStripMenuItem1.Name = "ViewToolStripMenuItem1"
        Me.ViewToolStripMenuItem1.Size = New System.Drawing.Size(41, 20)
        Me.ViewToolStripMenuItem1.Text = "View"
        '
        'NavigationPaneToolStripMenuItem
        '
        Me.NavigationPaneToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.NavigationPaneToolStripMenuItem.CheckOnClick = True
        Me.NavigationPaneToolStripMenuItem.Name = "NavigationPaneToolStripMenuItem"
        Me.NavigationPaneToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.NavigationPaneToolStripMenuItem.Text = "Navigation pane"
        '
        'InformationPaneToolStripMenuItem
        '
        Me.InformationPaneToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.InformationPaneToolStripMenuItem.CheckOnClick = True
        Me.InformationPaneToolStripMenuItem.Name = "InformationPaneToolStripMenuItem"
        Me.InformationPaneToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.InformationPaneToolStripMenuItem.Text = "Information pane"
        '
        'OptionPaneToolStripMenuItem
        '
        Me.OptionPaneToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.OptionPaneToolStripMenuItem.CheckOnClick = True
        Me.OptionPaneToolStripMenuItem.Name = "OptionPaneToolStripMenuItem"
        Me.OptionPaneToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.OptionPaneToolStripMenuItem.Text = "Option pane"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(172, 6)
        '
        'ClipboardToolStripMenuItem
        '
        Me.ClipboardToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.ClipboardToolStripMenuItem.Name = "ClipboardToolStripMenuItem"
        Me.ClipboardToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ClipboardToolStripMenuItem.Text = "Clipboard..."
        '
        'TipsAndLessonsToolStripMenuItem1
        '
        Me.TipsAndLessonsToolStripMenuItem1.BackColor = System.Drawing.Color.AliceBlue
        Me.TipsAndLessonsToolStripMenuItem1.Name = "TipsAndLessonsToolStripMenuItem1"
        Me.TipsAndLessonsToolStripMenuItem1.Size = New System.Drawing.Size(175, 22)
        Me.TipsAndLessonsToolStripMenuItem1.Text = "Tips and lessons..."
        '
        'ShowPaneToolStripMenuItem
        '
        Me.ShowPaneToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.ShowPaneToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ControlPanelToolStripMenuItem, Me.InformationToolStripMenuItem, Me.FoldersToolStripMenuItem, Me.RecentlyBrowsesToolStripMenuItem, Me.MyFavoritesToolStripMenuItem, Me.FilterToolStripMenuItem})
        Me.ShowPaneToolStripMenuItem.Name = "ShowPaneToolStripMenuItem"
        Me.ShowPaneToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ShowPaneToolStripMenuItem.Text = "Show pane"
        '
        'ControlPanelToolStripMenuItem
        '
        Me.ControlPanelToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.ControlPanelToolStripMenuItem.Name = "ControlPanelToolStripMenuItem"
        Me.ControlPanelToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.ControlPanelToolStripMenuItem.Text = "Control Panel"
        '
        'InformationToolStripMenuItem
        '
        Me.InformationToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.InformationToolStripMenuItem.Name = "InformationToolStripMenuItem"
        Me.InformationToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.InformationToolStripMenuItem.Text = "Information"
        '
        'FoldersToolStripMenuItem
        '
        Me.FoldersToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.FoldersToolStripMenuItem.Name = "FoldersToolStripMenuItem"
        Me.FoldersToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.FoldersToolStripMenuItem.Text = "Folders"
        '
        'RecentlyBrowsesToolStripMenuItem
        '
        Me.RecentlyBrowsesToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.RecentlyBrowsesToolStripMenuItem.Name = "RecentlyBrowsesToolStripMenuItem"
        Me.RecentlyBrowsesToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.RecentlyBrowsesToolStripMenuItem.Text = "Recently browses"
        '
        'MyFavoritesToolStripMenuItem
        '
        Me.MyFavoritesToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.MyFavoritesToolStripMenuItem.Name = "MyFavoritesToolStripMenuItem"
        Me.MyFavoritesToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.MyFavoritesToolStripMenuItem.Text = "My favorites"
        '
        'FilterToolStripMenuItem
        '
        Me.FilterToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.FilterToolStripMenuItem.Name = "FilterToolStripMenuItem"
        Me.FilterToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.FilterToolStripMenuItem.Text = "Filter"
        '
        'FolderBackgroundToolStripMenuItem
        '
        Me.FolderBackgroundToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.FolderBackgroundToolStripMenuItem.CheckOnClick = True
        Me.FolderBackgroundToolStripMenuItem.Name = "FolderBackgroundToolStripMenuItem"
        Me.FolderBackgroundToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.FolderBackgroundToolStripMenuItem.Text = "Folder background"
        '
        'NavigateToolStripMenuItem2
        '
        Me.NavigateToolStripMenuItem2.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.GoBackwardToolStripMenuItem, Me.GoForwardToolStripMenuItem, Me.GoUpToolStripMenuItem, Me.RefreshToolStripMenuItem, Me.ToolStripSeparator7, Me.ComputerToolStripMenuItem, Me.DocumentsToolStripMenuItem})
        Me.NavigateToolStripMenuItem2.Name = "NavigateToolStripMenuItem2"
        Me.NavigateToolStripMenuItem2.Size = New System.Drawing.Size(62, 20)
        Me.NavigateToolStripMenuItem2.Text = "Navigate"
        '
        'GoBackwardToolStripMenuItem
        '
        Me.GoBackwardToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.GoBackwardToolStripMenuItem.Name = "GoBackwardToolStripMenuItem"
        Me.GoBackwardToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Left), System.Windows.Forms.Keys)
        Me.GoBackwardToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.GoBackwardToolStripMenuItem.Text = "Go backward"
        '
        'GoForwardToolStripMenuItem
        '
        Me.GoForwardToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.GoForwardToolStripMenuItem.Name = "GoForwardToolStripMenuItem"
        Me.GoForwardToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.Right), System.Windows.Forms.Keys)
        Me.GoForwardToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.GoForwardToolStripMenuItem.Text = "Go forward"
        '
        'GoUpToolStripMenuItem
        '
        Me.GoUpToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.GoUpToolStripMenuItem.Name = "GoUpToolStripMenuItem"
        Me.GoUpToolStripMenuItem.ShortcutKeyDisplayString = "Backspace"
        Me.GoUpToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.GoUpToolStripMenuItem.Text = "Go up"
        '
        'RefreshToolStripMenuItem
        '
        Me.RefreshToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.RefreshToolStripMenuItem.Name = "RefreshToolStripMenuItem"
        Me.RefreshToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F5
        Me.RefreshToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.RefreshToolStripMenuItem.Text = "Refresh"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        Me.ToolStripSeparator7.Size = New System.Drawing.Size(191, 6)
        '
        'ComputerToolStripMenuItem
        '
        Me.ComputerToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.ComputerToolStripMenuItem.Name = "ComputerToolStripMenuItem"
        Me.ComputerToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F8
        Me.ComputerToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.ComputerToolStripMenuItem.Text = "Computer"
        '
        'DocumentsToolStripMenuItem
        '
        Me.DocumentsToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.DocumentsToolStripMenuItem.Name = "DocumentsToolStripMenuItem"
        Me.DocumentsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.D), System.Windows.Forms.Keys)
        Me.DocumentsToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.DocumentsToolStripMenuItem.Text = "Documents"
        '
        'ToolsToolStripMenuItem
        '
        Me.ToolsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FolderAppearanceToolStripMenuItem, Me.MyProgramsToolStripMenuItem, Me.ManageClipboardToolStripMenuItem, Me.ManageFavouritesToolStripMenuItem, Me.ManageRecentsToolStripMenuItem, Me.ToolStripSeparator8, Me.AutoSaveSettingsToolStripMenuItem, Me.OptionsToolStripMenuItem})
        Me.ToolsToolStripMenuItem.Name = "ToolsToolStripMenuItem"
        Me.ToolsToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.ToolsToolStripMenuItem.Text = "&Tools"
        '
        'FolderAppearanceToolStripMenuItem
        '
        Me.FolderAppearanceToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.FolderAppearanceToolStripMenuItem.Name = "FolderAppearanceToolStripMenuItem"
        Me.FolderAppearanceToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.FolderAppearanceToolStripMenuItem.Text = "Folder appearance..."
        '
        'MyProgramsToolStripMenuItem
        '
        Me.MyProgramsToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.MyProgramsToolStripMenuItem.Name = "MyProgramsToolStripMenuItem"
        Me.MyProgramsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.MyProgramsToolStripMenuItem.Text = "My programs..."
        '
        'ManageClipboardToolStripMenuItem
        '
        Me.ManageClipboardToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.ManageClipboardToolStripMenuItem.Name = "ManageClipboardToolStripMenuItem"
        Me.ManageClipboardToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ManageClipboardToolStripMenuItem.Text = "Manage Clipboard..."
        '
        'ManageFavouritesToolStripMenuItem
        '
        Me.ManageFavouritesToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.ManageFavouritesToolStripMenuItem.Name = "ManageFavouritesToolStripMenuItem"
        Me.ManageFavouritesToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ManageFavouritesToolStripMenuItem.Text = "Manage favorites..."
        '
        'ManageRecentsToolStripMenuItem
        '
        Me.ManageRecentsToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.ManageRecentsToolStripMenuItem.Name = "ManageRecentsToolStripMenuItem"
        Me.ManageRecentsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.ManageRecentsToolStripMenuItem.Text = "Manage Recents..."
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        Me.ToolStripSeparator8.Size = New System.Drawing.Size(184, 6)
        '
        'AutoSaveSettingsToolStripMenuItem
        '
        Me.AutoSaveSettingsToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.AutoSaveSettingsToolStripMenuItem.CheckOnClick = True
        Me.AutoSaveSettingsToolStripMenuItem.Name = "AutoSaveSettingsToolStripMenuItem"
        Me.AutoSaveSettingsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.AutoSaveSettingsToolStripMenuItem.Text = "Auto save settings"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Control Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(187, 22)
        Me.OptionsToolStripMenuItem.Text = "&Settings..."
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ContentsToolStripMenuItem, Me.SearchToolStripMenuItem, Me.ToolStripSeparator29, Me.TipsAndLessonsToolStripMenuItem, Me.WhatsNewToolStripMenuItem, Me.toolStripSeparator5, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(40, 20)
        Me.HelpToolStripMenuItem.Text = "&Help"
        '
        'ContentsToolStripMenuItem
        '
        Me.ContentsToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.ContentsToolStripMenuItem.Name = "ContentsToolStripMenuItem"
        Me.ContentsToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F1
        Me.ContentsToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.ContentsToolStripMenuItem.Text = "&Contents"
        '
        'SearchToolStripMenuItem
        '
        Me.SearchToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.SearchToolStripMenuItem.Name = "SearchToolStripMenuItem"
        Me.SearchToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.SearchToolStripMenuItem.Text = "&Search"
        '
        'ToolStripSeparator29
        '
        Me.ToolStripSeparator29.Name = "ToolStripSeparator29"
        Me.ToolStripSeparator29.Size = New System.Drawing.Size(172, 6)
        '
        'TipsAndLessonsToolStripMenuItem
        '
        Me.TipsAndLessonsToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.TipsAndLessonsToolStripMenuItem.Name = "TipsAndLessonsToolStripMenuItem"
        Me.TipsAndLessonsToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.TipsAndLessonsToolStripMenuItem.Text = "Tips and lessons..."
        '
        'WhatsNewToolStripMenuItem
        '
        Me.WhatsNewToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.WhatsNewToolStripMenuItem.Name = "WhatsNewToolStripMenuItem"
        Me.WhatsNewToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.WhatsNewToolStripMenuItem.Text = "What's new..."
        '
        'toolStripSeparator5
        '
        Me.toolStripSeparator5.BackColor = System.Drawing.Color.AliceBlue
        Me.toolStripSeparator5.Name = "toolStripSeparator5"
        Me.toolStripSeparator5.Size = New System.Drawing.Size(172, 6)
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.BackColor = System.Drawing.Color.AliceBlue
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(175, 22)
        Me.AboutToolStripMenuItem.Text = "&About..."
        '
        'SplitMain
        '
        Me.SplitMain.BackColor = System.Drawing.Color.Transparent
        Me.SplitMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitMain.FixedPanel = System.Windows.Forms.FixedPanel.Panel1
        Me.SplitMain.Location = New System.Drawing.Point(0, 102)
        Me.SplitMain.Name = "SplitMain"
        '
        'SplitMain.Panel1
        '
        Me.SplitMain.Panel1.Controls.Add(Me.tabInfo)
        '
        'SplitMain.Panel2
        '
        Me.SplitMain.Panel2.Controls.Add(Me.PanelFolder)
        Me.SplitMain.Panel2.Controls.Add(Me.SplitDrives)
        Me.SplitMain.Size = New System.Drawing.Size(773, 404)
        Me.SplitMain.SplitterDistance = 181
        Me.SplitMain.TabIndex = 30
        '
        'tabInfo
        '
        Me.tabInfo.Controls.Add(Me.TabPageInfo)
        Me.tabInfo.Controls.Add(Me.tabPageFolders)
        Me.tabInfo.Controls.Add(Me.TabPageControlP)
        Me.tabInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.tabInfo.HotTrack = True
        Me.tabInfo.ImageList = Me.MainImages
        Me.tabInfo.Location = New System.Drawing.Point(0, 0)
        Me.tabInfo.Multiline = True
        Me.tabInfo.Name = "tabInfo"
        Me.tabInfo.Padding = New System.Drawing.Point(6, 6)
        Me.tabInfo.SelectedIndex = 0
        Me.tabInfo.Size = New System.Drawing.Size(181, 404)
        Me.tabInfo.TabIndex = 0
        '
        'TabPageInfo
        '
        Me.TabPageInfo.BackColor = System.Drawing.Color.White
        Me.TabPageInfo.BackgroundImage = My.Resources.Resources.Back_copy
        Me.TabPageInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.TabPageInfo.Controls.Add(Me.PanelInfo)
        Me.TabPageInfo.ImageKey = "Info.ico"
        Me.TabPageInfo.Location = New System.Drawing.Point(4, 54)
        Me.TabPageInfo.Name = "TabPageInfo"
        Me.TabPageInfo.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageInfo.Size = New System.Drawing.Size(173, 346)
        Me.TabPageInfo.TabIndex = 0
        Me.TabPageInfo.Text = "Infomation"
        '
        'PanelInfo
        '
        Me.PanelInfo.AutoScroll = True
        Me.PanelInfo.AutoSize = True
        Me.PanelInfo.BackColor = System.Drawing.Color.AliceBlue
        Me.PanelInfo.BackgroundImage = My.Resources.Resources.Back_copy
        Me.PanelInfo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelInfo.Controls.Add(Me.PicIcon)
        Me.PanelInfo.Controls.Add(Me.PictureBox2)
        Me.PanelInfo.Controls.Add(Me.lblName)
        Me.PanelInfo.Controls.Add(Me.PictureBox3)
        Me.PanelInfo.Controls.Add(Me.lblType)
        Me.PanelInfo.Controls.Add(Me.PictureBox1)
        Me.PanelInfo.Controls.Add(Me.grFolders)
        Me.PanelInfo.Controls.Add(Me.grDrives)
        Me.PanelInfo.Controls.Add(Me.bTest)
        Me.PanelInfo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.PanelInfo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelInfo.Location = New System.Drawing.Point(3, 3)
        Me.PanelInfo.Name = "PanelInfo"
        Me.PanelInfo.Size = New System.Drawing.Size(167, 340)
        Me.PanelInfo.TabIndex = 0
        Me.PanelInfo.Visible = False
        '
        'PicIcon
        '
        Me.PicIcon.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PicIcon.BackColor = System.Drawing.Color.Transparent
        Me.PicIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.PicIcon.Location = New System.Drawing.Point(3, 3)
        Me.PicIcon.Name = "PicIcon"
        Me.PicIcon.Size = New System.Drawing.Size(143, 50)
        Me.PicIcon.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.PicIcon.TabIndex = 1
        Me.PicIcon.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(3, 59)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(143, 15)
        Me.PictureBox2.TabIndex = 83
        Me.PictureBox2.TabStop = False
        '
        'lblName
        '
        Me.lblName.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblName.AutoSize = True
        Me.lblName.BackColor = System.Drawing.Color.Transparent
        Me.lblName.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblName.Location = New System.Drawing.Point(3, 77)
        Me.lblName.Name = "lblName"
        Me.lblName.Size = New System.Drawing.Size(133, 18)
        Me.lblName.TabIndex = 0
        Me.lblName.Text = "Sinhala sindu kiyana"
        Me.lblName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox3
        '
        Me.PictureBox3.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox3.Location = New System.Drawing.Point(3, 98)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(143, 15)
        Me.PictureBox3.TabIndex = 1
        Me.PictureBox3.TabStop = False
        '
        'lblType
        '
        Me.lblType.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblType.AutoSize = True
        Me.lblType.BackColor = System.Drawing.Color.Transparent
        Me.lblType.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblType.Location = New System.Drawing.Point(3, 116)
        Me.lblType.Name = "lblType"
        Me.lblType.Size = New System.Drawing.Size(78, 15)
        Me.lblType.TabIndex = 2
        Me.lblType.Text = "File or folder"
        Me.lblType.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PictureBox1
        '
        Me.PictureBox1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(3, 134)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(143, 15)
        Me.PictureBox1.TabIndex = 1
        Me.PictureBox1.TabStop = False
        '
        'grFolders
        '
        Me.grFolders.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grFolders.BackColor = System.Drawing.Color.Transparent
        Me.grFolders.Controls.Add(Me.lblModifies)
        Me.grFolders.Controls.Add(Me.lblAcesses)
        Me.grFolders.Controls.Add(Me.lblFoldSize)
        Me.grFolders.Controls.Add(Me.Label7)
        Me.grFolders.Controls.Add(Me.lblCreated)
        Me.grFolders.Location = New System.Drawing.Point(3, 155)
        Me.grFolders.Name = "grFolders"
        Me.grFolders.Size = New System.Drawing.Size(143, 191)
        Me.grFolders.TabIndex = 4
        Me.grFolders.TabStop = False
        Me.grFolders.Text = "Attributes"
        '
        'lblModifies
        '
        Me.lblModifies.AutoSize = True
        Me.lblModifies.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblModifies.Location = New System.Drawing.Point(2, 137)
        Me.lblModifies.Name = "lblModifies"
        Me.lblModifies.Size = New System.Drawing.Size(57, 15)
        Me.lblModifies.TabIndex = 3
        Me.lblModifies.Text = "Modified"
        '
        'lblAcesses
        '
        Me.lblAcesses.AutoSize = True
        Me.lblAcesses.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblAcesses.Location = New System.Drawing.Point(2, 97)
        Me.lblAcesses.Name = "lblAcesses"
        Me.lblAcesses.Size = New System.Drawing.Size(57, 15)
        Me.lblAcesses.TabIndex = 2
        Me.lblAcesses.Text = "Accessed"
        '
        'lblFoldSize
        '
        Me.lblFoldSize.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblFoldSize.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblFoldSize.Location = New System.Drawing.Point(36, 19)
        Me.lblFoldSize.Name = "lblFoldSize"
        Me.lblFoldSize.Size = New System.Drawing.Size(103, 18)
        Me.lblFoldSize.TabIndex = 0
        Me.lblFoldSize.Text = "Access denied"
        Me.lblFoldSize.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(2, 21)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 15)
        Me.Label7.TabIndex = 2
        Me.Label7.Text = "size:"
        '
        'lblCreated
        '
        Me.lblCreated.AutoSize = True
        Me.lblCreated.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCreated.Location = New System.Drawing.Point(1, 57)
        Me.lblCreated.Name = "lblCreated"
        Me.lblCreated.Size = New System.Drawing.Size(49, 15)
        Me.lblCreated.TabIndex = 2
        Me.lblCreated.Text = "Created"
        '
        'grDrives
        '
        Me.grDrives.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.grDrives.BackColor = System.Drawing.Color.Transparent
        Me.grDrives.Controls.Add(Me.lblDriveFree)
        Me.grDrives.Controls.Add(Me.Label3)
        Me.grDrives.Controls.Add(Me.lblDriveTotal)
        Me.grDrives.Controls.Add(Me.lblDriveFormat)
        Me.grDrives.Controls.Add(Me.lblTot)
        Me.grDrives.Location = New System.Drawing.Point(3, 352)
        Me.grDrives.Name = "grDrives"
        Me.grDrives.Size = New System.Drawing.Size(140, 78)
        Me.grDrives.TabIndex = 3
        Me.grDrives.TabStop = False
        Me.grDrives.Text = "Drive info"
        '
        'lblDriveFree
        '
        Me.lblDriveFree.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDriveFree.AutoSize = True
        Me.lblDriveFree.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDriveFree.Location = New System.Drawing.Point(78, 52)
        Me.lblDriveFree.Name = "lblDriveFree"
        Me.lblDriveFree.Size = New System.Drawing.Size(58, 18)
        Me.lblDriveFree.TabIndex = 3
        Me.lblDriveFree.Text = "43.43GB"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(2, 55)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 15)
        Me.Label3.TabIndex = 2
        Me.Label3.Text = "Free size"
        '
        'lblDriveTotal
        '
        Me.lblDriveTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lblDriveTotal.AutoSize = True
        Me.lblDriveTotal.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDriveTotal.Location = New System.Drawing.Point(78, 34)
        Me.lblDriveTotal.Name = "lblDriveTotal"
        Me.lblDriveTotal.Size = New System.Drawing.Size(58, 18)
        Me.lblDriveTotal.TabIndex = 0
        Me.lblDriveTotal.Text = "43.43GB"
        '
        'lblDriveFormat
        '
        Me.lblDriveFormat.AutoSize = True
        Me.lblDriveFormat.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblDriveFormat.Location = New System.Drawing.Point(2, 16)
        Me.lblDriveFormat.Name = "lblDriveFormat"
        Me.lblDriveFormat.Size = New System.Drawing.Size(46, 15)
        Me.lblDriveFormat.TabIndex = 2
        Me.lblDriveFormat.Text = "Format"
        '
        'lblTot
        '
        Me.lblTot.AutoSize = True
        Me.lblTot.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTot.Location = New System.Drawing.Point(1, 37)
        Me.lblTot.Name = "lblTot"
        Me.lblTot.Size = New System.Drawing.Size(59, 15)
        Me.lblTot.TabIndex = 2
        Me.lblTot.Text = "Total size"
        '
        'bTest
        '
        Me.bTest.Location = New System.Drawing.Point(3, 436)
        Me.bTest.Name = "bTest"
        Me.bTest.Size = New System.Drawing.Size(75, 45)
        Me.bTest.TabIndex = 82
        Me.bTest.Text = "Button2"
        Me.bTest.UseVisualStyleBackColor = True
        Me.bTest.Visible = False
        '
        'tabPageFolders
        '
        Me.tabPageFolders.ImageKey = "Folder.ico"
        Me.tabPageFolders.Location = New System.Drawing.Point(4, 54)
        Me.tabPageFolders.Name = "tabPageFolders"
        Me.tabPageFolders.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageFolders.Size = New System.Drawing.Size(173, 346)
        Me.tabPageFolders.TabIndex = 1
        Me.tabPageFolders.Text = "Folders"
        Me.tabPageFolders.UseVisualStyleBackColor = True
        '
        'TabPageControlP
        '
        Me.TabPageControlP.Controls.Add(Me.PanelControlItems)
        Me.TabPageControlP.ImageIndex = 6
        Me.TabPageControlP.Location = New System.Drawing.Point(4, 54)
        Me.TabPageControlP.Name = "TabPageControlP"
        Me.TabPageControlP.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageControlP.Size = New System.Drawing.Size(173, 346)
        Me.TabPageControlP.TabIndex = 2
        Me.TabPageControlP.Text = "Control panel links"
        Me.TabPageControlP.UseVisualStyleBackColor = True
        '
        'PanelControlItems
        '
        Me.PanelControlItems.AutoScroll = True
        Me.PanelControlItems.Controls.Add(Me.bProgramFeatures)
        Me.PanelControlItems.Controls.Add(Me.Button20)
        Me.PanelControlItems.Controls.Add(Me.Button11)
        Me.PanelControlItems.Controls.Add(Me.Button18)
        Me.PanelControlItems.Controls.Add(Me.Button14)
        Me.PanelControlItems.Controls.Add(Me.Button21)
        Me.PanelControlItems.Controls.Add(Me.Button12)
        Me.PanelControlItems.Controls.Add(Me.Button2)
        Me.PanelControlItems.Controls.Add(Me.Button9)
        Me.PanelControlItems.Controls.Add(Me.Button13)
        Me.PanelControlItems.Controls.Add(Me.Button15)
        Me.PanelControlItems.Controls.Add(Me.Button19)
        Me.PanelControlItems.Controls.Add(Me.Button22)
        Me.PanelControlItems.Controls.Add(Me.Button16)
        Me.PanelControlItems.Controls.Add(Me.Button3)
        Me.PanelControlItems.Controls.Add(Me.bControlPanel)
        Me.PanelControlItems.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelControlItems.Location = New System.Drawing.Point(3, 3)
        Me.PanelControlItems.Name = "PanelControlItems"
        Me.PanelControlItems.Size = New System.Drawing.Size(167, 340)
        Me.PanelControlItems.TabIndex = 0
        '
        'bProgramFeatures
        '
        Me.bProgramFeatures.BackColor = System.Drawing.Color.White
        Me.bProgramFeatures.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bProgramFeatures.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.bProgramFeatures.FlatAppearance.BorderSize = 2
        Me.bProgramFeatures.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.bProgramFeatures.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.bProgramFeatures.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.bProgramFeatures.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bProgramFeatures.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bProgramFeatures.ImageIndex = 9
        Me.bProgramFeatures.Location = New System.Drawing.Point(3, 3)
        Me.bProgramFeatures.Name = "bProgramFeatures"
        Me.bProgramFeatures.Size = New System.Drawing.Size(139, 25)
        Me.bProgramFeatures.TabIndex = 103
        Me.bProgramFeatures.Text = "Program features"
        Me.ToolTip.SetToolTip(Me.bProgramFeatures, "Install or remove programs and Window components")
        Me.bProgramFeatures.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button20.FlatAppearance.BorderSize = 2
        Me.Button20.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button20.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button20.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.ImageIndex = 9
        Me.Button20.Location = New System.Drawing.Point(3, 34)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(139, 25)
        Me.Button20.TabIndex = 106
        Me.Button20.Text = "User accounts"
        Me.ToolTip.SetToolTip(Me.Button20, "Change user acount settings and passwords for " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "people who share this computer")
        Me.Button20.UseVisualStyleBackColor = False
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button11.FlatAppearance.BorderSize = 2
        Me.Button11.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button11.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button11.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.ImageIndex = 3
        Me.Button11.Location = New System.Drawing.Point(3, 65)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(139, 25)
        Me.Button11.TabIndex = 111
        Me.Button11.Text = "Display Properties"
        Me.ToolTip.SetToolTip(Me.Button11, "Changes the appearance of your desktop, such as " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "background, screen saver colours, font sizes and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "screen reso" & _
                "lution.")
        Me.Button11.UseVisualStyleBackColor = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button18.FlatAppearance.BorderSize = 2
        Me.Button18.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button18.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button18.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.ImageIndex = 9
        Me.Button18.Location = New System.Drawing.Point(3, 96)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(139, 25)
        Me.Button18.TabIndex = 104
        Me.Button18.Text = "Internet options"
        Me.ToolTip.SetToolTip(Me.Button18, "Configure your Internet display and Connection Settings")
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button14.FlatAppearance.BorderSize = 2
        Me.Button14.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button14.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button14.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.ImageIndex = 4
        Me.Button14.Location = New System.Drawing.Point(3, 127)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(139, 25)
        Me.Button14.TabIndex = 110
        Me.Button14.Text = "Change time"
        Me.ToolTip.SetToolTip(Me.Button14, "Set the date, time and time zone for your computer")
        Me.Button14.UseVisualStyleBackColor = False
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button21.FlatAppearance.BorderSize = 2
        Me.Button21.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button21.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button21.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.ImageIndex = 9
        Me.Button21.Location = New System.Drawing.Point(3, 158)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(139, 25)
        Me.Button21.TabIndex = 107
        Me.Button21.Text = "Power Options"
        Me.ToolTip.SetToolTip(Me.Button21, "Configure energy saving settings for your computer")
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button12.FlatAppearance.BorderSize = 2
        Me.Button12.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button12.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button12.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.ImageIndex = 9
        Me.Button12.Location = New System.Drawing.Point(3, 189)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(139, 25)
        Me.Button12.TabIndex = 112
        Me.Button12.Text = "Accessibility options"
        Me.ToolTip.SetToolTip(Me.Button12, "Adjust your computer settings for vision, hearing and " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "mobility.")
        Me.Button12.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button2.FlatAppearance.BorderSize = 2
        Me.Button2.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.ImageIndex = 8
        Me.Button2.Location = New System.Drawing.Point(3, 220)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(139, 25)
        Me.Button2.TabIndex = 114
        Me.Button2.Text = "DrectX diagnostic"
        Me.ToolTip.SetToolTip(Me.Button2, "Open Derect x Diagnostic tool for check your plug ins " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and other hardware component connections")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button9.FlatAppearance.BorderSize = 2
        Me.Button9.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.ImageIndex = 0
        Me.Button9.Location = New System.Drawing.Point(3, 251)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(139, 25)
        Me.Button9.TabIndex = 115
        Me.Button9.Text = " Performance"
        Me.ToolTip.SetToolTip(Me.Button9, "Check your computer's performance. such as RAM" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "usage and CPU load.")
        Me.Button9.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button13.FlatAppearance.BorderSize = 2
        Me.Button13.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button13.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button13.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.ImageIndex = 5
        Me.Button13.Location = New System.Drawing.Point(3, 282)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(139, 25)
        Me.Button13.TabIndex = 109
        Me.Button13.Text = "Mouse properties"
        Me.ToolTip.SetToolTip(Me.Button13, "Customize your mouse settings, such as the button" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "configurations, double click-speed, mouse pointers " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and motion spe" & _
                "ed.")
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button15.FlatAppearance.BorderSize = 2
        Me.Button15.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button15.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button15.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.ImageIndex = 6
        Me.Button15.Location = New System.Drawing.Point(3, 313)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(139, 26)
        Me.Button15.TabIndex = 116
        Me.Button15.Text = "Keyboard properties"
        Me.ToolTip.SetToolTip(Me.Button15, "Customize your keyboard settings, such as the line" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "blink rate and charactor repeat rate.")
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button19.FlatAppearance.BorderSize = 2
        Me.Button19.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button19.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button19.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.ImageIndex = 9
        Me.Button19.Location = New System.Drawing.Point(3, 345)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(139, 25)
        Me.Button19.TabIndex = 105
        Me.Button19.Text = "Multimedia options"
        Me.ToolTip.SetToolTip(Me.Button19, "Change the sound scheme for your computer, or" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "configure the settings for your speaker and re" & _
                "cording" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "devices.")
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button22.FlatAppearance.BorderSize = 2
        Me.Button22.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button22.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button22.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.ImageIndex = 9
        Me.Button22.Location = New System.Drawing.Point(3, 376)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(139, 25)
        Me.Button22.TabIndex = 108
        Me.Button22.Text = "Phone and Modem"
        Me.ToolTip.SetToolTip(Me.Button22, "Configure your telephone dialog rules and modem" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "settings.")
        Me.Button22.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button16.FlatAppearance.BorderSize = 2
        Me.Button16.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button16.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button16.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.ImageIndex = 11
        Me.Button16.Location = New System.Drawing.Point(3, 407)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(139, 25)
        Me.Button16.TabIndex = 117
        Me.Button16.Text = "Joystick properties"
        Me.ToolTip.SetToolTip(Me.Button16, "Add, remove and configure game contrller hardware such as joystick" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and gamepads.")
        Me.Button16.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.Button3.FlatAppearance.BorderSize = 2
        Me.Button3.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.ImageIndex = 0
        Me.Button3.Location = New System.Drawing.Point(3, 438)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(139, 25)
        Me.Button3.TabIndex = 113
        Me.Button3.Text = "About OS"
        Me.ToolTip.SetToolTip(Me.Button3, "Description about the Operating system")
        Me.Button3.UseVisualStyleBackColor = False
        '
        'bControlPanel
        '
        Me.bControlPanel.BackColor = System.Drawing.Color.White
        Me.bControlPanel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bControlPanel.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.bControlPanel.FlatAppearance.BorderSize = 2
        Me.bControlPanel.FlatAppearance.CheckedBackColor = System.Drawing.Color.Gray
        Me.bControlPanel.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Silver
        Me.bControlPanel.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.bControlPanel.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bControlPanel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bControlPanel.ImageIndex = 0
        Me.bControlPanel.Location = New System.Drawing.Point(3, 469)
        Me.bControlPanel.Name = "bControlPanel"
        Me.bControlPanel.Size = New System.Drawing.Size(139, 25)
        Me.bControlPanel.TabIndex = 118
        Me.bControlPanel.Text = "More..."
        Me.ToolTip.SetToolTip(Me.bControlPanel, "Provides more options to customize your computer")
        Me.bControlPanel.UseVisualStyleBackColor = False
        '
        'MainImages
        '
        Me.MainImages.ImageStream = CType(resources.GetObject("MainImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MainImages.TransparentColor = System.Drawing.Color.Transparent
        Me.MainImages.Images.SetKeyName(0, "Favorites.ico")
        Me.MainImages.Images.SetKeyName(1, "Recently.ico")
        Me.MainImages.Images.SetKeyName(2, "Options.ico")
        Me.MainImages.Images.SetKeyName(3, "Search.ico")
        Me.MainImages.Images.SetKeyName(4, "Folder.ico")
        Me.MainImages.Images.SetKeyName(5, "Info.ico")
        Me.MainImages.Images.SetKeyName(6, "Control.ico")
        '
        'PanelFolder
        '
        Me.PanelFolder.AllowDrop = True
        Me.PanelFolder.AutoScroll = True
        Me.PanelFolder.BackColor = System.Drawing.Color.White
        Me.PanelFolder.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelFolder.ContextMenuStrip = Me.EmptyRightClickMenu
        Me.PanelFolder.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelFolder.Location = New System.Drawing.Point(0, 0)
        Me.PanelFolder.Name = "PanelFolder"
        Me.PanelFolder.Size = New System.Drawing.Size(588, 404)
        Me.PanelFolder.TabIndex = 1
        '
        'EmptyRightClickMenu
        '
        Me.EmptyRightClickMenu.BackColor = System.Drawing.Color.AliceBlue
        Me.EmptyRightClickMenu.BackgroundImage = CType(resources.GetObject("EmptyRightClickMenu.BackgroundImage"), System.Drawing.Image)
        Me.EmptyRightClickMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CreateAFolderToolStripMenuItem, Me.AddToFavoritesToolStripMenuItem, Me.NewWindowToolStripMenuItem, Me.ToolStripSeparator26, Me.GoBackToolStripMenuItem, Me.GoForwardToolStripMenuItem1, Me.GoUpToolStripMenuItem1, Me.RefreshToolStripMenuItem1, Me.ToolStripSeparator19, Me.ComputerToolStripMenuItem1, Me.DocumentsToolStripMenuItem1, Me.ToolStripSeparator15, Me.SelectAllToolStripMenuItem1, Me.SelectInverseToolStripMenuItem, Me.ToolStripSeparator25, Me.EmptyPasteToolStripMenuItem18, Me.EmptyPasteAfterToolStripMenuItem19, Me.ToolStripSeparator20, Me.ToolStripMenuItem28})
        Me.EmptyRightClickMenu.Name = "ContextMenuStrip1"
        Me.EmptyRightClickMenu.ShowImageMargin = False
        Me.EmptyRightClickMenu.ShowItemToolTips = False
        Me.EmptyRightClickMenu.Size = New System.Drawing.Size(139, 342)
        '
        'CreateAFolderToolStripMenuItem
        '
        Me.CreateAFolderToolStripMenuItem.Name = "CreateAFolderToolStripMenuItem"
        Me.CreateAFolderToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.CreateAFolderToolStripMenuItem.Text = "Create a folder"
        '
        'AddToFavoritesToolStripMenuItem
        '
        Me.AddToFavoritesToolStripMenuItem.Name = "AddToFavoritesToolStripMenuItem"
        Me.AddToFavoritesToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.AddToFavoritesToolStripMenuItem.Text = "Add to favorites"
        '
        'NewWindowToolStripMenuItem
        '
        Me.NewWindowToolStripMenuItem.Name = "NewWindowToolStripMenuItem"
        Me.NewWindowToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.NewWindowToolStripMenuItem.Text = "New window"
        '
        'ToolStripSeparator26
        '
        Me.ToolStripSeparator26.Name = "ToolStripSeparator26"
        Me.ToolStripSeparator26.Size = New System.Drawing.Size(135, 6)
        '
        'GoBackToolStripMenuItem
        '
        Me.GoBackToolStripMenuItem.Name = "GoBackToolStripMenuItem"
        Me.GoBackToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.GoBackToolStripMenuItem.Text = "Go back"
        '
        'GoForwardToolStripMenuItem1
        '
        Me.GoForwardToolStripMenuItem1.Name = "GoForwardToolStripMenuItem1"
        Me.GoForwardToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.GoForwardToolStripMenuItem1.Text = "Go forward"
        '
        'GoUpToolStripMenuItem1
        '
        Me.GoUpToolStripMenuItem1.Name = "GoUpToolStripMenuItem1"
        Me.GoUpToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.GoUpToolStripMenuItem1.Text = "Go up"
        '
        'RefreshToolStripMenuItem1
        '
        Me.RefreshToolStripMenuItem1.Name = "RefreshToolStripMenuItem1"
        Me.RefreshToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.RefreshToolStripMenuItem1.Text = "Refresh"
        '
        'ToolStripSeparator19
        '
        Me.ToolStripSeparator19.Name = "ToolStripSeparator19"
        Me.ToolStripSeparator19.Size = New System.Drawing.Size(135, 6)
        '
        'ComputerToolStripMenuItem1
        '
        Me.ComputerToolStripMenuItem1.Name = "ComputerToolStripMenuItem1"
        Me.ComputerToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.ComputerToolStripMenuItem1.Text = "Computer"
        '
        'DocumentsToolStripMenuItem1
        '
        Me.DocumentsToolStripMenuItem1.Name = "DocumentsToolStripMenuItem1"
        Me.DocumentsToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.DocumentsToolStripMenuItem1.Text = "Documents"
        '
        'ToolStripSeparator15
        '
        Me.ToolStripSeparator15.Name = "ToolStripSeparator15"
        Me.ToolStripSeparator15.Size = New System.Drawing.Size(135, 6)
        '
        'SelectAllToolStripMenuItem1
        '
        Me.SelectAllToolStripMenuItem1.Name = "SelectAllToolStripMenuItem1"
        Me.SelectAllToolStripMenuItem1.Size = New System.Drawing.Size(138, 22)
        Me.SelectAllToolStripMenuItem1.Text = "Select all"
        '
        'SelectInverseToolStripMenuItem
        '
        Me.SelectInverseToolStripMenuItem.Name = "SelectInverseToolStripMenuItem"
        Me.SelectInverseToolStripMenuItem.Size = New System.Drawing.Size(138, 22)
        Me.SelectInverseToolStripMenuItem.Text = "Select inverse"
        '
        'ToolStripSeparator25
        '
        Me.ToolStripSeparator25.Name = "ToolStripSeparator25"
        Me.ToolStripSeparator25.Size = New System.Drawing.Size(135, 6)
        '
        'EmptyPasteToolStripMenuItem18
        '
        Me.EmptyPasteToolStripMenuItem18.BackColor = System.Drawing.Color.Transparent
        Me.EmptyPasteToolStripMenuItem18.Name = "EmptyPasteToolStripMenuItem18"
        Me.EmptyPasteToolStripMenuItem18.Size = New System.Drawing.Size(138, 22)
        Me.EmptyPasteToolStripMenuItem18.Text = "Paste"
        '
        'EmptyPasteAfterToolStripMenuItem19
        '
        Me.EmptyPasteAfterToolStripMenuItem19.BackColor = System.Drawing.Color.Transparent
        Me.EmptyPasteAfterToolStripMenuItem19.Name = "EmptyPasteAfterToolStripMenuItem19"
        Me.EmptyPasteAfterToolStripMenuItem19.Size = New System.Drawing.Size(138, 22)
        Me.EmptyPasteAfterToolStripMenuItem19.Text = "Paste after"
        '
        'ToolStripSeparator20
        '
        Me.ToolStripSeparator20.Name = "ToolStripSeparator20"
        Me.ToolStripSeparator20.Size = New System.Drawing.Size(135, 6)
        '
        'ToolStripMenuItem28
        '
        Me.ToolStripMenuItem28.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem28.Name = "ToolStripMenuItem28"
        Me.ToolStripMenuItem28.Size = New System.Drawing.Size(138, 22)
        Me.ToolStripMenuItem28.Text = "Properties..."
        '
        'SplitDrives
        '
        Me.SplitDrives.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitDrives.Location = New System.Drawing.Point(0, 0)
        Me.SplitDrives.Name = "SplitDrives"
        Me.SplitDrives.Orientation = System.Windows.Forms.Orientation.Horizontal
        '
        'SplitDrives.Panel1
        '
        Me.SplitDrives.Panel1.Controls.Add(Me.grHard)
        '
        'SplitDrives.Panel2
        '
        Me.SplitDrives.Panel2.Controls.Add(Me.grRem)
        Me.SplitDrives.Size = New System.Drawing.Size(588, 404)
        Me.SplitDrives.SplitterDistance = 224
        Me.SplitDrives.TabIndex = 83
        '
        'grHard
        '
        Me.grHard.Controls.Add(Me.PanelHard)
        Me.grHard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grHard.Location = New System.Drawing.Point(0, 0)
        Me.grHard.Name = "grHard"
        Me.grHard.Size = New System.Drawing.Size(588, 224)
        Me.grHard.TabIndex = 0
        Me.grHard.TabStop = False
        Me.grHard.Text = "Fixed Drives"
        '
        'PanelHard
        '
        Me.PanelHard.AutoScroll = True
        Me.PanelHard.BackColor = System.Drawing.Color.White
        Me.PanelHard.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelHard.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelHard.Location = New System.Drawing.Point(3, 16)
        Me.PanelHard.Name = "PanelHard"
        Me.PanelHard.Size = New System.Drawing.Size(582, 205)
        Me.PanelHard.TabIndex = 1
        '
        'grRem
        '
        Me.grRem.Controls.Add(Me.PanelRem)
        Me.grRem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grRem.Location = New System.Drawing.Point(0, 0)
        Me.grRem.Name = "grRem"
        Me.grRem.Size = New System.Drawing.Size(588, 176)
        Me.grRem.TabIndex = 1
        Me.grRem.TabStop = False
        Me.grRem.Text = "Removable Drives"
        '
        'PanelRem
        '
        Me.PanelRem.AutoScroll = True
        Me.PanelRem.BackColor = System.Drawing.Color.White
        Me.PanelRem.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PanelRem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelRem.Location = New System.Drawing.Point(3, 16)
        Me.PanelRem.Name = "PanelRem"
        Me.PanelRem.Size = New System.Drawing.Size(582, 157)
        Me.PanelRem.TabIndex = 1
        '
        'picTest
        '
        Me.picTest.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.picTest.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picTest.Location = New System.Drawing.Point(758, 5)
        Me.picTest.Name = "picTest"
        Me.picTest.Size = New System.Drawing.Size(7, 8)
        Me.picTest.TabIndex = 1
        Me.picTest.TabStop = False
        '
        'PanelHidden
        '
        Me.PanelHidden.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelHidden.Controls.Add(Me.bBySize)
        Me.PanelHidden.Controls.Add(Me.lFontsample)
        Me.PanelHidden.Controls.Add(Me.bByEx)
        Me.PanelHidden.Controls.Add(Me.Button1)
        Me.PanelHidden.Controls.Add(Me.bByname)
        Me.PanelHidden.Controls.Add(Me.bGetinfo)
        Me.PanelHidden.Controls.Add(Me.bExecute)
        Me.PanelHidden.Controls.Add(Me.bSeleInverse)
        Me.PanelHidden.Controls.Add(Me.lSelected)
        Me.PanelHidden.Controls.Add(Me.lGoTo)
        Me.PanelHidden.Controls.Add(Me.bPerLine)
        Me.PanelHidden.Controls.Add(Me.lPerLine)
        Me.PanelHidden.Controls.Add(Me.bselected)
        Me.PanelHidden.Controls.Add(Me.bLoadSettings)
        Me.PanelHidden.Controls.Add(Me.bLoadRecent)
        Me.PanelHidden.Controls.Add(Me.bLoadFavo)
        Me.PanelHidden.Controls.Add(Me.listFold)
        Me.PanelHidden.Controls.Add(Me.BSelAll)
        Me.PanelHidden.Controls.Add(Me.bDeselect)
        Me.PanelHidden.Controls.Add(Me.ListItem)
        Me.PanelHidden.Controls.Add(Me.bLoadThumb)
        Me.PanelHidden.Controls.Add(Me.ListForward)
        Me.PanelHidden.Controls.Add(Me.ListBack)
        Me.PanelHidden.Controls.Add(Me.bFolder)
        Me.PanelHidden.Controls.Add(Me.lSize)
        Me.PanelHidden.Controls.Add(Me.bSize)
        Me.PanelHidden.Controls.Add(Me.bDrives)
        Me.PanelHidden.Location = New System.Drawing.Point(433, 0)
        Me.PanelHidden.Name = "PanelHidden"
        Me.PanelHidden.Size = New System.Drawing.Size(272, 179)
        Me.PanelHidden.TabIndex = 2
        Me.PanelHidden.Visible = False
        '
        'bBySize
        '
        Me.bBySize.Location = New System.Drawing.Point(365, 137)
        Me.bBySize.Name = "bBySize"
        Me.bBySize.Size = New System.Drawing.Size(53, 23)
        Me.bBySize.TabIndex = 89
        Me.bBySize.Text = "bySize"
        Me.bBySize.Visible = False
        '
        'lFontsample
        '
        Me.lFontsample.BackColor = System.Drawing.Color.Transparent
        Me.lFontsample.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lFontsample.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.lFontsample.Location = New System.Drawing.Point(226, 142)
        Me.lFontsample.Name = "lFontsample"
        Me.lFontsample.Size = New System.Drawing.Size(34, 21)
        Me.lFontsample.TabIndex = 101
        Me.lFontsample.Tag = ""
        Me.lFontsample.Text = "Timia..."
        Me.lFontsample.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lFontsample.Visible = False
        '
        'bByEx
        '
        Me.bByEx.Location = New System.Drawing.Point(403, 151)
        Me.bByEx.Name = "bByEx"
        Me.bByEx.Size = New System.Drawing.Size(53, 23)
        Me.bByEx.TabIndex = 88
        Me.bByEx.Text = "ByEx"
        Me.bByEx.Visible = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(265, 142)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(59, 23)
        Me.Button1.TabIndex = 99
        Me.Button1.Text = "Custome works"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'bByname
        '
        Me.bByname.Location = New System.Drawing.Point(324, 143)
        Me.bByname.Name = "bByname"
        Me.bByname.Size = New System.Drawing.Size(53, 23)
        Me.bByname.TabIndex = 87
        Me.bByname.Text = "Byname"
        Me.bByname.Visible = False
        '
        'bGetinfo
        '
        Me.bGetinfo.Location = New System.Drawing.Point(168, 141)
        Me.bGetinfo.Name = "bGetinfo"
        Me.bGetinfo.Size = New System.Drawing.Size(52, 23)
        Me.bGetinfo.TabIndex = 98
        Me.bGetinfo.Text = "GetInfo"
        Me.bGetinfo.UseVisualStyleBackColor = True
        '
        'bExecute
        '
        Me.bExecute.Location = New System.Drawing.Point(125, 142)
        Me.bExecute.Name = "bExecute"
        Me.bExecute.Size = New System.Drawing.Size(43, 23)
        Me.bExecute.TabIndex = 97
        Me.bExecute.Text = "Execute"
        Me.bExecute.UseVisualStyleBackColor = True
        '
        'bSeleInverse
        '
        Me.bSeleInverse.Location = New System.Drawing.Point(191, 112)
        Me.bSeleInverse.Name = "bSeleInverse"
        Me.bSeleInverse.Size = New System.Drawing.Size(52, 23)
        Me.bSeleInverse.TabIndex = 96
        Me.bSeleInverse.Text = "SelInverse"
        Me.bSeleInverse.UseVisualStyleBackColor = True
        '
        'lSelected
        '
        Me.lSelected.Enabled = False
        Me.lSelected.Location = New System.Drawing.Point(67, 143)
        Me.lSelected.Name = "lSelected"
        Me.lSelected.Size = New System.Drawing.Size(52, 20)
        Me.lSelected.TabIndex = 95
        '
        'lGoTo
        '
        Me.lGoTo.Enabled = False
        Me.lGoTo.Location = New System.Drawing.Point(8, 142)
        Me.lGoTo.Name = "lGoTo"
        Me.lGoTo.Size = New System.Drawing.Size(53, 20)
        Me.lGoTo.TabIndex = 94
        '
        'bPerLine
        '
        Me.bPerLine.Location = New System.Drawing.Point(330, 111)
        Me.bPerLine.Name = "bPerLine"
        Me.bPerLine.Size = New System.Drawing.Size(75, 23)
        Me.bPerLine.TabIndex = 93
        Me.bPerLine.Text = "PerLine"
        Me.bPerLine.UseVisualStyleBackColor = True
        '
        'lPerLine
        '
        Me.lPerLine.Location = New System.Drawing.Point(411, 111)
        Me.lPerLine.Name = "lPerLine"
        Me.lPerLine.Size = New System.Drawing.Size(46, 20)
        Me.lPerLine.TabIndex = 92
        Me.lPerLine.Text = "0"
        '
        'bselected
        '
        Me.bselected.Location = New System.Drawing.Point(249, 112)
        Me.bselected.Name = "bselected"
        Me.bselected.Size = New System.Drawing.Size(75, 23)
        Me.bselected.TabIndex = 91
        Me.bselected.Text = "Selected"
        Me.bselected.UseVisualStyleBackColor = True
        '
        'bLoadSettings
        '
        Me.bLoadSettings.Location = New System.Drawing.Point(391, 66)
        Me.bLoadSettings.Name = "bLoadSettings"
        Me.bLoadSettings.Size = New System.Drawing.Size(75, 23)
        Me.bLoadSettings.TabIndex = 90
        Me.bLoadSettings.Text = "LoadSettings"
        Me.bLoadSettings.UseVisualStyleBackColor = True
        '
        'bLoadRecent
        '
        Me.bLoadRecent.Location = New System.Drawing.Point(391, 37)
        Me.bLoadRecent.Name = "bLoadRecent"
        Me.bLoadRecent.Size = New System.Drawing.Size(75, 23)
        Me.bLoadRecent.TabIndex = 89
        Me.bLoadRecent.Text = "bLoadRecent"
        Me.bLoadRecent.UseVisualStyleBackColor = True
        '
        'bLoadFavo
        '
        Me.bLoadFavo.Location = New System.Drawing.Point(391, 12)
        Me.bLoadFavo.Name = "bLoadFavo"
        Me.bLoadFavo.Size = New System.Drawing.Size(75, 23)
        Me.bLoadFavo.TabIndex = 88
        Me.bLoadFavo.Text = "bLoadFavo"
        Me.bLoadFavo.UseVisualStyleBackColor = True
        '
        'listFold
        '
        Me.listFold.FormattingEnabled = True
        Me.listFold.Location = New System.Drawing.Point(315, 12)
        Me.listFold.Name = "listFold"
        Me.listFold.Size = New System.Drawing.Size(70, 95)
        Me.listFold.TabIndex = 87
        '
        'BSelAll
        '
        Me.BSelAll.Location = New System.Drawing.Point(141, 112)
        Me.BSelAll.Name = "BSelAll"
        Me.BSelAll.Size = New System.Drawing.Size(44, 23)
        Me.BSelAll.TabIndex = 86
        Me.BSelAll.Text = "SelAll"
        Me.BSelAll.UseVisualStyleBackColor = True
        '
        'bDeselect
        '
        Me.bDeselect.Location = New System.Drawing.Point(87, 111)
        Me.bDeselect.Name = "bDeselect"
        Me.bDeselect.Size = New System.Drawing.Size(48, 23)
        Me.bDeselect.TabIndex = 85
        Me.bDeselect.Text = "Desselect"
        Me.bDeselect.UseVisualStyleBackColor = True
        '
        'ListItem
        '
        Me.ListItem.FormattingEnabled = True
        Me.ListItem.HorizontalScrollbar = True
        Me.ListItem.Location = New System.Drawing.Point(239, 12)
        Me.ListItem.Name = "ListItem"
        Me.ListItem.ScrollAlwaysVisible = True
        Me.ListItem.Size = New System.Drawing.Size(70, 95)
        Me.ListItem.TabIndex = 84
        '
        'bLoadThumb
        '
        Me.bLoadThumb.Location = New System.Drawing.Point(5, 113)
        Me.bLoadThumb.Name = "bLoadThumb"
        Me.bLoadThumb.Size = New System.Drawing.Size(75, 23)
        Me.bLoadThumb.TabIndex = 32
        Me.bLoadThumb.Text = "Thumb"
        Me.bLoadThumb.UseVisualStyleBackColor = True
        '
        'ListForward
        '
        Me.ListForward.FormattingEnabled = True
        Me.ListForward.Location = New System.Drawing.Point(163, 11)
        Me.ListForward.Name = "ListForward"
        Me.ListForward.Size = New System.Drawing.Size(70, 95)
        Me.ListForward.TabIndex = 83
        '
        'ListBack
        '
        Me.ListBack.FormattingEnabled = True
        Me.ListBack.Location = New System.Drawing.Point(87, 11)
        Me.ListBack.Name = "ListBack"
        Me.ListBack.Size = New System.Drawing.Size(70, 95)
        Me.ListBack.TabIndex = 82
        '
        'bFolder
        '
        Me.bFolder.Location = New System.Drawing.Point(6, 30)
        Me.bFolder.Name = "bFolder"
        Me.bFolder.Size = New System.Drawing.Size(75, 23)
        Me.bFolder.TabIndex = 81
        Me.bFolder.Text = "bFolder"
        Me.bFolder.UseVisualStyleBackColor = True
        '
        'lSize
        '
        Me.lSize.Location = New System.Drawing.Point(8, 59)
        Me.lSize.Name = "lSize"
        Me.lSize.Size = New System.Drawing.Size(72, 20)
        Me.lSize.TabIndex = 80
        Me.lSize.Text = "0"
        '
        'bSize
        '
        Me.bSize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSize.Location = New System.Drawing.Point(6, 84)
        Me.bSize.Name = "bSize"
        Me.bSize.Size = New System.Drawing.Size(72, 23)
        Me.bSize.TabIndex = 79
        Me.bSize.Text = "Size"
        Me.bSize.UseVisualStyleBackColor = True
        '
        'bDrives
        '
        Me.bDrives.Location = New System.Drawing.Point(5, 4)
        Me.bDrives.Name = "bDrives"
        Me.bDrives.Size = New System.Drawing.Size(75, 23)
        Me.bDrives.TabIndex = 0
        Me.bDrives.Text = "Drives"
        Me.bDrives.UseVisualStyleBackColor = True
        '
        'tabC
        '
        Me.tabC.Controls.Add(Me.tabPageFavo)
        Me.tabC.Controls.Add(Me.TabPageRecent)
        Me.tabC.Controls.Add(Me.TabPageSearch)
        Me.tabC.Controls.Add(Me.TabPageOptions)
        Me.tabC.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.tabC.HotTrack = True
        Me.tabC.ImageList = Me.MainImages
        Me.tabC.Location = New System.Drawing.Point(0, 506)
        Me.tabC.Margin = New System.Windows.Forms.Padding(4)
        Me.tabC.Name = "tabC"
        Me.tabC.Padding = New System.Drawing.Point(12, 4)
        Me.tabC.SelectedIndex = 0
        Me.tabC.Size = New System.Drawing.Size(773, 85)
        Me.tabC.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tabC.TabIndex = 100
        Me.tabC.TabStop = False
        '
        'tabPageFavo
        '
        Me.tabPageFavo.Controls.Add(Me.OPPanelFavo)
        Me.tabPageFavo.ImageKey = "Favorites.ico"
        Me.tabPageFavo.Location = New System.Drawing.Point(4, 25)
        Me.tabPageFavo.Name = "tabPageFavo"
        Me.tabPageFavo.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPageFavo.Size = New System.Drawing.Size(765, 56)
        Me.tabPageFavo.TabIndex = 0
        Me.tabPageFavo.Text = "My favorites"
        Me.tabPageFavo.UseVisualStyleBackColor = True
        '
        'OPPanelFavo
        '
        Me.OPPanelFavo.AutoScroll = True
        Me.OPPanelFavo.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.OPPanelFavo.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OPPanelFavo.Location = New System.Drawing.Point(3, 3)
        Me.OPPanelFavo.Name = "OPPanelFavo"
        Me.OPPanelFavo.Size = New System.Drawing.Size(759, 50)
        Me.OPPanelFavo.TabIndex = 0
        '
        'TabPageRecent
        '
        Me.TabPageRecent.Controls.Add(Me.OPPanelRecent)
        Me.TabPageRecent.ImageKey = "Recently.ico"
        Me.TabPageRecent.Location = New System.Drawing.Point(4, 25)
        Me.TabPageRecent.Name = "TabPageRecent"
        Me.TabPageRecent.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageRecent.Size = New System.Drawing.Size(765, 56)
        Me.TabPageRecent.TabIndex = 1
        Me.TabPageRecent.Text = "Recently browsed"
        Me.TabPageRecent.UseVisualStyleBackColor = True
        '
        'OPPanelRecent
        '
        Me.OPPanelRecent.BackColor = System.Drawing.Color.Transparent
        Me.OPPanelRecent.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.OPPanelRecent.Dock = System.Windows.Forms.DockStyle.Fill
        Me.OPPanelRecent.FlowDirection = System.Windows.Forms.FlowDirection.TopDown
        Me.OPPanelRecent.Location = New System.Drawing.Point(3, 3)
        Me.OPPanelRecent.Name = "OPPanelRecent"
        Me.OPPanelRecent.Size = New System.Drawing.Size(759, 50)
        Me.OPPanelRecent.TabIndex = 0
        '
        'TabPageSearch
        '
        Me.TabPageSearch.Controls.Add(Me.bFilterAll)
        Me.TabPageSearch.Controls.Add(Me.bClarFilters)
        Me.TabPageSearch.Controls.Add(Me.cmbFileSize)
        Me.TabPageSearch.Controls.Add(Me.Label5)
        Me.TabPageSearch.Controls.Add(Me.txtFilterExten)
        Me.TabPageSearch.Controls.Add(Me.Label4)
        Me.TabPageSearch.Controls.Add(Me.txtFiltFileName)
        Me.TabPageSearch.Controls.Add(Me.Label1)
        Me.TabPageSearch.Controls.Add(Me.Label6)
        Me.TabPageSearch.Cursor = System.Windows.Forms.Cursors.Arrow
        Me.TabPageSearch.ImageKey = "Search.ico"
        Me.TabPageSearch.Location = New System.Drawing.Point(4, 25)
        Me.TabPageSearch.Name = "TabPageSearch"
        Me.TabPageSearch.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageSearch.Size = New System.Drawing.Size(765, 56)
        Me.TabPageSearch.TabIndex = 3
        Me.TabPageSearch.Text = "Filter"
        Me.TabPageSearch.UseVisualStyleBackColor = True
        '
        'bFilterAll
        '
        Me.bFilterAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFilterAll.Location = New System.Drawing.Point(415, 31)
        Me.bFilterAll.Name = "bFilterAll"
        Me.bFilterAll.Size = New System.Drawing.Size(100, 23)
        Me.bFilterAll.TabIndex = 86
        Me.bFilterAll.Tag = "0"
        Me.bFilterAll.Text = "Filter all"
        Me.ToolTip.SetToolTip(Me.bFilterAll, "Filter with all three conditions")
        Me.bFilterAll.UseVisualStyleBackColor = True
        '
        'bClarFilters
        '
        Me.bClarFilters.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bClarFilters.Location = New System.Drawing.Point(521, 31)
        Me.bClarFilters.Name = "bClarFilters"
        Me.bClarFilters.Size = New System.Drawing.Size(100, 23)
        Me.bClarFilters.TabIndex = 84
        Me.bClarFilters.Text = "Clear filters"
        Me.ToolTip.SetToolTip(Me.bClarFilters, "Clear filtering")
        Me.bClarFilters.UseVisualStyleBackColor = True
        '
        'cmbFileSize
        '
        Me.cmbFileSize.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFileSize.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmbFileSize.ItemHeight = 15
        Me.cmbFileSize.Items.AddRange(New Object() {"[None]", "smaller than 500 kB...", "500 kB to 2 MB", "2 MB to 5 MB", "5 MB to 20 MB", "20 MB to 50 MB", "50 MB to 500 MB", "500 MB to 1 GB", "! GB to 3 GB", "3GB to 10 GB", "larger than 10 GB..."})
        Me.cmbFileSize.Location = New System.Drawing.Point(429, 6)
        Me.cmbFileSize.Name = "cmbFileSize"
        Me.cmbFileSize.Size = New System.Drawing.Size(192, 23)
        Me.cmbFileSize.TabIndex = 25
        Me.cmbFileSize.Tag = ""
        Me.ToolTip.SetToolTip(Me.cmbFileSize, "Select a size group")
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(323, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 15)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Filter by file size:"
        '
        'txtFilterExten
        '
        Me.txtFilterExten.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFilterExten.Location = New System.Drawing.Point(230, 28)
        Me.txtFilterExten.Name = "txtFilterExten"
        Me.txtFilterExten.Size = New System.Drawing.Size(85, 22)
        Me.txtFilterExten.TabIndex = 6
        Me.ToolTip.SetToolTip(Me.txtFilterExten, "Enter a file extention to filter")
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(4, 30)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(117, 15)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Filter by extensions:"
        '
        'txtFiltFileName
        '
        Me.txtFiltFileName.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtFiltFileName.Location = New System.Drawing.Point(123, 4)
        Me.txtFiltFileName.Name = "txtFiltFileName"
        Me.txtFiltFileName.Size = New System.Drawing.Size(192, 22)
        Me.txtFiltFileName.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.txtFiltFileName, "Enter a name to filter the items")
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 6)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(88, 15)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Filter by name:"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(215, 26)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(18, 26)
        Me.Label6.TabIndex = 85
        Me.Label6.Text = "."
        '
        'TabPageOptions
        '
        Me.TabPageOptions.Controls.Add(Me.bClearRecents)
        Me.TabPageOptions.Controls.Add(Me.bClearFavo)
        Me.TabPageOptions.Controls.Add(Me.ChkAutoSave)
        Me.TabPageOptions.Controls.Add(Me.chkBackground)
        Me.TabPageOptions.Controls.Add(Me.chkThumb)
        Me.TabPageOptions.Controls.Add(Me.chkMulty)
        Me.TabPageOptions.ImageKey = "Options.ico"
        Me.TabPageOptions.Location = New System.Drawing.Point(4, 25)
        Me.TabPageOptions.Name = "TabPageOptions"
        Me.TabPageOptions.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageOptions.Size = New System.Drawing.Size(765, 56)
        Me.TabPageOptions.TabIndex = 2
        Me.TabPageOptions.Text = "Opions..."
        Me.TabPageOptions.UseVisualStyleBackColor = True
        '
        'bClearRecents
        '
        Me.bClearRecents.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bClearRecents.Location = New System.Drawing.Point(333, 29)
        Me.bClearRecents.Name = "bClearRecents"
        Me.bClearRecents.Size = New System.Drawing.Size(133, 23)
        Me.bClearRecents.TabIndex = 83
        Me.bClearRecents.Text = "Clear recents"
        Me.ToolTip.SetToolTip(Me.bClearRecents, "Clear recently browsed folder list")
        Me.bClearRecents.UseVisualStyleBackColor = True
        '
        'bClearFavo
        '
        Me.bClearFavo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bClearFavo.Location = New System.Drawing.Point(333, 4)
        Me.bClearFavo.Name = "bClearFavo"
        Me.bClearFavo.Size = New System.Drawing.Size(133, 23)
        Me.bClearFavo.TabIndex = 82
        Me.bClearFavo.Text = "Clear favorites"
        Me.ToolTip.SetToolTip(Me.bClearFavo, "Clear my favourite items")
        Me.bClearFavo.UseVisualStyleBackColor = True
        '
        'ChkAutoSave
        '
        Me.ChkAutoSave.AutoSize = True
        Me.ChkAutoSave.Location = New System.Drawing.Point(162, 29)
        Me.ChkAutoSave.Name = "ChkAutoSave"
        Me.ChkAutoSave.Size = New System.Drawing.Size(113, 17)
        Me.ChkAutoSave.TabIndex = 3
        Me.ChkAutoSave.Text = "Auto save settings"
        Me.ToolTip.SetToolTip(Me.ChkAutoSave, "Changes will be automatically save and load on next usage")
        Me.ChkAutoSave.UseVisualStyleBackColor = True
        '
        'chkBackground
        '
        Me.chkBackground.AutoSize = True
        Me.chkBackground.Location = New System.Drawing.Point(162, 8)
        Me.chkBackground.Name = "chkBackground"
        Me.chkBackground.Size = New System.Drawing.Size(142, 17)
        Me.chkBackground.TabIndex = 2
        Me.chkBackground.Text = "Show folder background"
        Me.ToolTip.SetToolTip(Me.chkBackground, "If you have assigned a image as the folder background, it will be displayed")
        Me.chkBackground.UseVisualStyleBackColor = True
        '
        'chkThumb
        '
        Me.chkThumb.AutoSize = True
        Me.chkThumb.Location = New System.Drawing.Point(8, 29)
        Me.chkThumb.Name = "chkThumb"
        Me.chkThumb.Size = New System.Drawing.Size(124, 17)
        Me.chkThumb.TabIndex = 1
        Me.chkThumb.Text = "Auto load thumbnails"
        Me.ToolTip.SetToolTip(Me.chkThumb, "Thumbnails of pictures will be automatically loaded if there any images in the fo" & _
                "lder")
        Me.chkThumb.UseVisualStyleBackColor = True
        '
        'chkMulty
        '
        Me.chkMulty.AutoSize = True
        Me.chkMulty.Location = New System.Drawing.Point(8, 8)
        Me.chkMulty.Name = "chkMulty"
        Me.chkMulty.Size = New System.Drawing.Size(112, 17)
        Me.chkMulty.TabIndex = 0
        Me.chkMulty.Text = "Multiple selections"
        Me.ToolTip.SetToolTip(Me.chkMulty, "Allows you to select many items without hoding the Ctrl key")
        Me.chkMulty.UseVisualStyleBackColor = True
        '
        'tmrDouble
        '
        Me.tmrDouble.Interval = 500
        '
        'BackgroundWorker
        '
        Me.BackgroundWorker.WorkerReportsProgress = True
        Me.BackgroundWorker.WorkerSupportsCancellation = True
        '
        'tmrStartup
        '
        Me.tmrStartup.Interval = 200
        '
        'ToolTip
        '
        Me.ToolTip.AutoPopDelay = 15000
        Me.ToolTip.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolTip.ForeColor = System.Drawing.Color.Black
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.ReshowDelay = 100
        Me.ToolTip.ShowAlways = True
        '
        'lblStatus
        '
        Me.lblStatus.AutoSize = True
        Me.lblStatus.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.lblStatus.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.lblStatus.Location = New System.Drawing.Point(0, 591)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(251, 15)
        Me.lblStatus.TabIndex = 87
        Me.lblStatus.Text = "Copyright(c)  A.B. Sample. 2009-2010"
        Me.ToolTip.SetToolTip(Me.lblStatus, "Copyright text")
        '
        'tmrFocus
        '
        Me.tmrFocus.Interval = 500
        '
        'Watcher
        '
        Me.Watcher.EnableRaisingEvents = True
        Me.Watcher.SynchronizingObject = Me
        '
        'FolderRightClickMenu
        '
        Me.FolderRightClickMenu.BackColor = System.Drawing.Color.AliceBlue
        Me.FolderRightClickMenu.BackgroundImage = CType(resources.GetObject("FolderRightClickMenu.BackgroundImage"), System.Drawing.Image)
        Me.FolderRightClickMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenFolderToolStripMenuItem, Me.OpenInANewWindowToolStripMenuItem, Me.ToolStripSeparator9, Me.CutToolStripMenuItem1, Me.CopyToolStripMenuItem1, Me.ToolStripSeparator10, Me.FoldPasteToolStripMenuItem1, Me.FoldPasteAfterToolStripMenuItem1, Me.ToolStripSeparator12, Me.DeleteToolStripMenuItem, Me.RenameToolStripMenuItem, Me.ToolStripSeparator11, Me.PropertiesToolStripMenuItem})
        Me.FolderRightClickMenu.Name = "ContextMenuStrip1"
        Me.FolderRightClickMenu.ShowImageMargin = False
        Me.FolderRightClickMenu.ShowItemToolTips = False
        Me.FolderRightClickMenu.Size = New System.Drawing.Size(169, 226)
        '
        'OpenFolderToolStripMenuItem
        '
        Me.OpenFolderToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.OpenFolderToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OpenFolderToolStripMenuItem.Name = "OpenFolderToolStripMenuItem"
        Me.OpenFolderToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.OpenFolderToolStripMenuItem.Text = "Open"
        '
        'OpenInANewWindowToolStripMenuItem
        '
        Me.OpenInANewWindowToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.OpenInANewWindowToolStripMenuItem.Name = "OpenInANewWindowToolStripMenuItem"
        Me.OpenInANewWindowToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.OpenInANewWindowToolStripMenuItem.Text = "Open in a new window"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        Me.ToolStripSeparator9.Size = New System.Drawing.Size(165, 6)
        '
        'CutToolStripMenuItem1
        '
        Me.CutToolStripMenuItem1.BackColor = System.Drawing.Color.Transparent
        Me.CutToolStripMenuItem1.Name = "CutToolStripMenuItem1"
        Me.CutToolStripMenuItem1.Size = New System.Drawing.Size(168, 22)
        Me.CutToolStripMenuItem1.Text = "Cut"
        '
        'CopyToolStripMenuItem1
        '
        Me.CopyToolStripMenuItem1.BackColor = System.Drawing.Color.Transparent
        Me.CopyToolStripMenuItem1.Name = "CopyToolStripMenuItem1"
        Me.CopyToolStripMenuItem1.Size = New System.Drawing.Size(168, 22)
        Me.CopyToolStripMenuItem1.Text = "Copy"
        '
        'ToolStripSeparator10
        '
        Me.ToolStripSeparator10.Name = "ToolStripSeparator10"
        Me.ToolStripSeparator10.Size = New System.Drawing.Size(165, 6)
        '
        'FoldPasteToolStripMenuItem1
        '
        Me.FoldPasteToolStripMenuItem1.BackColor = System.Drawing.Color.Transparent
        Me.FoldPasteToolStripMenuItem1.Name = "FoldPasteToolStripMenuItem1"
        Me.FoldPasteToolStripMenuItem1.Size = New System.Drawing.Size(168, 22)
        Me.FoldPasteToolStripMenuItem1.Text = "Paste"
        '
        'FoldPasteAfterToolStripMenuItem1
        '
        Me.FoldPasteAfterToolStripMenuItem1.BackColor = System.Drawing.Color.Transparent
        Me.FoldPasteAfterToolStripMenuItem1.Name = "FoldPasteAfterToolStripMenuItem1"
        Me.FoldPasteAfterToolStripMenuItem1.Size = New System.Drawing.Size(168, 22)
        Me.FoldPasteAfterToolStripMenuItem1.Text = "Paste after"
        '
        'ToolStripSeparator12
        '
        Me.ToolStripSeparator12.Name = "ToolStripSeparator12"
        Me.ToolStripSeparator12.Size = New System.Drawing.Size(165, 6)
        '
        'DeleteToolStripMenuItem
        '
        Me.DeleteToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.DeleteToolStripMenuItem.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DeleteToolStripMenuItem.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.DeleteToolStripMenuItem.Name = "DeleteToolStripMenuItem"
        Me.DeleteToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.DeleteToolStripMenuItem.Text = "Delete"
        '
        'RenameToolStripMenuItem
        '
        Me.RenameToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.RenameToolStripMenuItem.Name = "RenameToolStripMenuItem"
        Me.RenameToolStripMenuItem.ShortcutKeys = System.Windows.Forms.Keys.F2
        Me.RenameToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.RenameToolStripMenuItem.Text = "Rename"
        '
        'ToolStripSeparator11
        '
        Me.ToolStripSeparator11.Name = "ToolStripSeparator11"
        Me.ToolStripSeparator11.Size = New System.Drawing.Size(165, 6)
        '
        'PropertiesToolStripMenuItem
        '
        Me.PropertiesToolStripMenuItem.BackColor = System.Drawing.Color.Transparent
        Me.PropertiesToolStripMenuItem.Name = "PropertiesToolStripMenuItem"
        Me.PropertiesToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.PropertiesToolStripMenuItem.Text = "Properties..."
        '
        'FileRightClickMenu
        '
        Me.FileRightClickMenu.BackColor = System.Drawing.Color.AliceBlue
        Me.FileRightClickMenu.BackgroundImage = CType(resources.GetObject("FileRightClickMenu.BackgroundImage"), System.Drawing.Image)
        Me.FileRightClickMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.OpenWithMenus, Me.ToolStripSeparator13, Me.ToolStripMenuItem5, Me.ToolStripMenuItem6, Me.ToolStripSeparator14, Me.ToolStripMenuItem9, Me.RenameFileToolStripMenuItem10, Me.ToolStripSeparator16, Me.ToolStripMenuItem11})
        Me.FileRightClickMenu.Name = "ContextMenuStrip1"
        Me.FileRightClickMenu.ShowImageMargin = False
        Me.FileRightClickMenu.ShowItemToolTips = False
        Me.FileRightClickMenu.Size = New System.Drawing.Size(122, 176)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem3.Text = "Open"
        '
        'OpenWithMenus
        '
        Me.OpenWithMenus.Name = "OpenWithMenus"
        Me.OpenWithMenus.Size = New System.Drawing.Size(121, 22)
        Me.OpenWithMenus.Text = "Open with"
        '
        'ToolStripSeparator13
        '
        Me.ToolStripSeparator13.Name = "ToolStripSeparator13"
        Me.ToolStripSeparator13.Size = New System.Drawing.Size(118, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem5.Text = "Cut"
        '
        'ToolStripMenuItem6
        '
        Me.ToolStripMenuItem6.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        Me.ToolStripMenuItem6.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem6.Text = "Copy"
        '
        'ToolStripSeparator14
        '
        Me.ToolStripSeparator14.Name = "ToolStripSeparator14"
        Me.ToolStripSeparator14.Size = New System.Drawing.Size(118, 6)
        '
        'ToolStripMenuItem9
        '
        Me.ToolStripMenuItem9.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem9.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem9.Name = "ToolStripMenuItem9"
        Me.ToolStripMenuItem9.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem9.Text = "Delete"
        '
        'RenameFileToolStripMenuItem10
        '
        Me.RenameFileToolStripMenuItem10.BackColor = System.Drawing.Color.Transparent
        Me.RenameFileToolStripMenuItem10.Name = "RenameFileToolStripMenuItem10"
        Me.RenameFileToolStripMenuItem10.Size = New System.Drawing.Size(121, 22)
        Me.RenameFileToolStripMenuItem10.Text = "Rename"
        '
        'ToolStripSeparator16
        '
        Me.ToolStripSeparator16.Name = "ToolStripSeparator16"
        Me.ToolStripSeparator16.Size = New System.Drawing.Size(118, 6)
        '
        'ToolStripMenuItem11
        '
        Me.ToolStripMenuItem11.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem11.Name = "ToolStripMenuItem11"
        Me.ToolStripMenuItem11.Size = New System.Drawing.Size(121, 22)
        Me.ToolStripMenuItem11.Text = "Properties..."
        '
        'DriveRightClickMenu
        '
        Me.DriveRightClickMenu.BackColor = System.Drawing.Color.AliceBlue
        Me.DriveRightClickMenu.BackgroundImage = CType(resources.GetObject("DriveRightClickMenu.BackgroundImage"), System.Drawing.Image)
        Me.DriveRightClickMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DriveExToolStripMenuItem12, Me.AutoplayToolStripMenuItem, Me.ToolStripMenuItem13, Me.ToolStripSeparator17, Me.ToolStripMenuItem15, Me.DrivePasteToolStripMenuItem7, Me.DrivePasteAfterToolStripMenuItem8, Me.ToolStripSeparator28, Me.ReLabelToolStripMenuItem, Me.DefragToolStripMenuItem, Me.CheckDiskToolStripMenuItem, Me.ToolStripSeparator18, Me.ToolStripMenuItem20})
        Me.DriveRightClickMenu.Name = "ContextMenuStrip1"
        Me.DriveRightClickMenu.ShowImageMargin = False
        Me.DriveRightClickMenu.ShowItemToolTips = False
        Me.DriveRightClickMenu.Size = New System.Drawing.Size(169, 242)
        '
        'DriveExToolStripMenuItem12
        '
        Me.DriveExToolStripMenuItem12.BackColor = System.Drawing.Color.Transparent
        Me.DriveExToolStripMenuItem12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DriveExToolStripMenuItem12.Name = "DriveExToolStripMenuItem12"
        Me.DriveExToolStripMenuItem12.Size = New System.Drawing.Size(168, 22)
        Me.DriveExToolStripMenuItem12.Text = "Open"
        '
        'AutoplayToolStripMenuItem
        '
        Me.AutoplayToolStripMenuItem.Name = "AutoplayToolStripMenuItem"
        Me.AutoplayToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.AutoplayToolStripMenuItem.Text = "Open"
        Me.AutoplayToolStripMenuItem.Visible = False
        '
        'ToolStripMenuItem13
        '
        Me.ToolStripMenuItem13.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem13.Name = "ToolStripMenuItem13"
        Me.ToolStripMenuItem13.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem13.Text = "Open in a new window"
        '
        'ToolStripSeparator17
        '
        Me.ToolStripSeparator17.Name = "ToolStripSeparator17"
        Me.ToolStripSeparator17.Size = New System.Drawing.Size(165, 6)
        '
        'ToolStripMenuItem15
        '
        Me.ToolStripMenuItem15.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem15.Name = "ToolStripMenuItem15"
        Me.ToolStripMenuItem15.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem15.Text = "Copy"
        '
        'DrivePasteToolStripMenuItem7
        '
        Me.DrivePasteToolStripMenuItem7.BackColor = System.Drawing.Color.Transparent
        Me.DrivePasteToolStripMenuItem7.Name = "DrivePasteToolStripMenuItem7"
        Me.DrivePasteToolStripMenuItem7.Size = New System.Drawing.Size(168, 22)
        Me.DrivePasteToolStripMenuItem7.Text = "Paste"
        '
        'DrivePasteAfterToolStripMenuItem8
        '
        Me.DrivePasteAfterToolStripMenuItem8.BackColor = System.Drawing.Color.Transparent
        Me.DrivePasteAfterToolStripMenuItem8.Name = "DrivePasteAfterToolStripMenuItem8"
        Me.DrivePasteAfterToolStripMenuItem8.Size = New System.Drawing.Size(168, 22)
        Me.DrivePasteAfterToolStripMenuItem8.Text = "Paste after"
        '
        'ToolStripSeparator28
        '
        Me.ToolStripSeparator28.Name = "ToolStripSeparator28"
        Me.ToolStripSeparator28.Size = New System.Drawing.Size(165, 6)
        '
        'ReLabelToolStripMenuItem
        '
        Me.ReLabelToolStripMenuItem.Name = "ReLabelToolStripMenuItem"
        Me.ReLabelToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.ReLabelToolStripMenuItem.Text = "Change label..."
        Me.ReLabelToolStripMenuItem.Visible = False
        '
        'DefragToolStripMenuItem
        '
        Me.DefragToolStripMenuItem.Name = "DefragToolStripMenuItem"
        Me.DefragToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.DefragToolStripMenuItem.Text = "Defrag..."
        Me.DefragToolStripMenuItem.Visible = False
        '
        'CheckDiskToolStripMenuItem
        '
        Me.CheckDiskToolStripMenuItem.Name = "CheckDiskToolStripMenuItem"
        Me.CheckDiskToolStripMenuItem.Size = New System.Drawing.Size(168, 22)
        Me.CheckDiskToolStripMenuItem.Text = "Check disk..."
        Me.CheckDiskToolStripMenuItem.Visible = False
        '
        'ToolStripSeparator18
        '
        Me.ToolStripSeparator18.Name = "ToolStripSeparator18"
        Me.ToolStripSeparator18.Size = New System.Drawing.Size(165, 6)
        '
        'ToolStripMenuItem20
        '
        Me.ToolStripMenuItem20.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem20.Name = "ToolStripMenuItem20"
        Me.ToolStripMenuItem20.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem20.Text = "Properties..."
        '
        'ItemRightCLickMenu
        '
        Me.ItemRightCLickMenu.BackColor = System.Drawing.Color.AliceBlue
        Me.ItemRightCLickMenu.BackgroundImage = CType(resources.GetObject("ItemRightCLickMenu.BackgroundImage"), System.Drawing.Image)
        Me.ItemRightCLickMenu.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem21, Me.ToolStripMenuItem22, Me.ToolStripSeparator21, Me.ToolStripSeparator22, Me.ItemPasteToolStripMenuItem25, Me.ItemPasteAfterToolStripMenuItem26, Me.ToolStripSeparator23, Me.ToolStripMenuItem27, Me.ToolStripSeparator24, Me.ItemPropToolStripMenuItem7})
        Me.ItemRightCLickMenu.Name = "ContextMenuStrip1"
        Me.ItemRightCLickMenu.ShowImageMargin = False
        Me.ItemRightCLickMenu.ShowItemToolTips = False
        Me.ItemRightCLickMenu.Size = New System.Drawing.Size(169, 160)
        '
        'ToolStripMenuItem21
        '
        Me.ToolStripMenuItem21.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem21.Name = "ToolStripMenuItem21"
        Me.ToolStripMenuItem21.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem21.Text = "Open"
        '
        'ToolStripMenuItem22
        '
        Me.ToolStripMenuItem22.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem22.Name = "ToolStripMenuItem22"
        Me.ToolStripMenuItem22.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem22.Text = "Open in a new window"
        '
        'ToolStripSeparator21
        '
        Me.ToolStripSeparator21.Name = "ToolStripSeparator21"
        Me.ToolStripSeparator21.Size = New System.Drawing.Size(165, 6)
        '
        'ToolStripSeparator22
        '
        Me.ToolStripSeparator22.Name = "ToolStripSeparator22"
        Me.ToolStripSeparator22.Size = New System.Drawing.Size(165, 6)
        '
        'ItemPasteToolStripMenuItem25
        '
        Me.ItemPasteToolStripMenuItem25.BackColor = System.Drawing.Color.Transparent
        Me.ItemPasteToolStripMenuItem25.Name = "ItemPasteToolStripMenuItem25"
        Me.ItemPasteToolStripMenuItem25.Size = New System.Drawing.Size(168, 22)
        Me.ItemPasteToolStripMenuItem25.Text = "Paste"
        '
        'ItemPasteAfterToolStripMenuItem26
        '
        Me.ItemPasteAfterToolStripMenuItem26.BackColor = System.Drawing.Color.Transparent
        Me.ItemPasteAfterToolStripMenuItem26.Name = "ItemPasteAfterToolStripMenuItem26"
        Me.ItemPasteAfterToolStripMenuItem26.Size = New System.Drawing.Size(168, 22)
        Me.ItemPasteAfterToolStripMenuItem26.Text = "Paste after"
        '
        'ToolStripSeparator23
        '
        Me.ToolStripSeparator23.Name = "ToolStripSeparator23"
        Me.ToolStripSeparator23.Size = New System.Drawing.Size(165, 6)
        '
        'ToolStripMenuItem27
        '
        Me.ToolStripMenuItem27.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripMenuItem27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripMenuItem27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ToolStripMenuItem27.Name = "ToolStripMenuItem27"
        Me.ToolStripMenuItem27.Size = New System.Drawing.Size(168, 22)
        Me.ToolStripMenuItem27.Text = "Remove from list"
        '
        'ToolStripSeparator24
        '
        Me.ToolStripSeparator24.Name = "ToolStripSeparator24"
        Me.ToolStripSeparator24.Size = New System.Drawing.Size(165, 6)
        '
        'ItemPropToolStripMenuItem7
        '
        Me.ItemPropToolStripMenuItem7.Name = "ItemPropToolStripMenuItem7"
        Me.ItemPropToolStripMenuItem7.Size = New System.Drawing.Size(168, 22)
        Me.ItemPropToolStripMenuItem7.Text = "Propeties..."
        '
        'tmrType
        '
        Me.tmrType.Interval = 1000
        '
        'tmrClipBoard
        '
        Me.tmrClipBoard.Enabled = True
        Me.tmrClipBoard.Interval = 1000
        '
        'BackgroundSize
        '
        Me.BackgroundSize.WorkerReportsProgress = True
        Me.BackgroundSize.WorkerSupportsCancellation = True
        '
        'tmrSize
        '
        Me.tmrSize.Interval = 250
        '
        'tmrPop
        '
        Me.tmrPop.Interval = 500
        '
        'tmrGetInfo
        '
        Me.tmrGetInfo.Interval = 250
        '
        'fMain
        '
        Me.AllowDrop = True
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.ClientSize = New System.Drawing.Size(773, 606)
        Me.Controls.Add(Me.picTest)
        Me.Controls.Add(Me.PanelHidden)
        Me.Controls.Add(Me.ProText)
        Me.Controls.Add(Me.SplitMain)
        Me.Controls.Add(Me.PanelNavi)
        Me.Controls.Add(Me.MainMenu)
        Me.Controls.Add(Me.tabC)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.pPro)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Location = New System.Drawing.Point(20, 20)
        Me.MainMenuStrip = Me.MainMenu
        Me.MinimumSize = New System.Drawing.Size(630, 400)
        Me.Name = "fMain"
        Me.RightToLeftLayout = True
        Me.Text = "Alrotro FileScout"
        Me.PanelNavi.ResumeLayout(False)
        Me.PanelNavi.PerformLayout()
        Me.MainMenu.ResumeLayout(False)
        Me.MainMenu.PerformLayout()
        Me.SplitMain.Panel1.ResumeLayout(False)
        Me.SplitMain.Panel2.ResumeLayout(False)
        Me.SplitMain.ResumeLayout(False)
        Me.tabInfo.ResumeLayout(False)
        Me.TabPageInfo.ResumeLayout(False)
        Me.TabPageInfo.PerformLayout()
        Me.PanelInfo.ResumeLayout(False)
        Me.PanelInfo.PerformLayout()
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grFolders.ResumeLayout(False)
        Me.grFolders.PerformLayout()
        Me.grDrives.ResumeLayout(False)
        Me.grDrives.PerformLayout()
        Me.TabPageControlP.ResumeLayout(False)
        Me.PanelControlItems.ResumeLayout(False)
        Me.EmptyRightClickMenu.ResumeLayout(False)
        Me.SplitDrives.Panel1.ResumeLayout(False)
        Me.SplitDrives.Panel2.ResumeLayout(False)
        Me.SplitDrives.ResumeLayout(False)
        Me.grHard.ResumeLayout(False)
        Me.grRem.ResumeLayout(False)
        CType(Me.picTest, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelHidden.ResumeLayout(False)
        Me.PanelHidden.PerformLayout()
        Me.tabC.ResumeLayout(False)
        Me.tabPageFavo.ResumeLayout(False)
        Me.TabPageRecent.ResumeLayout(False)
        Me.TabPageSearch.ResumeLayout(False)
        Me.TabPageSearch.PerformLayout()
        Me.TabPageOptions.ResumeLayout(False)
        Me.TabPageOptions.PerformLayout()
        CType(Me.Watcher, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FolderRightClickMenu.ResumeLayout(False)
        Me.FileRightClickMenu.ResumeLayout(False)
        Me.DriveRightClickMenu.ResumeLayout(False)
        Me.ItemRightCLickMenu.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
