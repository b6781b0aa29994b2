<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fOpenWith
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fOpenWith))
        Me.bCan = New System.Windows.Forms.Button()
        Me.bHelp = New System.Windows.Forms.Button()
        Me.bOK = New System.Windows.Forms.Button()
        Me.bCustmList = New System.Windows.Forms.Button()
        Me.bOpenWith = New System.Windows.Forms.Button()
        Me.bAllAppList = New System.Windows.Forms.Button()
        Me.PanelSpeciApp = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelMyPro = New System.Windows.Forms.FlowLayoutPanel()
        Me.PanelAllApp = New System.Windows.Forms.FlowLayoutPanel()
        Me.bDeselect = New System.Windows.Forms.Button()
        Me.tabC = New System.Windows.Forms.TabControl()
        Me.tabpMyList = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.bAdd = New System.Windows.Forms.Button()
        Me.MainImages = New System.Windows.Forms.ImageList(Me.components)
        Me.tabPAll = New System.Windows.Forms.TabPage()
        Me.TabPSpeci = New System.Windows.Forms.TabPage()
        Me.ProText = New System.Windows.Forms.Label()
        Me.txtPro = New System.Windows.Forms.TextBox()
        Me.PicProPic = New System.Windows.Forms.PictureBox()
        Me.lProName = New System.Windows.Forms.Label()
        Me.bAddFavo = New System.Windows.Forms.Button()
        Me.OpenD = New System.Windows.Forms.OpenFileDialog()
        Me.tmrDbl = New System.Windows.Forms.Timer(Me.components)
        Me.chkClose = New System.Windows.Forms.CheckBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lFileName = New System.Windows.Forms.Label()
        Me.grOpenWith = New System.Windows.Forms.GroupBox()
        Me.pArrow = New System.Windows.Forms.PictureBox()
        Me.tabC.SuspendLayout()
        Me.tabpMyList.SuspendLayout()
        Me.tabPAll.SuspendLayout()
        Me.TabPSpeci.SuspendLayout()
        CType(Me.PicProPic, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grOpenWith.SuspendLayout()
        CType(Me.pArrow, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bCan
        '
        Me.bCan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCan.Location = New System.Drawing.Point(406, 506)
        Me.bCan.Name = "bCan"
        Me.bCan.Size = New System.Drawing.Size(72, 23)
        Me.bCan.TabIndex = 90
        Me.bCan.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bCan, "Close ")
        Me.bCan.UseVisualStyleBackColor = True
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(3, 506)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(72, 23)
        Me.bHelp.TabIndex = 89
        Me.bHelp.Text = "&Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.Enabled = False
        Me.bOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(480, 506)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(72, 23)
        Me.bOK.TabIndex = 88
        Me.bOK.Text = "Open"
        Me.ToolTip.SetToolTip(Me.bOK, "Open with selected program")
        Me.bOK.UseVisualStyleBackColor = True
        '
        'bCustmList
        '
        Me.bCustmList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bCustmList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCustmList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCustmList.Location = New System.Drawing.Point(6, 301)
        Me.bCustmList.Name = "bCustmList"
        Me.bCustmList.Size = New System.Drawing.Size(103, 23)
        Me.bCustmList.TabIndex = 94
        Me.bCustmList.Text = "Refresh"
        Me.ToolTip.SetToolTip(Me.bCustmList, "Refresh current items")
        Me.bCustmList.UseVisualStyleBackColor = True
        '
        'bOpenWith
        '
        Me.bOpenWith.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bOpenWith.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOpenWith.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOpenWith.Location = New System.Drawing.Point(6, 301)
        Me.bOpenWith.Name = "bOpenWith"
        Me.bOpenWith.Size = New System.Drawing.Size(103, 23)
        Me.bOpenWith.TabIndex = 95
        Me.bOpenWith.Text = "Refresh"
        Me.ToolTip.SetToolTip(Me.bOpenWith, "Refresh current items")
        Me.bOpenWith.UseVisualStyleBackColor = True
        '
        'bAllAppList
        '
        Me.bAllAppList.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bAllAppList.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bAllAppList.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bAllAppList.Location = New System.Drawing.Point(6, 301)
        Me.bAllAppList.Name = "bAllAppList"
        Me.bAllAppList.Size = New System.Drawing.Size(103, 23)
        Me.bAllAppList.TabIndex = 96
        Me.bAllAppList.Text = "Refresh"
        Me.ToolTip.SetToolTip(Me.bAllAppList, "Refresh current items")
        Me.bAllAppList.UseVisualStyleBackColor = True
        '
        'PanelSpeciApp
        '
        Me.PanelSpeciApp.AutoScroll = True
        Me.PanelSpeciApp.BackColor = System.Drawing.Color.White
        Me.PanelSpeciApp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelSpeciApp.Location = New System.Drawing.Point(6, 6)
        Me.PanelSpeciApp.Name = "PanelSpeciApp"
        Me.PanelSpeciApp.Size = New System.Drawing.Size(527, 290)
        Me.PanelSpeciApp.TabIndex = 97
        '
        'PanelMyPro
        '
        Me.PanelMyPro.AutoScroll = True
        Me.PanelMyPro.BackColor = System.Drawing.Color.White
        Me.PanelMyPro.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelMyPro.Location = New System.Drawing.Point(6, 6)
        Me.PanelMyPro.Name = "PanelMyPro"
        Me.PanelMyPro.Size = New System.Drawing.Size(527, 270)
        Me.PanelMyPro.TabIndex = 98
        '
        'PanelAllApp
        '
        Me.PanelAllApp.AutoScroll = True
        Me.PanelAllApp.BackColor = System.Drawing.Color.White
        Me.PanelAllApp.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PanelAllApp.Location = New System.Drawing.Point(6, 6)
        Me.PanelAllApp.Name = "PanelAllApp"
        Me.PanelAllApp.Size = New System.Drawing.Size(527, 290)
        Me.PanelAllApp.TabIndex = 98
        '
        'bDeselect
        '
        Me.bDeselect.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bDeselect.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bDeselect.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bDeselect.Location = New System.Drawing.Point(321, 506)
        Me.bDeselect.Name = "bDeselect"
        Me.bDeselect.Size = New System.Drawing.Size(80, 23)
        Me.bDeselect.TabIndex = 99
        Me.bDeselect.Text = "Deselect"
        Me.bDeselect.UseVisualStyleBackColor = True
        Me.bDeselect.Visible = False
        '
        'tabC
        '
        Me.tabC.Controls.Add(Me.tabpMyList)
        Me.tabC.Controls.Add(Me.tabPAll)
        Me.tabC.Controls.Add(Me.TabPSpeci)
        Me.tabC.ImageList = Me.MainImages
        Me.tabC.Location = New System.Drawing.Point(6, 26)
        Me.tabC.Margin = New System.Windows.Forms.Padding(4)
        Me.tabC.Name = "tabC"
        Me.tabC.Padding = New System.Drawing.Point(12, 10)
        Me.tabC.SelectedIndex = 0
        Me.tabC.Size = New System.Drawing.Size(547, 376)
        Me.tabC.SizeMode = System.Windows.Forms.TabSizeMode.FillToRight
        Me.tabC.TabIndex = 100
        '
        'tabpMyList
        '
        Me.tabpMyList.Controls.Add(Me.Label3)
        Me.tabpMyList.Controls.Add(Me.Button2)
        Me.tabpMyList.Controls.Add(Me.Button1)
        Me.tabpMyList.Controls.Add(Me.bAdd)
        Me.tabpMyList.Controls.Add(Me.PanelMyPro)
        Me.tabpMyList.Controls.Add(Me.bCustmList)
        Me.tabpMyList.ImageIndex = 0
        Me.tabpMyList.Location = New System.Drawing.Point(4, 37)
        Me.tabpMyList.Name = "tabpMyList"
        Me.tabpMyList.Padding = New System.Windows.Forms.Padding(3)
        Me.tabpMyList.Size = New System.Drawing.Size(539, 335)
        Me.tabpMyList.TabIndex = 0
        Me.tabpMyList.Text = "My programs"
        Me.tabpMyList.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 279)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(332, 15)
        Me.Label3.TabIndex = 102
        Me.Label3.Text = "These programs will be located in your file right click menu"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Button2
        '
        Me.Button2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button2.Location = New System.Drawing.Point(233, 301)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(66, 23)
        Me.Button2.TabIndex = 101
        Me.Button2.Text = "Clear"
        Me.ToolTip.SetToolTip(Me.Button2, "Clear mt program list")
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(302, 301)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(103, 23)
        Me.Button1.TabIndex = 100
        Me.Button1.Text = "Remove selected"
        Me.ToolTip.SetToolTip(Me.Button1, "Remove selected program from the list")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'bAdd
        '
        Me.bAdd.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bAdd.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bAdd.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bAdd.ImageIndex = 3
        Me.bAdd.ImageList = Me.MainImages
        Me.bAdd.Location = New System.Drawing.Point(408, 301)
        Me.bAdd.Name = "bAdd"
        Me.bAdd.Size = New System.Drawing.Size(125, 23)
        Me.bAdd.TabIndex = 99
        Me.bAdd.Text = "Add a program..."
        Me.ToolTip.SetToolTip(Me.bAdd, "Add a custom program to list")
        Me.bAdd.UseVisualStyleBackColor = True
        '
        'MainImages
        '
        Me.MainImages.ImageStream = CType(resources.GetObject("MainImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MainImages.TransparentColor = System.Drawing.Color.Transparent
        Me.MainImages.Images.SetKeyName(0, "Favorites.ico")
        Me.MainImages.Images.SetKeyName(1, "1269084466_task.png")
        Me.MainImages.Images.SetKeyName(2, "1269095623_Web1.ico")
        Me.MainImages.Images.SetKeyName(3, "add.ico")
        '
        'tabPAll
        '
        Me.tabPAll.Controls.Add(Me.PanelAllApp)
        Me.tabPAll.Controls.Add(Me.bAllAppList)
        Me.tabPAll.ImageIndex = 1
        Me.tabPAll.Location = New System.Drawing.Point(4, 37)
        Me.tabPAll.Name = "tabPAll"
        Me.tabPAll.Padding = New System.Windows.Forms.Padding(3)
        Me.tabPAll.Size = New System.Drawing.Size(539, 335)
        Me.tabPAll.TabIndex = 3
        Me.tabPAll.Text = "All programs"
        Me.tabPAll.UseVisualStyleBackColor = True
        '
        'TabPSpeci
        '
        Me.TabPSpeci.Controls.Add(Me.PanelSpeciApp)
        Me.TabPSpeci.Controls.Add(Me.bOpenWith)
        Me.TabPSpeci.ImageIndex = 2
        Me.TabPSpeci.Location = New System.Drawing.Point(4, 37)
        Me.TabPSpeci.Name = "TabPSpeci"
        Me.TabPSpeci.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPSpeci.Size = New System.Drawing.Size(539, 335)
        Me.TabPSpeci.TabIndex = 1
        Me.TabPSpeci.Text = "Specified applications"
        Me.TabPSpeci.UseVisualStyleBackColor = True
        '
        'ProText
        '
        Me.ProText.AutoSize = True
        Me.ProText.BackColor = System.Drawing.Color.Transparent
        Me.ProText.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProText.Location = New System.Drawing.Point(6, 7)
        Me.ProText.Name = "ProText"
        Me.ProText.Size = New System.Drawing.Size(218, 15)
        Me.ProText.TabIndex = 101
        Me.ProText.Text = "Please select a program to open with..."
        Me.ProText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'txtPro
        '
        Me.txtPro.BackColor = System.Drawing.Color.AliceBlue
        Me.txtPro.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.txtPro.Location = New System.Drawing.Point(248, 61)
        Me.txtPro.Name = "txtPro"
        Me.txtPro.ReadOnly = True
        Me.txtPro.Size = New System.Drawing.Size(269, 23)
        Me.txtPro.TabIndex = 189
        Me.txtPro.Text = "Unknown"
        '
        'PicProPic
        '
        Me.PicProPic.BackColor = System.Drawing.Color.Transparent
        Me.PicProPic.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PicProPic.Location = New System.Drawing.Point(248, 16)
        Me.PicProPic.Name = "PicProPic"
        Me.PicProPic.Size = New System.Drawing.Size(41, 39)
        Me.PicProPic.TabIndex = 200
        Me.PicProPic.TabStop = False
        '
        'lProName
        '
        Me.lProName.BackColor = System.Drawing.Color.Transparent
        Me.lProName.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lProName.Location = New System.Drawing.Point(295, 17)
        Me.lProName.Name = "lProName"
        Me.lProName.Size = New System.Drawing.Size(247, 38)
        Me.lProName.TabIndex = 199
        Me.lProName.Text = "Default repetition" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "k"
        Me.lProName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'bAddFavo
        '
        Me.bAddFavo.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bAddFavo.BackColor = System.Drawing.Color.Transparent
        Me.bAddFavo.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.bAddFavo.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bAddFavo.FlatAppearance.BorderSize = 0
        Me.bAddFavo.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Gray
        Me.bAddFavo.FlatAppearance.MouseOverBackColor = System.Drawing.Color.DarkGray
        Me.bAddFavo.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.bAddFavo.ImageIndex = 3
        Me.bAddFavo.ImageList = Me.MainImages
        Me.bAddFavo.Location = New System.Drawing.Point(520, 60)
        Me.bAddFavo.Name = "bAddFavo"
        Me.bAddFavo.Size = New System.Drawing.Size(22, 22)
        Me.bAddFavo.TabIndex = 201
        Me.ToolTip.SetToolTip(Me.bAddFavo, "Add to my list")
        Me.bAddFavo.UseVisualStyleBackColor = False
        '
        'OpenD
        '
        Me.OpenD.Filter = "Programs (*.exe)|*.exe"
        Me.OpenD.Title = "Select a program"
        '
        'tmrDbl
        '
        Me.tmrDbl.Interval = 500
        '
        'chkClose
        '
        Me.chkClose.AutoSize = True
        Me.chkClose.BackColor = System.Drawing.Color.Transparent
        Me.chkClose.Checked = True
        Me.chkClose.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkClose.Location = New System.Drawing.Point(7, 67)
        Me.chkClose.Name = "chkClose"
        Me.chkClose.Size = New System.Drawing.Size(174, 17)
        Me.chkClose.TabIndex = 202
        Me.chkClose.Text = "Close this window automatically"
        Me.ToolTip.SetToolTip(Me.chkClose, "This dialof will be closed after you execute a program")
        Me.chkClose.UseVisualStyleBackColor = False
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
        'lFileName
        '
        Me.lFileName.BackColor = System.Drawing.Color.Transparent
        Me.lFileName.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFileName.Location = New System.Drawing.Point(4, 17)
        Me.lFileName.Name = "lFileName"
        Me.lFileName.Size = New System.Drawing.Size(212, 38)
        Me.lFileName.TabIndex = 203
        Me.lFileName.Text = "Unknown"
        Me.lFileName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grOpenWith
        '
        Me.grOpenWith.BackColor = System.Drawing.Color.Transparent
        Me.grOpenWith.Controls.Add(Me.pArrow)
        Me.grOpenWith.Controls.Add(Me.lFileName)
        Me.grOpenWith.Controls.Add(Me.chkClose)
        Me.grOpenWith.Controls.Add(Me.bAddFavo)
        Me.grOpenWith.Controls.Add(Me.txtPro)
        Me.grOpenWith.Controls.Add(Me.PicProPic)
        Me.grOpenWith.Controls.Add(Me.lProName)
        Me.grOpenWith.Location = New System.Drawing.Point(6, 409)
        Me.grOpenWith.Name = "grOpenWith"
        Me.grOpenWith.Size = New System.Drawing.Size(547, 94)
        Me.grOpenWith.TabIndex = 204
        Me.grOpenWith.TabStop = False
        Me.grOpenWith.Text = "Open with details"
        Me.grOpenWith.Visible = False
        '
        'pArrow
        '
        Me.pArrow.BackColor = System.Drawing.Color.Transparent
        Me.pArrow.BackgroundImage = My.Resources.leftArrow
        Me.pArrow.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pArrow.Location = New System.Drawing.Point(222, 25)
        Me.pArrow.Name = "pArrow"
        Me.pArrow.Size = New System.Drawing.Size(18, 22)
        Me.pArrow.TabIndex = 204
        Me.pArrow.TabStop = False
        '
        'fOpenWith
        '
        Me.AcceptButton = Me.bOK
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = My.Resources.Back_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bCan
        Me.ClientSize = New System.Drawing.Size(557, 535)
        Me.Controls.Add(Me.grOpenWith)
        Me.Controls.Add(Me.ProText)
        Me.Controls.Add(Me.tabC)
        Me.Controls.Add(Me.bDeselect)
        Me.Controls.Add(Me.bCan)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.bOK)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fOpenWith"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Open with..."
        Me.tabC.ResumeLayout(False)
        Me.tabpMyList.ResumeLayout(False)
        Me.tabpMyList.PerformLayout()
        Me.tabPAll.ResumeLayout(False)
        Me.TabPSpeci.ResumeLayout(False)
        CType(Me.PicProPic, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grOpenWith.ResumeLayout(False)
        Me.grOpenWith.PerformLayout()
        CType(Me.pArrow, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bCan As System.Windows.Forms.Button
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents bCustmList As System.Windows.Forms.Button
    Friend WithEvents bAllAppList As System.Windows.Forms.Button
    Friend WithEvents PanelSpeciApp As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PanelMyPro As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents PanelAllApp As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents bDeselect As System.Windows.Forms.Button
    Friend WithEvents tabC As System.Windows.Forms.TabControl
    Friend WithEvents tabpMyList As System.Windows.Forms.TabPage
    Friend WithEvents TabPSpeci As System.Windows.Forms.TabPage
    Friend WithEvents tabPAll As System.Windows.Forms.TabPage
    Friend WithEvents ProText As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents bAdd As System.Windows.Forms.Button
    Friend WithEvents bOpenWith As System.Windows.Forms.Button
    Friend WithEvents txtPro As System.Windows.Forms.TextBox
    Friend WithEvents PicProPic As System.Windows.Forms.PictureBox
    Friend WithEvents lProName As System.Windows.Forms.Label
    Friend WithEvents bAddFavo As System.Windows.Forms.Button
    Friend WithEvents MainImages As System.Windows.Forms.ImageList
    Friend WithEvents OpenD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents tmrDbl As System.Windows.Forms.Timer
    Friend WithEvents chkClose As System.Windows.Forms.CheckBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lFileName As System.Windows.Forms.Label
    Friend WithEvents grOpenWith As System.Windows.Forms.GroupBox
    Friend WithEvents pArrow As System.Windows.Forms.PictureBox
End Class
