<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMain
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Dim Node0 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Welcome")
        Dim Node6 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Getting started")
        Dim Node10 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Main window and controls")
        Dim Node1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("What is new")
        Dim Node2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Keyboard Shortcuts")
        Dim Node3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Tips and lessions")
        Dim Node0_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Information", New System.Windows.Forms.TreeNode() {Node1, Node2, Node3})
        Dim Node5 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Settings")
        Dim Node0_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("File transferring")
        Dim Node1_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Folder appearance")
        Dim Node2_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Open with programs")
        Dim Node5_1 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Clipboard")
        Dim Node7 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("My favorites")
        Dim Node8 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Recenly browsed")
        Dim Node12 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("FAQ")
        Dim Node0_3 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Updates")
        Dim Node1_2 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("Online")
        Dim Node13 As System.Windows.Forms.TreeNode = New System.Windows.Forms.TreeNode("About FileScout")
        Me.ImageList = New System.Windows.Forms.ImageList(Me.components)
        Me.tabC = New System.Windows.Forms.TabControl
        Me.tabTopics = New System.Windows.Forms.TabPage
        Me.TreeV = New System.Windows.Forms.TreeView
        Me.tabSearch = New System.Windows.Forms.TabPage
        Me.ListB = New System.Windows.Forms.ListBox
        Me.bSearch = New System.Windows.Forms.Button
        Me.tFind = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.web = New System.Windows.Forms.WebBrowser
        Me.Label2 = New System.Windows.Forms.Label
        Me.PanelNavi = New System.Windows.Forms.Panel
        Me.BForward = New System.Windows.Forms.Button
        Me.BRefresh = New System.Windows.Forms.Button
        Me.BBack = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.tabC.SuspendLayout()
        Me.tabTopics.SuspendLayout()
        Me.tabSearch.SuspendLayout()
        Me.PanelNavi.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageList
        '
        Me.ImageList.ImageStream = CType(resources.GetObject("ImageList.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList.Images.SetKeyName(0, "HelpBook2.ico")
        Me.ImageList.Images.SetKeyName(1, "Icon.ico")
        '
        'tabC
        '
        Me.tabC.Controls.Add(Me.tabTopics)
        Me.tabC.Controls.Add(Me.tabSearch)
        Me.tabC.Cursor = System.Windows.Forms.Cursors.Hand
        Me.tabC.Dock = System.Windows.Forms.DockStyle.Left
        Me.tabC.ImageList = Me.ImageList
        Me.tabC.Location = New System.Drawing.Point(0, 76)
        Me.tabC.Name = "tabC"
        Me.tabC.Padding = New System.Drawing.Point(6, 6)
        Me.tabC.SelectedIndex = 0
        Me.tabC.Size = New System.Drawing.Size(158, 494)
        Me.tabC.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tabC.TabIndex = 93
        '
        'tabTopics
        '
        Me.tabTopics.Controls.Add(Me.TreeV)
        Me.tabTopics.ImageIndex = 0
        Me.tabTopics.Location = New System.Drawing.Point(4, 29)
        Me.tabTopics.Name = "tabTopics"
        Me.tabTopics.Padding = New System.Windows.Forms.Padding(3)
        Me.tabTopics.Size = New System.Drawing.Size(150, 461)
        Me.tabTopics.TabIndex = 0
        Me.tabTopics.Text = "Topics"
        Me.tabTopics.UseVisualStyleBackColor = True
        '
        'TreeV
        '
        Me.TreeV.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TreeV.Cursor = System.Windows.Forms.Cursors.Hand
        Me.TreeV.ImageIndex = 0
        Me.TreeV.ImageList = Me.ImageList
        Me.TreeV.Location = New System.Drawing.Point(3, 3)
        Me.TreeV.Name = "TreeV"
        Node0.ImageIndex = 0
        Node0.Name = "Node0"
        Node0.Tag = "Welcome.htm"
        Node0.Text = "Welcome"
        Node6.Name = "Node6"
        Node6.Tag = "Start.htm"
        Node6.Text = "Getting started"
        Node10.Name = "Node10"
        Node10.Tag = "Main.htm"
        Node10.Text = "Main window and controls"
        Node1.Name = "Node1"
        Node1.Tag = "WhatsNew.htm"
        Node1.Text = "What is new"
        Node2.Name = "Node2"
        Node2.Tag = "Shortcuts.htm"
        Node2.Text = "Keyboard Shortcuts"
        Node3.Name = "Node3"
        Node3.Tag = "Tips.htm"
        Node3.Text = "Tips and lessions"
        Node0_1.Name = "Node0"
        Node0_1.Text = "Information"
        Node5.Name = "Node5"
        Node5.Tag = "Settings.htm"
        Node5.Text = "Settings"
        Node0_2.Name = "Node0"
        Node0_2.Tag = "Transfer.htm"
        Node0_2.Text = "File transferring"
        Node1_1.Name = "Node1"
        Node1_1.Tag = "Appearance.htm"
        Node1_1.Text = "Folder appearance"
        Node2_1.Name = "Node2"
        Node2_1.Tag = "OpenWith.htm"
        Node2_1.Text = "Open with programs"
        Node5_1.Name = "Node5"
        Node5_1.Tag = "Clipboard.htm"
        Node5_1.Text = "Clipboard"
        Node7.Name = "Node7"
        Node7.Tag = "Favorites.htm"
        Node7.Text = "My favorites"
        Node8.Name = "Node8"
        Node8.Tag = "Recents.htm"
        Node8.Text = "Recenly browsed"
        Node12.Name = "Node12"
        Node12.Tag = "FAQ.htm"
        Node12.Text = "FAQ"
        Node0_3.Name = "Node0"
        Node0_3.Text = "Updates"
        Node1_2.Name = "Node1"
        Node1_2.Text = "Online"
        Node13.Name = "Node13"
        Node13.Tag = "About.htm"
        Node13.Text = "About FileScout"
        Me.TreeV.Nodes.AddRange(New System.Windows.Forms.TreeNode() {Node0, Node6, Node10, Node0_1, Node5, Node0_2, Node1_1, Node2_1, Node5_1, Node7, Node8, Node12, Node0_3, Node1_2, Node13})
        Me.TreeV.SelectedImageIndex = 0
        Me.TreeV.ShowLines = False
        Me.TreeV.Size = New System.Drawing.Size(144, 480)
        Me.TreeV.TabIndex = 92
        Me.ToolTip.SetToolTip(Me.TreeV, "Select a content to view")
        '
        'tabSearch
        '
        Me.tabSearch.Controls.Add(Me.ListB)
        Me.tabSearch.Controls.Add(Me.bSearch)
        Me.tabSearch.Controls.Add(Me.tFind)
        Me.tabSearch.Controls.Add(Me.Label3)
        Me.tabSearch.ImageIndex = 1
        Me.tabSearch.Location = New System.Drawing.Point(4, 29)
        Me.tabSearch.Name = "tabSearch"
        Me.tabSearch.Padding = New System.Windows.Forms.Padding(3)
        Me.tabSearch.Size = New System.Drawing.Size(150, 461)
        Me.tabSearch.TabIndex = 1
        Me.tabSearch.Text = "Search"
        Me.tabSearch.UseVisualStyleBackColor = True
        '
        'ListB
        '
        Me.ListB.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ListB.Enabled = False
        Me.ListB.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListB.FormattingEnabled = True
        Me.ListB.ItemHeight = 15
        Me.ListB.Items.AddRange(New Object() {"No results found"})
        Me.ListB.Location = New System.Drawing.Point(6, 122)
        Me.ListB.Name = "ListB"
        Me.ListB.Size = New System.Drawing.Size(138, 319)
        Me.ListB.TabIndex = 112
        Me.ToolTip.SetToolTip(Me.ListB, "Search results")
        '
        'bSearch
        '
        Me.bSearch.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bSearch.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSearch.Enabled = False
        Me.bSearch.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bSearch.Location = New System.Drawing.Point(69, 93)
        Me.bSearch.Name = "bSearch"
        Me.bSearch.Size = New System.Drawing.Size(75, 23)
        Me.bSearch.TabIndex = 111
        Me.bSearch.Text = "&Search"
        Me.ToolTip.SetToolTip(Me.bSearch, "Search")
        Me.bSearch.UseVisualStyleBackColor = True
        '
        'tFind
        '
        Me.tFind.Location = New System.Drawing.Point(3, 67)
        Me.tFind.Name = "tFind"
        Me.tFind.Size = New System.Drawing.Size(141, 20)
        Me.tFind.TabIndex = 110
        Me.ToolTip.SetToolTip(Me.tFind, "Enter your search keywords here")
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Location = New System.Drawing.Point(1, 12)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 52)
        Me.Label3.TabIndex = 109
        Me.Label3.Text = "Here you can search for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "any informatio" & _
            "n" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Just enter keywords..."
        '
        'web
        '
        Me.web.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.web.Location = New System.Drawing.Point(160, 82)
        Me.web.MinimumSize = New System.Drawing.Size(20, 20)
        Me.web.Name = "web"
        Me.web.Size = New System.Drawing.Size(614, 478)
        Me.web.TabIndex = 101
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(3, 7)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(537, 13)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "Welcome to the help desk of Alrotro FileScout. Here, you can browse help topics o" & _
            "r search for a help keyword."
        '
        'PanelNavi
        '
        Me.PanelNavi.BackColor = System.Drawing.Color.Transparent
        Me.PanelNavi.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PanelNavi.Controls.Add(Me.Label4)
        Me.PanelNavi.Controls.Add(Me.Label1)
        Me.PanelNavi.Controls.Add(Me.Label2)
        Me.PanelNavi.Controls.Add(Me.BForward)
        Me.PanelNavi.Controls.Add(Me.BRefresh)
        Me.PanelNavi.Controls.Add(Me.BBack)
        Me.PanelNavi.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelNavi.Location = New System.Drawing.Point(0, 0)
        Me.PanelNavi.Name = "PanelNavi"
        Me.PanelNavi.Size = New System.Drawing.Size(781, 76)
        Me.PanelNavi.TabIndex = 103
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
        Me.BForward.Location = New System.Drawing.Point(205, 31)
        Me.BForward.Name = "BForward"
        Me.BForward.Size = New System.Drawing.Size(39, 37)
        Me.BForward.TabIndex = 4
        Me.ToolTip.SetToolTip(Me.BForward, "Go forward")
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
        Me.BRefresh.Location = New System.Drawing.Point(250, 31)
        Me.BRefresh.Name = "BRefresh"
        Me.BRefresh.Size = New System.Drawing.Size(39, 37)
        Me.BRefresh.TabIndex = 5
        Me.ToolTip.SetToolTip(Me.BRefresh, "Refresh")
        Me.BRefresh.UseVisualStyleBackColor = True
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
        Me.BBack.Location = New System.Drawing.Point(160, 31)
        Me.BBack.Name = "BBack"
        Me.BBack.Size = New System.Drawing.Size(39, 37)
        Me.BBack.TabIndex = 3
        Me.ToolTip.SetToolTip(Me.BBack, "Go back")
        Me.BBack.UseVisualStyleBackColor = True
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolTip.ShowAlways = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Old English Text MT", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(50, 38)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(105, 26)
        Me.Label1.TabIndex = 153
        Me.Label1.Text = "FileScout"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Brush Script MT", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 31)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(49, 15)
        Me.Label4.TabIndex = 154
        Me.Label4.Text = "Alrotro"
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = My.Resources.Resources.Backcopy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(781, 570)
        Me.Controls.Add(Me.tabC)
        Me.Controls.Add(Me.PanelNavi)
        Me.Controls.Add(Me.web)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "fMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Help Desk : Alrotro FileScout"
        Me.tabC.ResumeLayout(False)
        Me.tabTopics.ResumeLayout(False)
        Me.tabSearch.ResumeLayout(False)
        Me.tabSearch.PerformLayout()
        Me.PanelNavi.ResumeLayout(False)
        Me.PanelNavi.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ImageList As System.Windows.Forms.ImageList
    Friend WithEvents tabC As System.Windows.Forms.TabControl
    Friend WithEvents tabTopics As System.Windows.Forms.TabPage
    Friend WithEvents TreeV As System.Windows.Forms.TreeView
    Friend WithEvents tabSearch As System.Windows.Forms.TabPage
    Friend WithEvents ListB As System.Windows.Forms.ListBox
    Friend WithEvents bSearch As System.Windows.Forms.Button
    Friend WithEvents tFind As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents web As System.Windows.Forms.WebBrowser
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PanelNavi As System.Windows.Forms.Panel
    Friend WithEvents BForward As System.Windows.Forms.Button
    Friend WithEvents BRefresh As System.Windows.Forms.Button
    Friend WithEvents BBack As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label

End Class
