<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fSettings
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fSettings))
        Me.TabC = New System.Windows.Forms.TabControl
        Me.TabClock = New System.Windows.Forms.TabPage
        Me.chkRandColor = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.nmRed = New System.Windows.Forms.NumericUpDown
        Me.Label2 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.chkNaviPane = New System.Windows.Forms.CheckBox
        Me.chkInfoPane = New System.Windows.Forms.CheckBox
        Me.chkOppane = New System.Windows.Forms.CheckBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.bFont = New System.Windows.Forms.Button
        Me.grColours = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.bc10 = New System.Windows.Forms.Button
        Me.bc9 = New System.Windows.Forms.Button
        Me.BSelect = New System.Windows.Forms.Button
        Me.pColor = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.lAlarm = New System.Windows.Forms.Label
        Me.bc8 = New System.Windows.Forms.Button
        Me.bc7 = New System.Windows.Forms.Button
        Me.bc6 = New System.Windows.Forms.Button
        Me.bc5 = New System.Windows.Forms.Button
        Me.bc4 = New System.Windows.Forms.Button
        Me.bc3 = New System.Windows.Forms.Button
        Me.bc2 = New System.Windows.Forms.Button
        Me.bc1 = New System.Windows.Forms.Button
        Me.bApperDefault = New System.Windows.Forms.Button
        Me.TabFile = New System.Windows.Forms.TabPage
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.bFileDefault = New System.Windows.Forms.Button
        Me.chkAutoSave = New System.Windows.Forms.CheckBox
        Me.chkHidden = New System.Windows.Forms.CheckBox
        Me.chkMylti = New System.Windows.Forms.CheckBox
        Me.chkFoldBack = New System.Windows.Forms.CheckBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.grThumb = New System.Windows.Forms.GroupBox
        Me.picThumb = New System.Windows.Forms.Button
        Me.trcSize = New System.Windows.Forms.TrackBar
        Me.bThumbDefault = New System.Windows.Forms.Button
        Me.chkThumb = New System.Windows.Forms.CheckBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Button16 = New System.Windows.Forms.Button
        Me.Button15 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button14 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.Label38 = New System.Windows.Forms.Label
        Me.Button22 = New System.Windows.Forms.Button
        Me.Button21 = New System.Windows.Forms.Button
        Me.Button20 = New System.Windows.Forms.Button
        Me.Button19 = New System.Windows.Forms.Button
        Me.Button18 = New System.Windows.Forms.Button
        Me.bProgramFeatures = New System.Windows.Forms.Button
        Me.bDefault = New System.Windows.Forms.Button
        Me.bCan = New System.Windows.Forms.Button
        Me.bHelp = New System.Windows.Forms.Button
        Me.bSave = New System.Windows.Forms.Button
        Me.lFontsample = New System.Windows.Forms.Label
        Me.FontD = New System.Windows.Forms.FontDialog
        Me.ColorD = New System.Windows.Forms.ColorDialog
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabC.SuspendLayout()
        Me.TabClock.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.nmRed, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.grColours.SuspendLayout()
        Me.TabFile.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.grThumb.SuspendLayout()
        CType(Me.trcSize, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabC
        '
        Me.TabC.Controls.Add(Me.TabClock)
        Me.TabC.Controls.Add(Me.TabFile)
        Me.TabC.Controls.Add(Me.TabPage1)
        Me.TabC.Controls.Add(Me.TabPage6)
        Me.TabC.Location = New System.Drawing.Point(6, 8)
        Me.TabC.Name = "TabC"
        Me.TabC.Padding = New System.Drawing.Point(10, 6)
        Me.TabC.SelectedIndex = 0
        Me.TabC.Size = New System.Drawing.Size(502, 334)
        Me.TabC.TabIndex = 66
        '
        'TabClock
        '
        Me.TabClock.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabClock.Controls.Add(Me.chkRandColor)
        Me.TabClock.Controls.Add(Me.GroupBox3)
        Me.TabClock.Controls.Add(Me.GroupBox2)
        Me.TabClock.Controls.Add(Me.GroupBox4)
        Me.TabClock.Controls.Add(Me.grColours)
        Me.TabClock.Controls.Add(Me.bApperDefault)
        Me.TabClock.ImageIndex = 0
        Me.TabClock.Location = New System.Drawing.Point(4, 28)
        Me.TabClock.Name = "TabClock"
        Me.TabClock.Padding = New System.Windows.Forms.Padding(3)
        Me.TabClock.Size = New System.Drawing.Size(494, 302)
        Me.TabClock.TabIndex = 0
        Me.TabClock.Text = "Appearance"
        Me.TabClock.UseVisualStyleBackColor = True
        '
        'chkRandColor
        '
        Me.chkRandColor.AutoSize = True
        Me.chkRandColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkRandColor.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkRandColor.Location = New System.Drawing.Point(249, 17)
        Me.chkRandColor.Name = "chkRandColor"
        Me.chkRandColor.Size = New System.Drawing.Size(236, 19)
        Me.chkRandColor.TabIndex = 107
        Me.chkRandColor.Text = "Load random colour themes at startup"
        Me.ToolTip.SetToolTip(Me.chkRandColor, "FileScout will automatically change the back colur randomly." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Following default col" & _
                "ours wll be the random colours.")
        Me.chkRandColor.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.nmRed)
        Me.GroupBox3.Controls.Add(Me.Label2)
        Me.GroupBox3.Location = New System.Drawing.Point(6, 187)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(234, 79)
        Me.GroupBox3.TabIndex = 106
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "Capacity red theme"
        '
        'nmRed
        '
        Me.nmRed.Location = New System.Drawing.Point(156, 24)
        Me.nmRed.Maximum = New Decimal(New Integer() {99, 0, 0, 0})
        Me.nmRed.Minimum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.nmRed.Name = "nmRed"
        Me.nmRed.Size = New System.Drawing.Size(49, 20)
        Me.nmRed.TabIndex = 76
        Me.nmRed.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ToolTip.SetToolTip(Me.nmRed, "If the volume capacity is greater then tis percentage " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "of capacity usage, it will chan" & _
                "ge to red colour. You can " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "change the percentage here")
        Me.nmRed.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(5, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(230, 33)
        Me.Label2.TabIndex = 77
        Me.Label2.Text = "Change colour to red after                    % of capacity usage"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.chkNaviPane)
        Me.GroupBox2.Controls.Add(Me.chkInfoPane)
        Me.GroupBox2.Controls.Add(Me.chkOppane)
        Me.GroupBox2.Location = New System.Drawing.Point(6, 97)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(234, 85)
        Me.GroupBox2.TabIndex = 105
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Pane appearance"
        '
        'chkNaviPane
        '
        Me.chkNaviPane.AutoSize = True
        Me.chkNaviPane.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkNaviPane.Location = New System.Drawing.Point(21, 19)
        Me.chkNaviPane.Name = "chkNaviPane"
        Me.chkNaviPane.Size = New System.Drawing.Size(147, 19)
        Me.chkNaviPane.TabIndex = 97
        Me.chkNaviPane.Text = "Show navigation pane"
        Me.chkNaviPane.UseVisualStyleBackColor = True
        '
        'chkInfoPane
        '
        Me.chkInfoPane.AutoSize = True
        Me.chkInfoPane.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkInfoPane.Location = New System.Drawing.Point(21, 41)
        Me.chkInfoPane.Name = "chkInfoPane"
        Me.chkInfoPane.Size = New System.Drawing.Size(154, 19)
        Me.chkInfoPane.TabIndex = 95
        Me.chkInfoPane.Text = "Show information pane"
        Me.chkInfoPane.UseVisualStyleBackColor = True
        '
        'chkOppane
        '
        Me.chkOppane.AutoSize = True
        Me.chkOppane.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkOppane.Location = New System.Drawing.Point(21, 61)
        Me.chkOppane.Name = "chkOppane"
        Me.chkOppane.Size = New System.Drawing.Size(124, 19)
        Me.chkOppane.TabIndex = 96
        Me.chkOppane.Text = "Show option pane"
        Me.chkOppane.UseVisualStyleBackColor = True
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.bFont)
        Me.GroupBox4.Location = New System.Drawing.Point(6, 7)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(234, 84)
        Me.GroupBox4.TabIndex = 104
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "Item font"
        '
        'bFont
        '
        Me.bFont.BackColor = System.Drawing.Color.White
        Me.bFont.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFont.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bFont.Location = New System.Drawing.Point(40, 22)
        Me.bFont.Name = "bFont"
        Me.bFont.Size = New System.Drawing.Size(128, 50)
        Me.bFont.TabIndex = 30
        Me.bFont.Text = "Sample"
        Me.ToolTip.SetToolTip(Me.bFont, "Click here to change the item font wich will be " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "appeared as files and f" & _
                "olders' font.")
        Me.bFont.UseVisualStyleBackColor = False
        '
        'grColours
        '
        Me.grColours.Controls.Add(Me.Label1)
        Me.grColours.Controls.Add(Me.bc10)
        Me.grColours.Controls.Add(Me.bc9)
        Me.grColours.Controls.Add(Me.BSelect)
        Me.grColours.Controls.Add(Me.pColor)
        Me.grColours.Controls.Add(Me.Label4)
        Me.grColours.Controls.Add(Me.lAlarm)
        Me.grColours.Controls.Add(Me.bc8)
        Me.grColours.Controls.Add(Me.bc7)
        Me.grColours.Controls.Add(Me.bc6)
        Me.grColours.Controls.Add(Me.bc5)
        Me.grColours.Controls.Add(Me.bc4)
        Me.grColours.Controls.Add(Me.bc3)
        Me.grColours.Controls.Add(Me.bc2)
        Me.grColours.Controls.Add(Me.bc1)
        Me.grColours.Location = New System.Drawing.Point(246, 42)
        Me.grColours.Name = "grColours"
        Me.grColours.Size = New System.Drawing.Size(242, 224)
        Me.grColours.TabIndex = 103
        Me.grColours.TabStop = False
        Me.grColours.Text = "Colour theme"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 166)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(230, 33)
        Me.Label1.TabIndex = 21
        Me.Label1.Text = "NOTE : Your controls will be not clear bt selecting a dark color for the backgrou" & _
            "nd"
        '
        'bc10
        '
        Me.bc10.BackColor = System.Drawing.Color.Snow
        Me.bc10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc10.Location = New System.Drawing.Point(182, 69)
        Me.bc10.Name = "bc10"
        Me.bc10.Size = New System.Drawing.Size(33, 23)
        Me.bc10.TabIndex = 20
        Me.bc10.UseVisualStyleBackColor = False
        '
        'bc9
        '
        Me.bc9.BackColor = System.Drawing.Color.LavenderBlush
        Me.bc9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc9.Location = New System.Drawing.Point(143, 69)
        Me.bc9.Name = "bc9"
        Me.bc9.Size = New System.Drawing.Size(33, 23)
        Me.bc9.TabIndex = 19
        Me.bc9.UseVisualStyleBackColor = False
        '
        'BSelect
        '
        Me.BSelect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BSelect.Location = New System.Drawing.Point(193, 126)
        Me.BSelect.Name = "BSelect"
        Me.BSelect.Size = New System.Drawing.Size(22, 23)
        Me.BSelect.TabIndex = 18
        Me.BSelect.Text = "..."
        Me.ToolTip.SetToolTip(Me.BSelect, "Click here to select a custome colour")
        Me.BSelect.UseVisualStyleBackColor = False
        '
        'pColor
        '
        Me.pColor.BackColor = System.Drawing.Color.AliceBlue
        Me.pColor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.pColor.Enabled = False
        Me.pColor.Location = New System.Drawing.Point(23, 126)
        Me.pColor.Name = "pColor"
        Me.pColor.Size = New System.Drawing.Size(164, 23)
        Me.pColor.TabIndex = 17
        Me.pColor.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(22, 108)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(99, 15)
        Me.Label4.TabIndex = 16
        Me.Label4.Text = "Custome colours"
        '
        'lAlarm
        '
        Me.lAlarm.AutoSize = True
        Me.lAlarm.BackColor = System.Drawing.Color.Transparent
        Me.lAlarm.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAlarm.ForeColor = System.Drawing.Color.Black
        Me.lAlarm.Location = New System.Drawing.Point(4, 22)
        Me.lAlarm.Name = "lAlarm"
        Me.lAlarm.Size = New System.Drawing.Size(92, 15)
        Me.lAlarm.TabIndex = 15
        Me.lAlarm.Text = "Default colours"
        '
        'bc8
        '
        Me.bc8.BackColor = System.Drawing.Color.GhostWhite
        Me.bc8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc8.Location = New System.Drawing.Point(102, 69)
        Me.bc8.Name = "bc8"
        Me.bc8.Size = New System.Drawing.Size(33, 23)
        Me.bc8.TabIndex = 7
        Me.bc8.UseVisualStyleBackColor = False
        '
        'bc7
        '
        Me.bc7.BackColor = System.Drawing.Color.Azure
        Me.bc7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc7.Location = New System.Drawing.Point(61, 69)
        Me.bc7.Name = "bc7"
        Me.bc7.Size = New System.Drawing.Size(33, 23)
        Me.bc7.TabIndex = 6
        Me.bc7.UseVisualStyleBackColor = False
        '
        'bc6
        '
        Me.bc6.BackColor = System.Drawing.Color.MintCream
        Me.bc6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc6.Location = New System.Drawing.Point(22, 69)
        Me.bc6.Name = "bc6"
        Me.bc6.Size = New System.Drawing.Size(33, 23)
        Me.bc6.TabIndex = 5
        Me.bc6.UseVisualStyleBackColor = False
        '
        'bc5
        '
        Me.bc5.BackColor = System.Drawing.Color.Honeydew
        Me.bc5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc5.Location = New System.Drawing.Point(182, 40)
        Me.bc5.Name = "bc5"
        Me.bc5.Size = New System.Drawing.Size(33, 23)
        Me.bc5.TabIndex = 4
        Me.bc5.UseVisualStyleBackColor = False
        '
        'bc4
        '
        Me.bc4.BackColor = System.Drawing.Color.Ivory
        Me.bc4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc4.Location = New System.Drawing.Point(143, 40)
        Me.bc4.Name = "bc4"
        Me.bc4.Size = New System.Drawing.Size(33, 23)
        Me.bc4.TabIndex = 3
        Me.bc4.UseVisualStyleBackColor = False
        '
        'bc3
        '
        Me.bc3.BackColor = System.Drawing.Color.SeaShell
        Me.bc3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc3.Location = New System.Drawing.Point(102, 40)
        Me.bc3.Name = "bc3"
        Me.bc3.Size = New System.Drawing.Size(33, 23)
        Me.bc3.TabIndex = 2
        Me.bc3.UseVisualStyleBackColor = False
        '
        'bc2
        '
        Me.bc2.BackColor = System.Drawing.Color.White
        Me.bc2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc2.Location = New System.Drawing.Point(61, 40)
        Me.bc2.Name = "bc2"
        Me.bc2.Size = New System.Drawing.Size(33, 23)
        Me.bc2.TabIndex = 1
        Me.bc2.UseVisualStyleBackColor = False
        '
        'bc1
        '
        Me.bc1.BackColor = System.Drawing.Color.AliceBlue
        Me.bc1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc1.Location = New System.Drawing.Point(22, 40)
        Me.bc1.Name = "bc1"
        Me.bc1.Size = New System.Drawing.Size(33, 23)
        Me.bc1.TabIndex = 0
        Me.bc1.UseVisualStyleBackColor = False
        '
        'bApperDefault
        '
        Me.bApperDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bApperDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bApperDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bApperDefault.Location = New System.Drawing.Point(416, 273)
        Me.bApperDefault.Name = "bApperDefault"
        Me.bApperDefault.Size = New System.Drawing.Size(75, 23)
        Me.bApperDefault.TabIndex = 101
        Me.bApperDefault.TabStop = False
        Me.bApperDefault.Text = "Default"
        Me.ToolTip.SetToolTip(Me.bApperDefault, "Load appearance defaults")
        Me.bApperDefault.UseVisualStyleBackColor = True
        '
        'TabFile
        '
        Me.TabFile.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabFile.Controls.Add(Me.Button5)
        Me.TabFile.Controls.Add(Me.Button4)
        Me.TabFile.Controls.Add(Me.Button3)
        Me.TabFile.Controls.Add(Me.bFileDefault)
        Me.TabFile.Controls.Add(Me.chkAutoSave)
        Me.TabFile.Controls.Add(Me.chkHidden)
        Me.TabFile.Controls.Add(Me.chkMylti)
        Me.TabFile.Controls.Add(Me.chkFoldBack)
        Me.TabFile.Controls.Add(Me.Label21)
        Me.TabFile.ImageIndex = 6
        Me.TabFile.Location = New System.Drawing.Point(4, 28)
        Me.TabFile.Name = "TabFile"
        Me.TabFile.Padding = New System.Windows.Forms.Padding(3)
        Me.TabFile.Size = New System.Drawing.Size(494, 302)
        Me.TabFile.TabIndex = 5
        Me.TabFile.Text = "File navigating"
        Me.TabFile.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button5.Location = New System.Drawing.Point(34, 146)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(140, 23)
        Me.Button5.TabIndex = 105
        Me.Button5.Text = "Manage clipboard..."
        Me.ToolTip.SetToolTip(Me.Button5, "Go to Clipboard manager")
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button4.Location = New System.Drawing.Point(34, 204)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(140, 23)
        Me.Button4.TabIndex = 104
        Me.Button4.Text = "Manage Recent list"
        Me.ToolTip.SetToolTip(Me.Button4, "Go to recent manager")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button3.Location = New System.Drawing.Point(34, 175)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(140, 23)
        Me.Button3.TabIndex = 103
        Me.Button3.Text = "Manage favourites"
        Me.ToolTip.SetToolTip(Me.Button3, "Go to favourite manager")
        Me.Button3.UseVisualStyleBackColor = True
        '
        'bFileDefault
        '
        Me.bFileDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bFileDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bFileDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bFileDefault.Location = New System.Drawing.Point(413, 273)
        Me.bFileDefault.Name = "bFileDefault"
        Me.bFileDefault.Size = New System.Drawing.Size(75, 23)
        Me.bFileDefault.TabIndex = 102
        Me.bFileDefault.Text = "Default"
        Me.ToolTip.SetToolTip(Me.bFileDefault, "Load file navigating defaults")
        Me.bFileDefault.UseVisualStyleBackColor = True
        '
        'chkAutoSave
        '
        Me.chkAutoSave.AutoSize = True
        Me.chkAutoSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkAutoSave.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkAutoSave.Location = New System.Drawing.Point(34, 110)
        Me.chkAutoSave.Name = "chkAutoSave"
        Me.chkAutoSave.Size = New System.Drawing.Size(163, 19)
        Me.chkAutoSave.TabIndex = 95
        Me.chkAutoSave.Text = "Auto save configurations"
        Me.chkAutoSave.UseVisualStyleBackColor = True
        '
        'chkHidden
        '
        Me.chkHidden.AutoSize = True
        Me.chkHidden.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkHidden.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkHidden.Location = New System.Drawing.Point(34, 35)
        Me.chkHidden.Name = "chkHidden"
        Me.chkHidden.Size = New System.Drawing.Size(123, 19)
        Me.chkHidden.TabIndex = 94
        Me.chkHidden.Text = "Show hidden files"
        Me.chkHidden.UseVisualStyleBackColor = True
        '
        'chkMylti
        '
        Me.chkMylti.AutoSize = True
        Me.chkMylti.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkMylti.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkMylti.Location = New System.Drawing.Point(34, 85)
        Me.chkMylti.Name = "chkMylti"
        Me.chkMylti.Size = New System.Drawing.Size(124, 19)
        Me.chkMylti.TabIndex = 90
        Me.chkMylti.Text = "Allow multi select"
        Me.chkMylti.UseVisualStyleBackColor = True
        '
        'chkFoldBack
        '
        Me.chkFoldBack.AutoSize = True
        Me.chkFoldBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkFoldBack.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkFoldBack.Location = New System.Drawing.Point(34, 60)
        Me.chkFoldBack.Name = "chkFoldBack"
        Me.chkFoldBack.Size = New System.Drawing.Size(152, 19)
        Me.chkFoldBack.TabIndex = 89
        Me.chkFoldBack.Text = "Show folder backgrund"
        Me.chkFoldBack.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(6, 12)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(181, 15)
        Me.Label21.TabIndex = 86
        Me.Label21.Text = "File management cinfigurations"
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.White
        Me.TabPage1.Controls.Add(Me.grThumb)
        Me.TabPage1.Controls.Add(Me.chkThumb)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 28)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(494, 302)
        Me.TabPage1.TabIndex = 7
        Me.TabPage1.Text = "Image thumbnils"
        '
        'grThumb
        '
        Me.grThumb.BackColor = System.Drawing.SystemColors.Window
        Me.grThumb.Controls.Add(Me.picThumb)
        Me.grThumb.Controls.Add(Me.trcSize)
        Me.grThumb.Controls.Add(Me.bThumbDefault)
        Me.grThumb.Location = New System.Drawing.Point(34, 50)
        Me.grThumb.Name = "grThumb"
        Me.grThumb.Size = New System.Drawing.Size(454, 243)
        Me.grThumb.TabIndex = 105
        Me.grThumb.TabStop = False
        Me.grThumb.Text = "Thumbnail size"
        '
        'picThumb
        '
        Me.picThumb.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.picThumb.BackgroundImage = My.Resources.MySample
        Me.picThumb.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.picThumb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picThumb.FlatAppearance.BorderSize = 2
        Me.picThumb.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.picThumb.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.picThumb.Location = New System.Drawing.Point(12, 22)
        Me.picThumb.Name = "picThumb"
        Me.picThumb.Size = New System.Drawing.Size(120, 100)
        Me.picThumb.TabIndex = 74
        Me.ToolTip.SetToolTip(Me.picThumb, "Sample size of the thumbnail box")
        Me.picThumb.UseVisualStyleBackColor = True
        '
        'trcSize
        '
        Me.trcSize.BackColor = System.Drawing.SystemColors.Window
        Me.trcSize.Location = New System.Drawing.Point(397, 19)
        Me.trcSize.Maximum = 40
        Me.trcSize.Minimum = 10
        Me.trcSize.Name = "trcSize"
        Me.trcSize.Orientation = System.Windows.Forms.Orientation.Vertical
        Me.trcSize.Size = New System.Drawing.Size(45, 178)
        Me.trcSize.SmallChange = 2
        Me.trcSize.TabIndex = 73
        Me.trcSize.TickFrequency = 5
        Me.trcSize.TickStyle = System.Windows.Forms.TickStyle.Both
        Me.ToolTip.SetToolTip(Me.trcSize, "Change the thumbnail size")
        Me.trcSize.Value = 20
        '
        'bThumbDefault
        '
        Me.bThumbDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bThumbDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bThumbDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bThumbDefault.Location = New System.Drawing.Point(373, 214)
        Me.bThumbDefault.Name = "bThumbDefault"
        Me.bThumbDefault.Size = New System.Drawing.Size(75, 23)
        Me.bThumbDefault.TabIndex = 71
        Me.bThumbDefault.Text = "Default "
        Me.ToolTip.SetToolTip(Me.bThumbDefault, "Load thumbnail defaults")
        Me.bThumbDefault.UseVisualStyleBackColor = True
        '
        'chkThumb
        '
        Me.chkThumb.AutoSize = True
        Me.chkThumb.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkThumb.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.chkThumb.Location = New System.Drawing.Point(34, 32)
        Me.chkThumb.Name = "chkThumb"
        Me.chkThumb.Size = New System.Drawing.Size(118, 19)
        Me.chkThumb.TabIndex = 96
        Me.chkThumb.Text = "Load thumbnails"
        Me.ToolTip.SetToolTip(Me.chkThumb, "You can disable loading thumbnails bt here")
        Me.chkThumb.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(6, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(359, 15)
        Me.Label3.TabIndex = 95
        Me.Label3.Text = "Here you can customize the thumbnail view of photos in a folder"
        '
        'TabPage6
        '
        Me.TabPage6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage6.Controls.Add(Me.Button16)
        Me.TabPage6.Controls.Add(Me.Button15)
        Me.TabPage6.Controls.Add(Me.Button9)
        Me.TabPage6.Controls.Add(Me.Button2)
        Me.TabPage6.Controls.Add(Me.Button1)
        Me.TabPage6.Controls.Add(Me.Button12)
        Me.TabPage6.Controls.Add(Me.Button11)
        Me.TabPage6.Controls.Add(Me.Button14)
        Me.TabPage6.Controls.Add(Me.Button13)
        Me.TabPage6.Controls.Add(Me.Label38)
        Me.TabPage6.Controls.Add(Me.Button22)
        Me.TabPage6.Controls.Add(Me.Button21)
        Me.TabPage6.Controls.Add(Me.Button20)
        Me.TabPage6.Controls.Add(Me.Button19)
        Me.TabPage6.Controls.Add(Me.Button18)
        Me.TabPage6.Controls.Add(Me.bProgramFeatures)
        Me.TabPage6.ImageIndex = 7
        Me.TabPage6.Location = New System.Drawing.Point(4, 28)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(494, 302)
        Me.TabPage6.TabIndex = 6
        Me.TabPage6.Text = "Control panel"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Button16
        '
        Me.Button16.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button16.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button16.ImageIndex = 11
        Me.Button16.Location = New System.Drawing.Point(333, 72)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(143, 30)
        Me.Button16.TabIndex = 102
        Me.Button16.Text = "Joystick properties"
        Me.ToolTip.SetToolTip(Me.Button16, "Go to control panel item")
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button15
        '
        Me.Button15.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button15.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button15.ImageIndex = 6
        Me.Button15.Location = New System.Drawing.Point(333, 35)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(143, 31)
        Me.Button15.TabIndex = 101
        Me.Button15.Text = "Keyboard properties"
        Me.ToolTip.SetToolTip(Me.Button15, "Go to control panel item")
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button9.ImageIndex = 0
        Me.Button9.Location = New System.Drawing.Point(173, 220)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(143, 30)
        Me.Button9.TabIndex = 100
        Me.Button9.Text = " Performance"
        Me.ToolTip.SetToolTip(Me.Button9, "Go to control panel item")
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.ImageIndex = 8
        Me.Button2.Location = New System.Drawing.Point(173, 183)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(143, 30)
        Me.Button2.TabIndex = 99
        Me.Button2.Text = "DrectX diagnostic"
        Me.ToolTip.SetToolTip(Me.Button2, "Go to control panel item")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.ImageIndex = 0
        Me.Button1.Location = New System.Drawing.Point(333, 109)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(143, 30)
        Me.Button1.TabIndex = 98
        Me.Button1.Text = "About OS"
        Me.ToolTip.SetToolTip(Me.Button1, "Go to control panel item")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button12
        '
        Me.Button12.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button12.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button12.ImageIndex = 9
        Me.Button12.Location = New System.Drawing.Point(173, 109)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(143, 30)
        Me.Button12.TabIndex = 97
        Me.Button12.Text = "Accessibility options"
        Me.ToolTip.SetToolTip(Me.Button12, "Go to control panel item")
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button11.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button11.ImageIndex = 3
        Me.Button11.Location = New System.Drawing.Point(173, 146)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(143, 30)
        Me.Button11.TabIndex = 96
        Me.Button11.Text = "Display Properties"
        Me.ToolTip.SetToolTip(Me.Button11, "Go to control panel item")
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button14.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button14.ImageIndex = 4
        Me.Button14.Location = New System.Drawing.Point(173, 72)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(143, 30)
        Me.Button14.TabIndex = 95
        Me.Button14.Text = "Change time"
        Me.ToolTip.SetToolTip(Me.Button14, "Go to control panel item")
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button13.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button13.ImageIndex = 5
        Me.Button13.Location = New System.Drawing.Point(173, 35)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(143, 30)
        Me.Button13.TabIndex = 94
        Me.Button13.Text = "Mouse properties"
        Me.ToolTip.SetToolTip(Me.Button13, "Go to control panel item")
        Me.Button13.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.Black
        Me.Label38.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label38.ImageIndex = 0
        Me.Label38.Location = New System.Drawing.Point(6, 8)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(115, 15)
        Me.Label38.TabIndex = 89
        Me.Label38.Text = "Control panel items"
        '
        'Button22
        '
        Me.Button22.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button22.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button22.ImageIndex = 9
        Me.Button22.Location = New System.Drawing.Point(9, 220)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(143, 30)
        Me.Button22.TabIndex = 88
        Me.Button22.Text = "Phone and Modem"
        Me.ToolTip.SetToolTip(Me.Button22, "Go to control panel item")
        Me.Button22.UseVisualStyleBackColor = True
        '
        'Button21
        '
        Me.Button21.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button21.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button21.ImageIndex = 9
        Me.Button21.Location = New System.Drawing.Point(9, 183)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(143, 30)
        Me.Button21.TabIndex = 87
        Me.Button21.Text = "Power Options"
        Me.ToolTip.SetToolTip(Me.Button21, "Go to control panel item")
        Me.Button21.UseVisualStyleBackColor = True
        '
        'Button20
        '
        Me.Button20.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button20.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button20.ImageIndex = 9
        Me.Button20.Location = New System.Drawing.Point(9, 146)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(143, 30)
        Me.Button20.TabIndex = 86
        Me.Button20.Text = "User accounts"
        Me.ToolTip.SetToolTip(Me.Button20, "Go to control panel item")
        Me.Button20.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Me.Button19.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button19.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button19.ImageIndex = 9
        Me.Button19.Location = New System.Drawing.Point(9, 109)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(143, 30)
        Me.Button19.TabIndex = 85
        Me.Button19.Text = "Multimedia options"
        Me.ToolTip.SetToolTip(Me.Button19, "Go to control panel item")
        Me.Button19.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Me.Button18.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button18.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button18.ImageIndex = 9
        Me.Button18.Location = New System.Drawing.Point(9, 72)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(143, 30)
        Me.Button18.TabIndex = 84
        Me.Button18.Text = "Internet options"
        Me.ToolTip.SetToolTip(Me.Button18, "Go to control panel item")
        Me.Button18.UseVisualStyleBackColor = True
        '
        'bProgramFeatures
        '
        Me.bProgramFeatures.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bProgramFeatures.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bProgramFeatures.ImageIndex = 9
        Me.bProgramFeatures.Location = New System.Drawing.Point(9, 35)
        Me.bProgramFeatures.Name = "bProgramFeatures"
        Me.bProgramFeatures.Size = New System.Drawing.Size(143, 30)
        Me.bProgramFeatures.TabIndex = 83
        Me.bProgramFeatures.Text = "Program features"
        Me.ToolTip.SetToolTip(Me.bProgramFeatures, "Go to control panel item")
        Me.bProgramFeatures.UseVisualStyleBackColor = True
        '
        'bDefault
        '
        Me.bDefault.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bDefault.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bDefault.Location = New System.Drawing.Point(87, 348)
        Me.bDefault.Name = "bDefault"
        Me.bDefault.Size = New System.Drawing.Size(75, 23)
        Me.bDefault.TabIndex = 70
        Me.bDefault.Text = "Default "
        Me.ToolTip.SetToolTip(Me.bDefault, "Load all optimized default settings")
        Me.bDefault.UseVisualStyleBackColor = True
        '
        'bCan
        '
        Me.bCan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCan.Location = New System.Drawing.Point(355, 348)
        Me.bCan.Name = "bCan"
        Me.bCan.Size = New System.Drawing.Size(75, 23)
        Me.bCan.TabIndex = 68
        Me.bCan.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bCan, "Cancel")
        Me.bCan.UseVisualStyleBackColor = True
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(9, 347)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(75, 23)
        Me.bHelp.TabIndex = 69
        Me.bHelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bSave
        '
        Me.bSave.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSave.Location = New System.Drawing.Point(432, 348)
        Me.bSave.Name = "bSave"
        Me.bSave.Size = New System.Drawing.Size(75, 23)
        Me.bSave.TabIndex = 67
        Me.bSave.Text = "Save"
        Me.ToolTip.SetToolTip(Me.bSave, "Save settings")
        Me.bSave.UseVisualStyleBackColor = True
        '
        'lFontsample
        '
        Me.lFontsample.Anchor = CType((System.Windows.Forms.AnchorStyles.Left Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.lFontsample.BackColor = System.Drawing.Color.Transparent
        Me.lFontsample.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lFontsample.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.lFontsample.Location = New System.Drawing.Point(168, 350)
        Me.lFontsample.Name = "lFontsample"
        Me.lFontsample.Size = New System.Drawing.Size(70, 21)
        Me.lFontsample.TabIndex = 100
        Me.lFontsample.Tag = ""
        Me.lFontsample.Text = "Timia..."
        Me.lFontsample.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lFontsample.Visible = False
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
        'fSettings
        '
        Me.AcceptButton = Me.bSave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = My.Resources.Back_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bCan
        Me.ClientSize = New System.Drawing.Size(514, 377)
        Me.Controls.Add(Me.bDefault)
        Me.Controls.Add(Me.lFontsample)
        Me.Controls.Add(Me.bCan)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.bSave)
        Me.Controls.Add(Me.TabC)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fSettings"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings panel"
        Me.TabC.ResumeLayout(False)
        Me.TabClock.ResumeLayout(False)
        Me.TabClock.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.nmRed, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.grColours.ResumeLayout(False)
        Me.grColours.PerformLayout()
        Me.TabFile.ResumeLayout(False)
        Me.TabFile.PerformLayout()
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.grThumb.ResumeLayout(False)
        Me.grThumb.PerformLayout()
        CType(Me.trcSize, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabC As System.Windows.Forms.TabControl
    Friend WithEvents TabClock As System.Windows.Forms.TabPage
    Friend WithEvents TabFile As System.Windows.Forms.TabPage
    Private WithEvents chkHidden As System.Windows.Forms.CheckBox
    Private WithEvents chkMylti As System.Windows.Forms.CheckBox
    Private WithEvents chkFoldBack As System.Windows.Forms.CheckBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents bProgramFeatures As System.Windows.Forms.Button
    Friend WithEvents bDefault As System.Windows.Forms.Button
    Friend WithEvents bCan As System.Windows.Forms.Button
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents bSave As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button14 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Private WithEvents chkNaviPane As System.Windows.Forms.CheckBox
    Private WithEvents chkOppane As System.Windows.Forms.CheckBox
    Private WithEvents chkInfoPane As System.Windows.Forms.CheckBox
    Friend WithEvents Button16 As System.Windows.Forms.Button
    Friend WithEvents Button15 As System.Windows.Forms.Button
    Friend WithEvents bApperDefault As System.Windows.Forms.Button
    Friend WithEvents lFontsample As System.Windows.Forms.Label
    Friend WithEvents grColours As System.Windows.Forms.GroupBox
    Friend WithEvents BSelect As System.Windows.Forms.Button
    Friend WithEvents pColor As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lAlarm As System.Windows.Forms.Label
    Friend WithEvents bc8 As System.Windows.Forms.Button
    Friend WithEvents bc7 As System.Windows.Forms.Button
    Friend WithEvents bc6 As System.Windows.Forms.Button
    Friend WithEvents bc5 As System.Windows.Forms.Button
    Friend WithEvents bc4 As System.Windows.Forms.Button
    Friend WithEvents bc3 As System.Windows.Forms.Button
    Friend WithEvents bc2 As System.Windows.Forms.Button
    Friend WithEvents bc1 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents bFont As System.Windows.Forms.Button
    Friend WithEvents bc10 As System.Windows.Forms.Button
    Friend WithEvents bc9 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents nmRed As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Private WithEvents chkAutoSave As System.Windows.Forms.CheckBox
    Private WithEvents chkThumb As System.Windows.Forms.CheckBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grThumb As System.Windows.Forms.GroupBox
    Friend WithEvents bThumbDefault As System.Windows.Forms.Button
    Friend WithEvents trcSize As System.Windows.Forms.TrackBar
    Friend WithEvents FontD As System.Windows.Forms.FontDialog
    Friend WithEvents ColorD As System.Windows.Forms.ColorDialog
    Friend WithEvents bFileDefault As System.Windows.Forms.Button
    Friend WithEvents picThumb As System.Windows.Forms.Button
    Private WithEvents chkRandColor As System.Windows.Forms.CheckBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
