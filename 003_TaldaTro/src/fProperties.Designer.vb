Partial Class fProperties
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fProperties))
        Me.TabC = New System.Windows.Forms.TabControl()
        Me.tabHard = New System.Windows.Forms.TabPage()
        Me.bHardGetInfo = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ProHard = New System.Windows.Forms.PictureBox()
        Me.ProHardBack = New System.Windows.Forms.PictureBox()
        Me.hardlbl0used = New System.Windows.Forms.Label()
        Me.hardlbl0Free = New System.Windows.Forms.Label()
        Me.hardlbl0Total = New System.Windows.Forms.Label()
        Me.HardPreTest = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.HardPic = New System.Windows.Forms.PictureBox()
        Me.HardLabel = New System.Windows.Forms.TextBox()
        Me.hardFormat = New System.Windows.Forms.Label()
        Me.hardType = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.HardTest = New System.Windows.Forms.Label()
        Me.TabFloppy = New System.Windows.Forms.TabPage()
        Me.bFloppyGetinfo = New System.Windows.Forms.Button()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.FlopPicUse = New System.Windows.Forms.PictureBox()
        Me.FlopPicFree = New System.Windows.Forms.PictureBox()
        Me.FlopUsed = New System.Windows.Forms.Label()
        Me.FlopFree = New System.Windows.Forms.Label()
        Me.FlopTotal = New System.Windows.Forms.Label()
        Me.FlopPreTest = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.FlopPic = New System.Windows.Forms.PictureBox()
        Me.FlopFormat = New System.Windows.Forms.Label()
        Me.FlopType = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.FlopTest = New System.Windows.Forms.Label()
        Me.TabCD = New System.Windows.Forms.TabPage()
        Me.bCDGetIndo = New System.Windows.Forms.Button()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.OptPicUse = New System.Windows.Forms.PictureBox()
        Me.OptPicFree = New System.Windows.Forms.PictureBox()
        Me.OptUsed = New System.Windows.Forms.Label()
        Me.OptFree = New System.Windows.Forms.Label()
        Me.OptTotal = New System.Windows.Forms.Label()
        Me.OptPreText = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.OptPic = New System.Windows.Forms.PictureBox()
        Me.OptLabel = New System.Windows.Forms.TextBox()
        Me.OptFormat = New System.Windows.Forms.Label()
        Me.OptType = New System.Windows.Forms.Label()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.OptTest = New System.Windows.Forms.Label()
        Me.TabFolder = New System.Windows.Forms.TabPage()
        Me.bFolderGetInfo = New System.Windows.Forms.Button()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.FoldSystem = New System.Windows.Forms.CheckBox()
        Me.FoldHid = New System.Windows.Forms.CheckBox()
        Me.FoldReadOnly = New System.Windows.Forms.CheckBox()
        Me.FoldModified = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.FoldAccesed = New System.Windows.Forms.Label()
        Me.FoldCreated = New System.Windows.Forms.Label()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.MyImages = New System.Windows.Forms.ImageList(Me.components)
        Me.Button10 = New System.Windows.Forms.Button()
        Me.FoldPic = New System.Windows.Forms.PictureBox()
        Me.FoldPath = New System.Windows.Forms.TextBox()
        Me.FoldContent = New System.Windows.Forms.Label()
        Me.FoldSize = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.FoldText = New System.Windows.Forms.Label()
        Me.TabFile = New System.Windows.Forms.TabPage()
        Me.bFileGetInfo = New System.Windows.Forms.Button()
        Me.FilePic = New System.Windows.Forms.PictureBox()
        Me.FileText = New System.Windows.Forms.Label()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.FileSystem = New System.Windows.Forms.CheckBox()
        Me.FileHiddn = New System.Windows.Forms.CheckBox()
        Me.FileReadOnly = New System.Windows.Forms.CheckBox()
        Me.FileModifd = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.FileAccesed = New System.Windows.Forms.Label()
        Me.FileCreated = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.FilePath = New System.Windows.Forms.TextBox()
        Me.FileType = New System.Windows.Forms.Label()
        Me.FileSize = New System.Windows.Forms.Label()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.TabMany = New System.Windows.Forms.TabPage()
        Me.bManyGetinfo = New System.Windows.Forms.Button()
        Me.ManyList = New System.Windows.Forms.ListBox()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.ManySystem = New System.Windows.Forms.CheckBox()
        Me.ManyHiddn = New System.Windows.Forms.CheckBox()
        Me.ManyReadOnly = New System.Windows.Forms.CheckBox()
        Me.ManyPath = New System.Windows.Forms.TextBox()
        Me.ManyContent = New System.Windows.Forms.Label()
        Me.ManySize = New System.Windows.Forms.Label()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.ManyText = New System.Windows.Forms.Label()
        Me.TabImages = New System.Windows.Forms.ImageList(Me.components)
        Me.bOK = New System.Windows.Forms.Button()
        Me.bHelp = New System.Windows.Forms.Button()
        Me.bCan = New System.Windows.Forms.Button()
        Me.lSize = New System.Windows.Forms.TextBox()
        Me.bSize = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BackgroundSize = New System.ComponentModel.BackgroundWorker()
        Me.tmrSize = New System.Windows.Forms.Timer(Me.components)
        Me.tmrPop = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabC.SuspendLayout()
        Me.tabHard.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ProHard, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProHardBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HardPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabFloppy.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.FlopPicUse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlopPicFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FlopPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCD.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        CType(Me.OptPicUse, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptPicFree, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OptPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabFolder.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.FoldPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabFile.SuspendLayout()
        CType(Me.FilePic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TabMany.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabC
        '
        Me.TabC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabC.Controls.Add(Me.tabHard)
        Me.TabC.Controls.Add(Me.TabFloppy)
        Me.TabC.Controls.Add(Me.TabCD)
        Me.TabC.Controls.Add(Me.TabFolder)
        Me.TabC.Controls.Add(Me.TabFile)
        Me.TabC.Controls.Add(Me.TabMany)
        Me.TabC.ImageList = Me.TabImages
        Me.TabC.Location = New System.Drawing.Point(4, 6)
        Me.TabC.Multiline = True
        Me.TabC.Name = "TabC"
        Me.TabC.Padding = New System.Drawing.Point(10, 6)
        Me.TabC.SelectedIndex = 0
        Me.TabC.Size = New System.Drawing.Size(366, 410)
        Me.TabC.TabIndex = 33
        '
        'tabHard
        '
        Me.tabHard.Controls.Add(Me.bHardGetInfo)
        Me.tabHard.Controls.Add(Me.GroupBox2)
        Me.tabHard.Controls.Add(Me.GroupBox1)
        Me.tabHard.Controls.Add(Me.HardPic)
        Me.tabHard.Controls.Add(Me.HardLabel)
        Me.tabHard.Controls.Add(Me.hardFormat)
        Me.tabHard.Controls.Add(Me.hardType)
        Me.tabHard.Controls.Add(Me.Label25)
        Me.tabHard.Controls.Add(Me.Label26)
        Me.tabHard.Controls.Add(Me.Label27)
        Me.tabHard.Controls.Add(Me.HardTest)
        Me.tabHard.ImageIndex = 0
        Me.tabHard.Location = New System.Drawing.Point(4, 54)
        Me.tabHard.Name = "tabHard"
        Me.tabHard.Padding = New System.Windows.Forms.Padding(3)
        Me.tabHard.Size = New System.Drawing.Size(358, 352)
        Me.tabHard.TabIndex = 6
        Me.tabHard.Text = "Storage drive"
        Me.tabHard.UseVisualStyleBackColor = True
        '
        'bHardGetInfo
        '
        Me.bHardGetInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHardGetInfo.Location = New System.Drawing.Point(280, 9)
        Me.bHardGetInfo.Name = "bHardGetInfo"
        Me.bHardGetInfo.Size = New System.Drawing.Size(72, 23)
        Me.bHardGetInfo.TabIndex = 164
        Me.bHardGetInfo.Text = "GetInfo"
        Me.bHardGetInfo.UseVisualStyleBackColor = True
        Me.bHardGetInfo.Visible = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 257)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(346, 58)
        Me.GroupBox2.TabIndex = 163
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Tools"
        '
        'Button4
        '
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(142, 20)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(119, 23)
        Me.Button4.TabIndex = 83
        Me.Button4.Text = "Check disk..."
        Me.ToolTip.SetToolTip(Me.Button4, "Check for errors")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(15, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(119, 23)
        Me.Button2.TabIndex = 82
        Me.Button2.Text = "Defragment..."
        Me.ToolTip.SetToolTip(Me.Button2, "Defrag this volume")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ProHard)
        Me.GroupBox1.Controls.Add(Me.ProHardBack)
        Me.GroupBox1.Controls.Add(Me.hardlbl0used)
        Me.GroupBox1.Controls.Add(Me.hardlbl0Free)
        Me.GroupBox1.Controls.Add(Me.hardlbl0Total)
        Me.GroupBox1.Controls.Add(Me.HardPreTest)
        Me.GroupBox1.Controls.Add(Me.Label29)
        Me.GroupBox1.Controls.Add(Me.Label30)
        Me.GroupBox1.Controls.Add(Me.Label31)
        Me.GroupBox1.Location = New System.Drawing.Point(9, 136)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(343, 113)
        Me.GroupBox1.TabIndex = 162
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Disk size"
        '
        'ProHard
        '
        Me.ProHard.BackColor = System.Drawing.Color.GreenYellow
        Me.ProHard.BackgroundImage = My.Resources.Resources.GreenBack
        Me.ProHard.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ProHard.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ProHard.Location = New System.Drawing.Point(59, 18)
        Me.ProHard.Name = "ProHard"
        Me.ProHard.Size = New System.Drawing.Size(132, 9)
        Me.ProHard.TabIndex = 96
        Me.ProHard.TabStop = False
        '
        'ProHardBack
        '
        Me.ProHardBack.BackColor = System.Drawing.Color.Black
        Me.ProHardBack.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.ProHardBack.Location = New System.Drawing.Point(58, 17)
        Me.ProHardBack.Name = "ProHardBack"
        Me.ProHardBack.Size = New System.Drawing.Size(189, 12)
        Me.ProHardBack.TabIndex = 95
        Me.ProHardBack.TabStop = False
        '
        'hardlbl0used
        '
        Me.hardlbl0used.AutoSize = True
        Me.hardlbl0used.BackColor = System.Drawing.Color.Transparent
        Me.hardlbl0used.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hardlbl0used.ForeColor = System.Drawing.Color.Black
        Me.hardlbl0used.Location = New System.Drawing.Point(154, 89)
        Me.hardlbl0used.Name = "hardlbl0used"
        Me.hardlbl0used.Size = New System.Drawing.Size(93, 15)
        Me.hardlbl0used.TabIndex = 94
        Me.hardlbl0used.Text = "Total partitions"
        '
        'hardlbl0Free
        '
        Me.hardlbl0Free.AutoSize = True
        Me.hardlbl0Free.BackColor = System.Drawing.Color.Transparent
        Me.hardlbl0Free.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hardlbl0Free.ForeColor = System.Drawing.Color.Black
        Me.hardlbl0Free.Location = New System.Drawing.Point(154, 66)
        Me.hardlbl0Free.Name = "hardlbl0Free"
        Me.hardlbl0Free.Size = New System.Drawing.Size(65, 15)
        Me.hardlbl0Free.TabIndex = 93
        Me.hardlbl0Free.Text = "Free space"
        '
        'hardlbl0Total
        '
        Me.hardlbl0Total.AutoSize = True
        Me.hardlbl0Total.BackColor = System.Drawing.Color.Transparent
        Me.hardlbl0Total.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hardlbl0Total.ForeColor = System.Drawing.Color.Black
        Me.hardlbl0Total.Location = New System.Drawing.Point(154, 43)
        Me.hardlbl0Total.Name = "hardlbl0Total"
        Me.hardlbl0Total.Size = New System.Drawing.Size(80, 15)
        Me.hardlbl0Total.TabIndex = 92
        Me.hardlbl0Total.Text = "Total capacity"
        '
        'HardPreTest
        '
        Me.HardPreTest.AutoSize = True
        Me.HardPreTest.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HardPreTest.Location = New System.Drawing.Point(253, 14)
        Me.HardPreTest.Name = "HardPreTest"
        Me.HardPreTest.Size = New System.Drawing.Size(37, 15)
        Me.HardPreTest.TabIndex = 91
        Me.HardPreTest.Text = "100%"
        Me.HardPreTest.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(56, 89)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(69, 15)
        Me.Label29.TabIndex = 88
        Me.Label29.Text = "Used space"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.BackColor = System.Drawing.Color.Transparent
        Me.Label30.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(56, 66)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(65, 15)
        Me.Label30.TabIndex = 87
        Me.Label30.Text = "Free space"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(56, 43)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(85, 15)
        Me.Label31.TabIndex = 86
        Me.Label31.Text = "Total capacity"
        '
        'HardPic
        '
        Me.HardPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.HardPic.Location = New System.Drawing.Point(21, 9)
        Me.HardPic.Name = "HardPic"
        Me.HardPic.Size = New System.Drawing.Size(64, 38)
        Me.HardPic.TabIndex = 161
        Me.HardPic.TabStop = False
        '
        'HardLabel
        '
        Me.HardLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.HardLabel.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.HardLabel.Location = New System.Drawing.Point(113, 58)
        Me.HardLabel.Name = "HardLabel"
        Me.HardLabel.Size = New System.Drawing.Size(239, 23)
        Me.HardLabel.TabIndex = 160
        Me.HardLabel.Text = "Local Disk"
        Me.ToolTip.SetToolTip(Me.HardLabel, "Enter the new volume name here to change")
        '
        'hardFormat
        '
        Me.hardFormat.AutoSize = True
        Me.hardFormat.BackColor = System.Drawing.Color.Transparent
        Me.hardFormat.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hardFormat.ForeColor = System.Drawing.Color.Black
        Me.hardFormat.Location = New System.Drawing.Point(110, 111)
        Me.hardFormat.Name = "hardFormat"
        Me.hardFormat.Size = New System.Drawing.Size(67, 15)
        Me.hardFormat.TabIndex = 157
        Me.hardFormat.Text = "File format"
        '
        'hardType
        '
        Me.hardType.AutoSize = True
        Me.hardType.BackColor = System.Drawing.Color.Transparent
        Me.hardType.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hardType.ForeColor = System.Drawing.Color.Black
        Me.hardType.Location = New System.Drawing.Point(110, 88)
        Me.hardType.Name = "hardType"
        Me.hardType.Size = New System.Drawing.Size(32, 15)
        Me.hardType.TabIndex = 156
        Me.hardType.Text = "Type"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(6, 111)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(67, 15)
        Me.Label25.TabIndex = 152
        Me.Label25.Text = "File format"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(6, 88)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(32, 15)
        Me.Label26.TabIndex = 151
        Me.Label26.Text = "Type"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(6, 60)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(79, 15)
        Me.Label27.TabIndex = 150
        Me.Label27.Text = "Volume label"
        '
        'HardTest
        '
        Me.HardTest.AutoSize = True
        Me.HardTest.BackColor = System.Drawing.Color.Transparent
        Me.HardTest.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.HardTest.Location = New System.Drawing.Point(109, 14)
        Me.HardTest.Name = "HardTest"
        Me.HardTest.Size = New System.Drawing.Size(152, 23)
        Me.HardTest.TabIndex = 71
        Me.HardTest.Text = "Default repetition"
        '
        'TabFloppy
        '
        Me.TabFloppy.Controls.Add(Me.bFloppyGetinfo)
        Me.TabFloppy.Controls.Add(Me.GroupBox3)
        Me.TabFloppy.Controls.Add(Me.GroupBox4)
        Me.TabFloppy.Controls.Add(Me.FlopPic)
        Me.TabFloppy.Controls.Add(Me.FlopFormat)
        Me.TabFloppy.Controls.Add(Me.FlopType)
        Me.TabFloppy.Controls.Add(Me.Label28)
        Me.TabFloppy.Controls.Add(Me.Label32)
        Me.TabFloppy.Controls.Add(Me.FlopTest)
        Me.TabFloppy.ImageIndex = 1
        Me.TabFloppy.Location = New System.Drawing.Point(4, 54)
        Me.TabFloppy.Name = "TabFloppy"
        Me.TabFloppy.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFloppy.Size = New System.Drawing.Size(358, 352)
        Me.TabFloppy.TabIndex = 1
        Me.TabFloppy.Text = "Floppy Drive"
        Me.TabFloppy.UseVisualStyleBackColor = True
        '
        'bFloppyGetinfo
        '
        Me.bFloppyGetinfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFloppyGetinfo.Location = New System.Drawing.Point(280, 10)
        Me.bFloppyGetinfo.Name = "bFloppyGetinfo"
        Me.bFloppyGetinfo.Size = New System.Drawing.Size(72, 23)
        Me.bFloppyGetinfo.TabIndex = 174
        Me.bFloppyGetinfo.Text = "GetInfo"
        Me.bFloppyGetinfo.UseVisualStyleBackColor = True
        Me.bFloppyGetinfo.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.Button8)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 234)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(346, 58)
        Me.GroupBox3.TabIndex = 173
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Tools"
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button7.Location = New System.Drawing.Point(142, 20)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(119, 23)
        Me.Button7.TabIndex = 83
        Me.Button7.Text = "Check disk..."
        Me.ToolTip.SetToolTip(Me.Button7, "Check for errors")
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button8.Location = New System.Drawing.Point(17, 20)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(119, 23)
        Me.Button8.TabIndex = 82
        Me.Button8.Text = "Defragment..."
        Me.ToolTip.SetToolTip(Me.Button8, "Defrag this disk")
        Me.Button8.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.FlopPicUse)
        Me.GroupBox4.Controls.Add(Me.FlopPicFree)
        Me.GroupBox4.Controls.Add(Me.FlopUsed)
        Me.GroupBox4.Controls.Add(Me.FlopFree)
        Me.GroupBox4.Controls.Add(Me.FlopTotal)
        Me.GroupBox4.Controls.Add(Me.FlopPreTest)
        Me.GroupBox4.Controls.Add(Me.Label6)
        Me.GroupBox4.Controls.Add(Me.Label7)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Location = New System.Drawing.Point(9, 113)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(343, 113)
        Me.GroupBox4.TabIndex = 172
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Disk size"
        '
        'FlopPicUse
        '
        Me.FlopPicUse.BackColor = System.Drawing.Color.GreenYellow
        Me.FlopPicUse.BackgroundImage = My.Resources.Resources.GreenBack
        Me.FlopPicUse.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.FlopPicUse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.FlopPicUse.Location = New System.Drawing.Point(59, 18)
        Me.FlopPicUse.Name = "FlopPicUse"
        Me.FlopPicUse.Size = New System.Drawing.Size(132, 9)
        Me.FlopPicUse.TabIndex = 96
        Me.FlopPicUse.TabStop = False
        '
        'FlopPicFree
        '
        Me.FlopPicFree.BackColor = System.Drawing.Color.Black
        Me.FlopPicFree.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.FlopPicFree.Location = New System.Drawing.Point(58, 17)
        Me.FlopPicFree.Name = "FlopPicFree"
        Me.FlopPicFree.Size = New System.Drawing.Size(189, 12)
        Me.FlopPicFree.TabIndex = 95
        Me.FlopPicFree.TabStop = False
        '
        'FlopUsed
        '
        Me.FlopUsed.AutoSize = True
        Me.FlopUsed.BackColor = System.Drawing.Color.Transparent
        Me.FlopUsed.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlopUsed.ForeColor = System.Drawing.Color.Black
        Me.FlopUsed.Location = New System.Drawing.Point(154, 89)
        Me.FlopUsed.Name = "FlopUsed"
        Me.FlopUsed.Size = New System.Drawing.Size(93, 15)
        Me.FlopUsed.TabIndex = 94
        Me.FlopUsed.Text = "Total partitions"
        '
        'FlopFree
        '
        Me.FlopFree.AutoSize = True
        Me.FlopFree.BackColor = System.Drawing.Color.Transparent
        Me.FlopFree.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlopFree.ForeColor = System.Drawing.Color.Black
        Me.FlopFree.Location = New System.Drawing.Point(154, 66)
        Me.FlopFree.Name = "FlopFree"
        Me.FlopFree.Size = New System.Drawing.Size(65, 15)
        Me.FlopFree.TabIndex = 93
        Me.FlopFree.Text = "Free space"
        '
        'FlopTotal
        '
        Me.FlopTotal.AutoSize = True
        Me.FlopTotal.BackColor = System.Drawing.Color.Transparent
        Me.FlopTotal.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlopTotal.ForeColor = System.Drawing.Color.Black
        Me.FlopTotal.Location = New System.Drawing.Point(154, 43)
        Me.FlopTotal.Name = "FlopTotal"
        Me.FlopTotal.Size = New System.Drawing.Size(80, 15)
        Me.FlopTotal.TabIndex = 92
        Me.FlopTotal.Text = "Total capacity"
        '
        'FlopPreTest
        '
        Me.FlopPreTest.AutoSize = True
        Me.FlopPreTest.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlopPreTest.Location = New System.Drawing.Point(253, 14)
        Me.FlopPreTest.Name = "FlopPreTest"
        Me.FlopPreTest.Size = New System.Drawing.Size(37, 15)
        Me.FlopPreTest.TabIndex = 91
        Me.FlopPreTest.Text = "100%"
        Me.FlopPreTest.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(56, 89)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(69, 15)
        Me.Label6.TabIndex = 88
        Me.Label6.Text = "Used space"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(56, 66)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(65, 15)
        Me.Label7.TabIndex = 87
        Me.Label7.Text = "Free space"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(56, 43)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(85, 15)
        Me.Label8.TabIndex = 86
        Me.Label8.Text = "Total capacity"
        '
        'FlopPic
        '
        Me.FlopPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.FlopPic.Location = New System.Drawing.Point(21, 10)
        Me.FlopPic.Name = "FlopPic"
        Me.FlopPic.Size = New System.Drawing.Size(64, 38)
        Me.FlopPic.TabIndex = 171
        Me.FlopPic.TabStop = False
        '
        'FlopFormat
        '
        Me.FlopFormat.AutoSize = True
        Me.FlopFormat.BackColor = System.Drawing.Color.Transparent
        Me.FlopFormat.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlopFormat.ForeColor = System.Drawing.Color.Black
        Me.FlopFormat.Location = New System.Drawing.Point(110, 88)
        Me.FlopFormat.Name = "FlopFormat"
        Me.FlopFormat.Size = New System.Drawing.Size(67, 15)
        Me.FlopFormat.TabIndex = 169
        Me.FlopFormat.Text = "File format"
        '
        'FlopType
        '
        Me.FlopType.AutoSize = True
        Me.FlopType.BackColor = System.Drawing.Color.Transparent
        Me.FlopType.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlopType.ForeColor = System.Drawing.Color.Black
        Me.FlopType.Location = New System.Drawing.Point(110, 65)
        Me.FlopType.Name = "FlopType"
        Me.FlopType.Size = New System.Drawing.Size(32, 15)
        Me.FlopType.TabIndex = 168
        Me.FlopType.Text = "Type"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(6, 88)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(67, 15)
        Me.Label28.TabIndex = 167
        Me.Label28.Text = "File format"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(6, 65)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(32, 15)
        Me.Label32.TabIndex = 166
        Me.Label32.Text = "Type"
        '
        'FlopTest
        '
        Me.FlopTest.AutoSize = True
        Me.FlopTest.BackColor = System.Drawing.Color.Transparent
        Me.FlopTest.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FlopTest.Location = New System.Drawing.Point(109, 15)
        Me.FlopTest.Name = "FlopTest"
        Me.FlopTest.Size = New System.Drawing.Size(152, 23)
        Me.FlopTest.TabIndex = 164
        Me.FlopTest.Text = "Default repetition"
        '
        'TabCD
        '
        Me.TabCD.Controls.Add(Me.bCDGetIndo)
        Me.TabCD.Controls.Add(Me.GroupBox6)
        Me.TabCD.Controls.Add(Me.OptPic)
        Me.TabCD.Controls.Add(Me.OptLabel)
        Me.TabCD.Controls.Add(Me.OptFormat)
        Me.TabCD.Controls.Add(Me.OptType)
        Me.TabCD.Controls.Add(Me.Label37)
        Me.TabCD.Controls.Add(Me.Label38)
        Me.TabCD.Controls.Add(Me.Label39)
        Me.TabCD.Controls.Add(Me.OptTest)
        Me.TabCD.ImageIndex = 2
        Me.TabCD.Location = New System.Drawing.Point(4, 54)
        Me.TabCD.Name = "TabCD"
        Me.TabCD.Padding = New System.Windows.Forms.Padding(3)
        Me.TabCD.Size = New System.Drawing.Size(358, 352)
        Me.TabCD.TabIndex = 2
        Me.TabCD.Text = "Optical drive"
        Me.TabCD.UseVisualStyleBackColor = True
        '
        'bCDGetIndo
        '
        Me.bCDGetIndo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCDGetIndo.Location = New System.Drawing.Point(280, 10)
        Me.bCDGetIndo.Name = "bCDGetIndo"
        Me.bCDGetIndo.Size = New System.Drawing.Size(72, 23)
        Me.bCDGetIndo.TabIndex = 183
        Me.bCDGetIndo.Text = "GetInfo"
        Me.bCDGetIndo.UseVisualStyleBackColor = True
        Me.bCDGetIndo.Visible = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.OptPicUse)
        Me.GroupBox6.Controls.Add(Me.OptPicFree)
        Me.GroupBox6.Controls.Add(Me.OptUsed)
        Me.GroupBox6.Controls.Add(Me.OptFree)
        Me.GroupBox6.Controls.Add(Me.OptTotal)
        Me.GroupBox6.Controls.Add(Me.OptPreText)
        Me.GroupBox6.Controls.Add(Me.Label14)
        Me.GroupBox6.Controls.Add(Me.Label15)
        Me.GroupBox6.Controls.Add(Me.Label16)
        Me.GroupBox6.Location = New System.Drawing.Point(9, 137)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(343, 113)
        Me.GroupBox6.TabIndex = 182
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "Disk size"
        '
        'OptPicUse
        '
        Me.OptPicUse.BackColor = System.Drawing.Color.GreenYellow
        Me.OptPicUse.BackgroundImage = My.Resources.Resources.GreenBack
        Me.OptPicUse.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.OptPicUse.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.OptPicUse.Location = New System.Drawing.Point(59, 18)
        Me.OptPicUse.Name = "OptPicUse"
        Me.OptPicUse.Size = New System.Drawing.Size(132, 9)
        Me.OptPicUse.TabIndex = 96
        Me.OptPicUse.TabStop = False
        '
        'OptPicFree
        '
        Me.OptPicFree.BackColor = System.Drawing.Color.Black
        Me.OptPicFree.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.OptPicFree.Location = New System.Drawing.Point(58, 17)
        Me.OptPicFree.Name = "OptPicFree"
        Me.OptPicFree.Size = New System.Drawing.Size(189, 12)
        Me.OptPicFree.TabIndex = 95
        Me.OptPicFree.TabStop = False
        '
        'OptUsed
        '
        Me.OptUsed.AutoSize = True
        Me.OptUsed.BackColor = System.Drawing.Color.Transparent
        Me.OptUsed.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptUsed.ForeColor = System.Drawing.Color.Black
        Me.OptUsed.Location = New System.Drawing.Point(154, 89)
        Me.OptUsed.Name = "OptUsed"
        Me.OptUsed.Size = New System.Drawing.Size(93, 15)
        Me.OptUsed.TabIndex = 94
        Me.OptUsed.Text = "Total partitions"
        '
        'OptFree
        '
        Me.OptFree.AutoSize = True
        Me.OptFree.BackColor = System.Drawing.Color.Transparent
        Me.OptFree.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptFree.ForeColor = System.Drawing.Color.Black
        Me.OptFree.Location = New System.Drawing.Point(154, 66)
        Me.OptFree.Name = "OptFree"
        Me.OptFree.Size = New System.Drawing.Size(65, 15)
        Me.OptFree.TabIndex = 93
        Me.OptFree.Text = "Free space"
        '
        'OptTotal
        '
        Me.OptTotal.AutoSize = True
        Me.OptTotal.BackColor = System.Drawing.Color.Transparent
        Me.OptTotal.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptTotal.ForeColor = System.Drawing.Color.Black
        Me.OptTotal.Location = New System.Drawing.Point(154, 43)
        Me.OptTotal.Name = "OptTotal"
        Me.OptTotal.Size = New System.Drawing.Size(80, 15)
        Me.OptTotal.TabIndex = 92
        Me.OptTotal.Text = "Total capacity"
        '
        'OptPreText
        '
        Me.OptPreText.AutoSize = True
        Me.OptPreText.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptPreText.Location = New System.Drawing.Point(253, 14)
        Me.OptPreText.Name = "OptPreText"
        Me.OptPreText.Size = New System.Drawing.Size(37, 15)
        Me.OptPreText.TabIndex = 91
        Me.OptPreText.Text = "100%"
        Me.OptPreText.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Black
        Me.Label14.Location = New System.Drawing.Point(56, 89)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(69, 15)
        Me.Label14.TabIndex = 88
        Me.Label14.Text = "Used space"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(56, 66)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(65, 15)
        Me.Label15.TabIndex = 87
        Me.Label15.Text = "Free space"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.Transparent
        Me.Label16.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(56, 43)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(85, 15)
        Me.Label16.TabIndex = 86
        Me.Label16.Text = "Total capacity"
        '
        'OptPic
        '
        Me.OptPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.OptPic.Location = New System.Drawing.Point(21, 10)
        Me.OptPic.Name = "OptPic"
        Me.OptPic.Size = New System.Drawing.Size(64, 38)
        Me.OptPic.TabIndex = 181
        Me.OptPic.TabStop = False
        '
        'OptLabel
        '
        Me.OptLabel.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.OptLabel.BackColor = System.Drawing.SystemColors.Window
        Me.OptLabel.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.OptLabel.Location = New System.Drawing.Point(113, 59)
        Me.OptLabel.Name = "OptLabel"
        Me.OptLabel.ReadOnly = True
        Me.OptLabel.Size = New System.Drawing.Size(239, 23)
        Me.OptLabel.TabIndex = 180
        Me.OptLabel.Text = "Floppy"
        '
        'OptFormat
        '
        Me.OptFormat.AutoSize = True
        Me.OptFormat.BackColor = System.Drawing.Color.Transparent
        Me.OptFormat.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptFormat.ForeColor = System.Drawing.Color.Black
        Me.OptFormat.Location = New System.Drawing.Point(110, 112)
        Me.OptFormat.Name = "OptFormat"
        Me.OptFormat.Size = New System.Drawing.Size(67, 15)
        Me.OptFormat.TabIndex = 179
        Me.OptFormat.Text = "File format"
        '
        'OptType
        '
        Me.OptType.AutoSize = True
        Me.OptType.BackColor = System.Drawing.Color.Transparent
        Me.OptType.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptType.ForeColor = System.Drawing.Color.Black
        Me.OptType.Location = New System.Drawing.Point(110, 89)
        Me.OptType.Name = "OptType"
        Me.OptType.Size = New System.Drawing.Size(32, 15)
        Me.OptType.TabIndex = 178
        Me.OptType.Text = "Type"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Location = New System.Drawing.Point(6, 112)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(67, 15)
        Me.Label37.TabIndex = 177
        Me.Label37.Text = "File format"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.Location = New System.Drawing.Point(6, 89)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(32, 15)
        Me.Label38.TabIndex = 176
        Me.Label38.Text = "Type"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.Black
        Me.Label39.Location = New System.Drawing.Point(6, 61)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(79, 15)
        Me.Label39.TabIndex = 175
        Me.Label39.Text = "Volume label"
        '
        'OptTest
        '
        Me.OptTest.AutoSize = True
        Me.OptTest.BackColor = System.Drawing.Color.Transparent
        Me.OptTest.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.OptTest.Location = New System.Drawing.Point(109, 15)
        Me.OptTest.Name = "OptTest"
        Me.OptTest.Size = New System.Drawing.Size(152, 23)
        Me.OptTest.TabIndex = 174
        Me.OptTest.Text = "Default repetition"
        '
        'TabFolder
        '
        Me.TabFolder.Controls.Add(Me.bFolderGetInfo)
        Me.TabFolder.Controls.Add(Me.GroupBox8)
        Me.TabFolder.Controls.Add(Me.FoldModified)
        Me.TabFolder.Controls.Add(Me.Label45)
        Me.TabFolder.Controls.Add(Me.FoldAccesed)
        Me.TabFolder.Controls.Add(Me.FoldCreated)
        Me.TabFolder.Controls.Add(Me.Label42)
        Me.TabFolder.Controls.Add(Me.Label43)
        Me.TabFolder.Controls.Add(Me.GroupBox5)
        Me.TabFolder.Controls.Add(Me.FoldPic)
        Me.TabFolder.Controls.Add(Me.FoldPath)
        Me.TabFolder.Controls.Add(Me.FoldContent)
        Me.TabFolder.Controls.Add(Me.FoldSize)
        Me.TabFolder.Controls.Add(Me.Label49)
        Me.TabFolder.Controls.Add(Me.Label50)
        Me.TabFolder.Controls.Add(Me.Label51)
        Me.TabFolder.Controls.Add(Me.FoldText)
        Me.TabFolder.ImageIndex = 3
        Me.TabFolder.Location = New System.Drawing.Point(4, 54)
        Me.TabFolder.Name = "TabFolder"
        Me.TabFolder.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFolder.Size = New System.Drawing.Size(358, 352)
        Me.TabFolder.TabIndex = 3
        Me.TabFolder.Text = "Folder"
        Me.TabFolder.UseVisualStyleBackColor = True
        '
        'bFolderGetInfo
        '
        Me.bFolderGetInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFolderGetInfo.Location = New System.Drawing.Point(277, 93)
        Me.bFolderGetInfo.Name = "bFolderGetInfo"
        Me.bFolderGetInfo.Size = New System.Drawing.Size(72, 23)
        Me.bFolderGetInfo.TabIndex = 184
        Me.bFolderGetInfo.Text = "GetInfo"
        Me.bFolderGetInfo.UseVisualStyleBackColor = True
        Me.bFolderGetInfo.Visible = False
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.FoldSystem)
        Me.GroupBox8.Controls.Add(Me.FoldHid)
        Me.GroupBox8.Controls.Add(Me.FoldReadOnly)
        Me.GroupBox8.Location = New System.Drawing.Point(3, 227)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(346, 54)
        Me.GroupBox8.TabIndex = 180
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Attributes"
        '
        'FoldSystem
        '
        Me.FoldSystem.AutoSize = True
        Me.FoldSystem.Location = New System.Drawing.Point(210, 19)
        Me.FoldSystem.Name = "FoldSystem"
        Me.FoldSystem.Size = New System.Drawing.Size(73, 17)
        Me.FoldSystem.TabIndex = 4
        Me.FoldSystem.Text = "As system"
        Me.ToolTip.SetToolTip(Me.FoldSystem, "Mark as system items")
        Me.FoldSystem.UseVisualStyleBackColor = True
        '
        'FoldHid
        '
        Me.FoldHid.AutoSize = True
        Me.FoldHid.Location = New System.Drawing.Point(9, 19)
        Me.FoldHid.Name = "FoldHid"
        Me.FoldHid.Size = New System.Drawing.Size(73, 17)
        Me.FoldHid.TabIndex = 3
        Me.FoldHid.Text = "As hidden"
        Me.ToolTip.SetToolTip(Me.FoldHid, "Mark as hidden items")
        Me.FoldHid.UseVisualStyleBackColor = True
        '
        'FoldReadOnly
        '
        Me.FoldReadOnly.AutoSize = True
        Me.FoldReadOnly.Location = New System.Drawing.Point(104, 19)
        Me.FoldReadOnly.Name = "FoldReadOnly"
        Me.FoldReadOnly.Size = New System.Drawing.Size(84, 17)
        Me.FoldReadOnly.TabIndex = 2
        Me.FoldReadOnly.Text = "As read only"
        Me.ToolTip.SetToolTip(Me.FoldReadOnly, "Mark as read only items")
        Me.FoldReadOnly.UseVisualStyleBackColor = True
        '
        'FoldModified
        '
        Me.FoldModified.AutoSize = True
        Me.FoldModified.BackColor = System.Drawing.Color.Transparent
        Me.FoldModified.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoldModified.ForeColor = System.Drawing.Color.Black
        Me.FoldModified.Location = New System.Drawing.Point(107, 199)
        Me.FoldModified.Name = "FoldModified"
        Me.FoldModified.Size = New System.Drawing.Size(57, 15)
        Me.FoldModified.TabIndex = 179
        Me.FoldModified.Text = "Modified"
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.BackColor = System.Drawing.Color.Transparent
        Me.Label45.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.Black
        Me.Label45.Location = New System.Drawing.Point(3, 199)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(57, 15)
        Me.Label45.TabIndex = 178
        Me.Label45.Text = "Modified"
        '
        'FoldAccesed
        '
        Me.FoldAccesed.AutoSize = True
        Me.FoldAccesed.BackColor = System.Drawing.Color.Transparent
        Me.FoldAccesed.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoldAccesed.ForeColor = System.Drawing.Color.Black
        Me.FoldAccesed.Location = New System.Drawing.Point(107, 175)
        Me.FoldAccesed.Name = "FoldAccesed"
        Me.FoldAccesed.Size = New System.Drawing.Size(57, 15)
        Me.FoldAccesed.TabIndex = 177
        Me.FoldAccesed.Text = "Accessed"
        '
        'FoldCreated
        '
        Me.FoldCreated.AutoSize = True
        Me.FoldCreated.BackColor = System.Drawing.Color.Transparent
        Me.FoldCreated.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoldCreated.ForeColor = System.Drawing.Color.Black
        Me.FoldCreated.Location = New System.Drawing.Point(107, 152)
        Me.FoldCreated.Name = "FoldCreated"
        Me.FoldCreated.Size = New System.Drawing.Size(49, 15)
        Me.FoldCreated.TabIndex = 176
        Me.FoldCreated.Text = "Created"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.BackColor = System.Drawing.Color.Transparent
        Me.Label42.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.ForeColor = System.Drawing.Color.Black
        Me.Label42.Location = New System.Drawing.Point(3, 175)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(57, 15)
        Me.Label42.TabIndex = 175
        Me.Label42.Text = "Accessed"
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.BackColor = System.Drawing.Color.Transparent
        Me.Label43.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.Black
        Me.Label43.Location = New System.Drawing.Point(3, 152)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(49, 15)
        Me.Label43.TabIndex = 174
        Me.Label43.Text = "Created"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Button9)
        Me.GroupBox5.Controls.Add(Me.Button10)
        Me.GroupBox5.Location = New System.Drawing.Point(3, 287)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(346, 57)
        Me.GroupBox5.TabIndex = 173
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "Tools"
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.ImageIndex = 0
        Me.Button9.ImageList = Me.MyImages
        Me.Button9.Location = New System.Drawing.Point(17, 20)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(154, 23)
        Me.Button9.TabIndex = 84
        Me.Button9.Text = "Change icon.."
        Me.ToolTip.SetToolTip(Me.Button9, "Change icon of this folder")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'MyImages
        '
        Me.MyImages.ImageStream = CType(resources.GetObject("MyImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MyImages.TransparentColor = System.Drawing.Color.Transparent
        Me.MyImages.Images.SetKeyName(0, "max2.ico")
        Me.MyImages.Images.SetKeyName(1, "Pic.ico")
        '
        'Button10
        '
        Me.Button10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button10.ImageIndex = 1
        Me.Button10.ImageList = Me.MyImages
        Me.Button10.Location = New System.Drawing.Point(181, 20)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(154, 23)
        Me.Button10.TabIndex = 83
        Me.Button10.Text = "Change background..."
        Me.ToolTip.SetToolTip(Me.Button10, "Change background picture of the folder")
        Me.Button10.UseVisualStyleBackColor = True
        '
        'FoldPic
        '
        Me.FoldPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.FoldPic.Location = New System.Drawing.Point(6, 6)
        Me.FoldPic.Name = "FoldPic"
        Me.FoldPic.Size = New System.Drawing.Size(64, 51)
        Me.FoldPic.TabIndex = 171
        Me.FoldPic.TabStop = False
        '
        'FoldPath
        '
        Me.FoldPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FoldPath.BackColor = System.Drawing.SystemColors.Window
        Me.FoldPath.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.FoldPath.Location = New System.Drawing.Point(110, 60)
        Me.FoldPath.Name = "FoldPath"
        Me.FoldPath.ReadOnly = True
        Me.FoldPath.Size = New System.Drawing.Size(239, 23)
        Me.FoldPath.TabIndex = 170
        Me.FoldPath.Text = "Unknown"
        '
        'FoldContent
        '
        Me.FoldContent.AutoSize = True
        Me.FoldContent.BackColor = System.Drawing.Color.Transparent
        Me.FoldContent.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoldContent.ForeColor = System.Drawing.Color.Black
        Me.FoldContent.Location = New System.Drawing.Point(107, 129)
        Me.FoldContent.Name = "FoldContent"
        Me.FoldContent.Size = New System.Drawing.Size(49, 15)
        Me.FoldContent.TabIndex = 169
        Me.FoldContent.Text = "0 file(s)"
        '
        'FoldSize
        '
        Me.FoldSize.AutoSize = True
        Me.FoldSize.BackColor = System.Drawing.Color.Transparent
        Me.FoldSize.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoldSize.ForeColor = System.Drawing.Color.DarkGreen
        Me.FoldSize.Location = New System.Drawing.Point(106, 93)
        Me.FoldSize.Name = "FoldSize"
        Me.FoldSize.Size = New System.Drawing.Size(17, 19)
        Me.FoldSize.TabIndex = 168
        Me.FoldSize.Text = "0"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label49.ForeColor = System.Drawing.Color.Black
        Me.Label49.Location = New System.Drawing.Point(3, 129)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(49, 15)
        Me.Label49.TabIndex = 167
        Me.Label49.Text = "Content"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.BackColor = System.Drawing.Color.Transparent
        Me.Label50.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label50.ForeColor = System.Drawing.Color.Black
        Me.Label50.Location = New System.Drawing.Point(3, 97)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(28, 15)
        Me.Label50.TabIndex = 166
        Me.Label50.Text = "Size"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(3, 62)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(70, 15)
        Me.Label51.TabIndex = 165
        Me.Label51.Text = "Folder path"
        '
        'FoldText
        '
        Me.FoldText.BackColor = System.Drawing.Color.Transparent
        Me.FoldText.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FoldText.Location = New System.Drawing.Point(74, 3)
        Me.FoldText.Name = "FoldText"
        Me.FoldText.Size = New System.Drawing.Size(278, 54)
        Me.FoldText.TabIndex = 164
        Me.FoldText.Text = "Default repetition" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "k"
        Me.FoldText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TabFile
        '
        Me.TabFile.Controls.Add(Me.bFileGetInfo)
        Me.TabFile.Controls.Add(Me.FilePic)
        Me.TabFile.Controls.Add(Me.FileText)
        Me.TabFile.Controls.Add(Me.GroupBox7)
        Me.TabFile.Controls.Add(Me.FileModifd)
        Me.TabFile.Controls.Add(Me.Label19)
        Me.TabFile.Controls.Add(Me.FileAccesed)
        Me.TabFile.Controls.Add(Me.FileCreated)
        Me.TabFile.Controls.Add(Me.Label22)
        Me.TabFile.Controls.Add(Me.Label23)
        Me.TabFile.Controls.Add(Me.GroupBox9)
        Me.TabFile.Controls.Add(Me.FilePath)
        Me.TabFile.Controls.Add(Me.FileType)
        Me.TabFile.Controls.Add(Me.FileSize)
        Me.TabFile.Controls.Add(Me.Label54)
        Me.TabFile.Controls.Add(Me.Label55)
        Me.TabFile.Controls.Add(Me.Label56)
        Me.TabFile.ImageIndex = 4
        Me.TabFile.Location = New System.Drawing.Point(4, 54)
        Me.TabFile.Name = "TabFile"
        Me.TabFile.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFile.Size = New System.Drawing.Size(358, 352)
        Me.TabFile.TabIndex = 4
        Me.TabFile.Text = "File"
        Me.TabFile.UseVisualStyleBackColor = True
        '
        'bFileGetInfo
        '
        Me.bFileGetInfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFileGetInfo.Location = New System.Drawing.Point(277, 94)
        Me.bFileGetInfo.Name = "bFileGetInfo"
        Me.bFileGetInfo.Size = New System.Drawing.Size(72, 23)
        Me.bFileGetInfo.TabIndex = 199
        Me.bFileGetInfo.Text = "GetInfo"
        Me.bFileGetInfo.UseVisualStyleBackColor = True
        Me.bFileGetInfo.Visible = False
        '
        'FilePic
        '
        Me.FilePic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.FilePic.Location = New System.Drawing.Point(6, 6)
        Me.FilePic.Name = "FilePic"
        Me.FilePic.Size = New System.Drawing.Size(64, 51)
        Me.FilePic.TabIndex = 198
        Me.FilePic.TabStop = False
        '
        'FileText
        '
        Me.FileText.BackColor = System.Drawing.Color.Transparent
        Me.FileText.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileText.Location = New System.Drawing.Point(74, 4)
        Me.FileText.Name = "FileText"
        Me.FileText.Size = New System.Drawing.Size(275, 54)
        Me.FileText.TabIndex = 197
        Me.FileText.Text = "Default repetition" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "k"
        Me.FileText.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.FileSystem)
        Me.GroupBox7.Controls.Add(Me.FileHiddn)
        Me.GroupBox7.Controls.Add(Me.FileReadOnly)
        Me.GroupBox7.Location = New System.Drawing.Point(3, 228)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(346, 54)
        Me.GroupBox7.TabIndex = 196
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Attributes"
        '
        'FileSystem
        '
        Me.FileSystem.AutoSize = True
        Me.FileSystem.Location = New System.Drawing.Point(210, 19)
        Me.FileSystem.Name = "FileSystem"
        Me.FileSystem.Size = New System.Drawing.Size(73, 17)
        Me.FileSystem.TabIndex = 4
        Me.FileSystem.Text = "As system"
        Me.ToolTip.SetToolTip(Me.FileSystem, "mar as system item")
        Me.FileSystem.UseVisualStyleBackColor = True
        '
        'FileHiddn
        '
        Me.FileHiddn.AutoSize = True
        Me.FileHiddn.Location = New System.Drawing.Point(9, 19)
        Me.FileHiddn.Name = "FileHiddn"
        Me.FileHiddn.Size = New System.Drawing.Size(73, 17)
        Me.FileHiddn.TabIndex = 3
        Me.FileHiddn.Text = "As hidden"
        Me.ToolTip.SetToolTip(Me.FileHiddn, "Mark as hidden item")
        Me.FileHiddn.UseVisualStyleBackColor = True
        '
        'FileReadOnly
        '
        Me.FileReadOnly.AutoSize = True
        Me.FileReadOnly.Location = New System.Drawing.Point(104, 19)
        Me.FileReadOnly.Name = "FileReadOnly"
        Me.FileReadOnly.Size = New System.Drawing.Size(84, 17)
        Me.FileReadOnly.TabIndex = 2
        Me.FileReadOnly.Text = "As read only"
        Me.ToolTip.SetToolTip(Me.FileReadOnly, "Mark as read only item")
        Me.FileReadOnly.UseVisualStyleBackColor = True
        '
        'FileModifd
        '
        Me.FileModifd.AutoSize = True
        Me.FileModifd.BackColor = System.Drawing.Color.Transparent
        Me.FileModifd.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileModifd.ForeColor = System.Drawing.Color.Black
        Me.FileModifd.Location = New System.Drawing.Point(107, 200)
        Me.FileModifd.Name = "FileModifd"
        Me.FileModifd.Size = New System.Drawing.Size(57, 15)
        Me.FileModifd.TabIndex = 195
        Me.FileModifd.Text = "Modified"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(3, 200)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(57, 15)
        Me.Label19.TabIndex = 194
        Me.Label19.Text = "Modified"
        '
        'FileAccesed
        '
        Me.FileAccesed.AutoSize = True
        Me.FileAccesed.BackColor = System.Drawing.Color.Transparent
        Me.FileAccesed.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileAccesed.ForeColor = System.Drawing.Color.Black
        Me.FileAccesed.Location = New System.Drawing.Point(107, 176)
        Me.FileAccesed.Name = "FileAccesed"
        Me.FileAccesed.Size = New System.Drawing.Size(57, 15)
        Me.FileAccesed.TabIndex = 193
        Me.FileAccesed.Text = "Accessed"
        '
        'FileCreated
        '
        Me.FileCreated.AutoSize = True
        Me.FileCreated.BackColor = System.Drawing.Color.Transparent
        Me.FileCreated.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileCreated.ForeColor = System.Drawing.Color.Black
        Me.FileCreated.Location = New System.Drawing.Point(107, 153)
        Me.FileCreated.Name = "FileCreated"
        Me.FileCreated.Size = New System.Drawing.Size(49, 15)
        Me.FileCreated.TabIndex = 192
        Me.FileCreated.Text = "Created"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(3, 176)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(57, 15)
        Me.Label22.TabIndex = 191
        Me.Label22.Text = "Accessed"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(3, 153)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(49, 15)
        Me.Label23.TabIndex = 190
        Me.Label23.Text = "Created"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Button1)
        Me.GroupBox9.Location = New System.Drawing.Point(3, 288)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(346, 57)
        Me.GroupBox9.TabIndex = 189
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "Tools"
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(17, 20)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(119, 23)
        Me.Button1.TabIndex = 84
        Me.Button1.Text = "Open with.."
        Me.ToolTip.SetToolTip(Me.Button1, "Open with a different program")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'FilePath
        '
        Me.FilePath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.FilePath.BackColor = System.Drawing.SystemColors.Window
        Me.FilePath.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.FilePath.Location = New System.Drawing.Point(110, 61)
        Me.FilePath.Name = "FilePath"
        Me.FilePath.ReadOnly = True
        Me.FilePath.Size = New System.Drawing.Size(239, 23)
        Me.FilePath.TabIndex = 187
        Me.FilePath.Text = "Unknown"
        '
        'FileType
        '
        Me.FileType.AutoSize = True
        Me.FileType.BackColor = System.Drawing.Color.Transparent
        Me.FileType.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileType.ForeColor = System.Drawing.Color.Black
        Me.FileType.Location = New System.Drawing.Point(107, 130)
        Me.FileType.Name = "FileType"
        Me.FileType.Size = New System.Drawing.Size(58, 15)
        Me.FileType.TabIndex = 186
        Me.FileType.Text = "Unknown"
        '
        'FileSize
        '
        Me.FileSize.AutoSize = True
        Me.FileSize.BackColor = System.Drawing.Color.Transparent
        Me.FileSize.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FileSize.ForeColor = System.Drawing.Color.DarkGreen
        Me.FileSize.Location = New System.Drawing.Point(106, 94)
        Me.FileSize.Name = "FileSize"
        Me.FileSize.Size = New System.Drawing.Size(17, 19)
        Me.FileSize.TabIndex = 185
        Me.FileSize.Text = "0"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Location = New System.Drawing.Point(3, 130)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(32, 15)
        Me.Label54.TabIndex = 184
        Me.Label54.Text = "Type"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.BackColor = System.Drawing.Color.Transparent
        Me.Label55.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.Color.Black
        Me.Label55.Location = New System.Drawing.Point(3, 98)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(28, 15)
        Me.Label55.TabIndex = 183
        Me.Label55.Text = "Size"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.BackColor = System.Drawing.Color.Transparent
        Me.Label56.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.Black
        Me.Label56.Location = New System.Drawing.Point(3, 63)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(55, 15)
        Me.Label56.TabIndex = 182
        Me.Label56.Text = "File path"
        '
        'TabMany
        '
        Me.TabMany.Controls.Add(Me.bManyGetinfo)
        Me.TabMany.Controls.Add(Me.ManyList)
        Me.TabMany.Controls.Add(Me.GroupBox10)
        Me.TabMany.Controls.Add(Me.ManyPath)
        Me.TabMany.Controls.Add(Me.ManyContent)
        Me.TabMany.Controls.Add(Me.ManySize)
        Me.TabMany.Controls.Add(Me.Label66)
        Me.TabMany.Controls.Add(Me.Label67)
        Me.TabMany.Controls.Add(Me.Label68)
        Me.TabMany.Controls.Add(Me.ManyText)
        Me.TabMany.ImageIndex = 5
        Me.TabMany.Location = New System.Drawing.Point(4, 54)
        Me.TabMany.Name = "TabMany"
        Me.TabMany.Padding = New System.Windows.Forms.Padding(3)
        Me.TabMany.Size = New System.Drawing.Size(358, 352)
        Me.TabMany.TabIndex = 5
        Me.TabMany.Text = "Many"
        Me.TabMany.UseVisualStyleBackColor = True
        '
        'bManyGetinfo
        '
        Me.bManyGetinfo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bManyGetinfo.Location = New System.Drawing.Point(277, 225)
        Me.bManyGetinfo.Name = "bManyGetinfo"
        Me.bManyGetinfo.Size = New System.Drawing.Size(72, 23)
        Me.bManyGetinfo.TabIndex = 214
        Me.bManyGetinfo.Text = "GetInfo"
        Me.bManyGetinfo.UseVisualStyleBackColor = True
        Me.bManyGetinfo.Visible = False
        '
        'ManyList
        '
        Me.ManyList.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManyList.FormattingEnabled = True
        Me.ManyList.HorizontalScrollbar = True
        Me.ManyList.ItemHeight = 15
        Me.ManyList.Location = New System.Drawing.Point(12, 39)
        Me.ManyList.Name = "ManyList"
        Me.ManyList.Size = New System.Drawing.Size(337, 139)
        Me.ManyList.TabIndex = 213
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.ManySystem)
        Me.GroupBox10.Controls.Add(Me.ManyHiddn)
        Me.GroupBox10.Controls.Add(Me.ManyReadOnly)
        Me.GroupBox10.Location = New System.Drawing.Point(3, 278)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(346, 54)
        Me.GroupBox10.TabIndex = 212
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Attributes"
        '
        'ManySystem
        '
        Me.ManySystem.AutoSize = True
        Me.ManySystem.Location = New System.Drawing.Point(210, 19)
        Me.ManySystem.Name = "ManySystem"
        Me.ManySystem.Size = New System.Drawing.Size(73, 17)
        Me.ManySystem.TabIndex = 4
        Me.ManySystem.Text = "As system"
        Me.ToolTip.SetToolTip(Me.ManySystem, "Mark as system item")
        Me.ManySystem.UseVisualStyleBackColor = True
        '
        'ManyHiddn
        '
        Me.ManyHiddn.AutoSize = True
        Me.ManyHiddn.Location = New System.Drawing.Point(9, 19)
        Me.ManyHiddn.Name = "ManyHiddn"
        Me.ManyHiddn.Size = New System.Drawing.Size(73, 17)
        Me.ManyHiddn.TabIndex = 3
        Me.ManyHiddn.Text = "As hidden"
        Me.ToolTip.SetToolTip(Me.ManyHiddn, "Mark as hidden item")
        Me.ManyHiddn.UseVisualStyleBackColor = True
        '
        'ManyReadOnly
        '
        Me.ManyReadOnly.AutoSize = True
        Me.ManyReadOnly.Location = New System.Drawing.Point(104, 19)
        Me.ManyReadOnly.Name = "ManyReadOnly"
        Me.ManyReadOnly.Size = New System.Drawing.Size(84, 17)
        Me.ManyReadOnly.TabIndex = 2
        Me.ManyReadOnly.Text = "As read only"
        Me.ToolTip.SetToolTip(Me.ManyReadOnly, "Mark as read only item")
        Me.ManyReadOnly.UseVisualStyleBackColor = True
        '
        'ManyPath
        '
        Me.ManyPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ManyPath.BackColor = System.Drawing.SystemColors.Window
        Me.ManyPath.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.ManyPath.Location = New System.Drawing.Point(111, 194)
        Me.ManyPath.Name = "ManyPath"
        Me.ManyPath.ReadOnly = True
        Me.ManyPath.Size = New System.Drawing.Size(239, 23)
        Me.ManyPath.TabIndex = 203
        Me.ManyPath.Text = "Unknown"
        '
        'ManyContent
        '
        Me.ManyContent.AutoSize = True
        Me.ManyContent.BackColor = System.Drawing.Color.Transparent
        Me.ManyContent.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManyContent.ForeColor = System.Drawing.Color.Black
        Me.ManyContent.Location = New System.Drawing.Point(108, 251)
        Me.ManyContent.Name = "ManyContent"
        Me.ManyContent.Size = New System.Drawing.Size(49, 15)
        Me.ManyContent.TabIndex = 202
        Me.ManyContent.Text = "0 file(s)"
        '
        'ManySize
        '
        Me.ManySize.AutoSize = True
        Me.ManySize.BackColor = System.Drawing.Color.Transparent
        Me.ManySize.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManySize.ForeColor = System.Drawing.Color.DarkGreen
        Me.ManySize.Location = New System.Drawing.Point(109, 221)
        Me.ManySize.Name = "ManySize"
        Me.ManySize.Size = New System.Drawing.Size(17, 19)
        Me.ManySize.TabIndex = 201
        Me.ManySize.Text = "0"
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.BackColor = System.Drawing.Color.Transparent
        Me.Label66.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.ForeColor = System.Drawing.Color.Black
        Me.Label66.Location = New System.Drawing.Point(4, 251)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(49, 15)
        Me.Label66.TabIndex = 200
        Me.Label66.Text = "Content"
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.BackColor = System.Drawing.Color.Transparent
        Me.Label67.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.Color.Black
        Me.Label67.Location = New System.Drawing.Point(6, 225)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(28, 15)
        Me.Label67.TabIndex = 199
        Me.Label67.Text = "Size"
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.BackColor = System.Drawing.Color.Transparent
        Me.Label68.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.Color.Black
        Me.Label68.Location = New System.Drawing.Point(4, 196)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(80, 15)
        Me.Label68.TabIndex = 198
        Me.Label68.Text = "Selected path"
        '
        'ManyText
        '
        Me.ManyText.AutoSize = True
        Me.ManyText.BackColor = System.Drawing.Color.Transparent
        Me.ManyText.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ManyText.Location = New System.Drawing.Point(8, 13)
        Me.ManyText.Name = "ManyText"
        Me.ManyText.Size = New System.Drawing.Size(152, 23)
        Me.ManyText.TabIndex = 197
        Me.ManyText.Text = "Default repetition"
        '
        'TabImages
        '
        Me.TabImages.ImageStream = CType(resources.GetObject("TabImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.TabImages.TransparentColor = System.Drawing.Color.Transparent
        Me.TabImages.Images.SetKeyName(0, "Hard.ico")
        Me.TabImages.Images.SetKeyName(1, "floppy.ico")
        Me.TabImages.Images.SetKeyName(2, "CD.ico")
        Me.TabImages.Images.SetKeyName(3, "Folde.ico")
        Me.TabImages.Images.SetKeyName(4, "file.ico")
        Me.TabImages.Images.SetKeyName(5, "Many.ico")
        Me.TabImages.Images.SetKeyName(6, "Options.ico")
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(298, 416)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(72, 23)
        Me.bOK.TabIndex = 85
        Me.bOK.Text = "OK"
        Me.ToolTip.SetToolTip(Me.bOK, "Accept")
        Me.bOK.UseVisualStyleBackColor = True
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(4, 416)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(72, 23)
        Me.bHelp.TabIndex = 86
        Me.bHelp.Text = "&Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bCan
        '
        Me.bCan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCan.Location = New System.Drawing.Point(224, 416)
        Me.bCan.Name = "bCan"
        Me.bCan.Size = New System.Drawing.Size(72, 23)
        Me.bCan.TabIndex = 87
        Me.bCan.Text = "Close"
        Me.ToolTip.SetToolTip(Me.bCan, "Close")
        Me.bCan.UseVisualStyleBackColor = True
        '
        'lSize
        '
        Me.lSize.Location = New System.Drawing.Point(160, 418)
        Me.lSize.Name = "lSize"
        Me.lSize.Size = New System.Drawing.Size(48, 20)
        Me.lSize.TabIndex = 86
        Me.lSize.Text = "0"
        Me.lSize.Visible = False
        '
        'bSize
        '
        Me.bSize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSize.Location = New System.Drawing.Point(82, 416)
        Me.bSize.Name = "bSize"
        Me.bSize.Size = New System.Drawing.Size(72, 23)
        Me.bSize.TabIndex = 85
        Me.bSize.Text = "Size"
        Me.bSize.UseVisualStyleBackColor = True
        Me.bSize.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 14.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(113, 209)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(148, 23)
        Me.Label1.TabIndex = 165
        Me.Label1.Text = "Drive is not ready"
        '
        'BackgroundSize
        '
        Me.BackgroundSize.WorkerReportsProgress = True
        Me.BackgroundSize.WorkerSupportsCancellation = True
        '
        'tmrPop
        '
        Me.tmrPop.Interval = 500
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
        'fProperties
        '
        Me.AcceptButton = Me.bOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = My.Resources.Resources.Back_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bCan
        Me.ClientSize = New System.Drawing.Size(374, 441)
        Me.Controls.Add(Me.lSize)
        Me.Controls.Add(Me.bCan)
        Me.Controls.Add(Me.bSize)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.TabC)
        Me.Controls.Add(Me.Label1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "fProperties"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "Propeties"
        Me.TabC.ResumeLayout(False)
        Me.tabHard.ResumeLayout(False)
        Me.tabHard.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ProHard, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProHardBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HardPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabFloppy.ResumeLayout(False)
        Me.TabFloppy.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.FlopPicUse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlopPicFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FlopPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCD.ResumeLayout(False)
        Me.TabCD.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        CType(Me.OptPicUse, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptPicFree, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OptPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabFolder.ResumeLayout(False)
        Me.TabFolder.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        CType(Me.FoldPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabFile.ResumeLayout(False)
        Me.TabFile.PerformLayout()
        CType(Me.FilePic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.TabMany.ResumeLayout(False)
        Me.TabMany.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
