<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fChnageIconBack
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fChnageIconBack))
        Me.TabC = New System.Windows.Forms.TabControl()
        Me.TabIcon = New System.Windows.Forms.TabPage()
        Me.grExtract = New System.Windows.Forms.GroupBox()
        Me.bconBrowse = New System.Windows.Forms.Button()
        Me.ticonPath = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.picIcon = New System.Windows.Forms.PictureBox()
        Me.grDefault = New System.Windows.Forms.GroupBox()
        Me.picDefault = New System.Windows.Forms.PictureBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.rbAnyIco = New System.Windows.Forms.RadioButton()
        Me.rbDefault = New System.Windows.Forms.RadioButton()
        Me.TabBackground = New System.Windows.Forms.TabPage()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.grBackg = New System.Windows.Forms.GroupBox()
        Me.pbox = New System.Windows.Forms.PictureBox()
        Me.bBack = New System.Windows.Forms.Button()
        Me.tbackpath = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.picBack = New System.Windows.Forms.PictureBox()
        Me.rbBack = New System.Windows.Forms.RadioButton()
        Me.rbNone = New System.Windows.Forms.RadioButton()
        Me.MyImages = New System.Windows.Forms.ImageList(Me.components)
        Me.OpenBackD = New System.Windows.Forms.OpenFileDialog()
        Me.OpenIconD = New System.Windows.Forms.OpenFileDialog()
        Me.bCan = New System.Windows.Forms.Button()
        Me.bHelp = New System.Windows.Forms.Button()
        Me.bOK = New System.Windows.Forms.Button()
        Me.lcaption = New System.Windows.Forms.Label()
        Me.lFoldername = New System.Windows.Forms.Label()
        Me.picFolder = New System.Windows.Forms.PictureBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabC.SuspendLayout()
        Me.TabIcon.SuspendLayout()
        Me.grExtract.SuspendLayout()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.grDefault.SuspendLayout()
        CType(Me.picDefault, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabBackground.SuspendLayout()
        Me.grBackg.SuspendLayout()
        CType(Me.pbox, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picBack, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picFolder, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabC
        '
        Me.TabC.Controls.Add(Me.TabIcon)
        Me.TabC.Controls.Add(Me.TabBackground)
        Me.TabC.ImageList = Me.MyImages
        Me.TabC.Location = New System.Drawing.Point(3, 65)
        Me.TabC.Multiline = True
        Me.TabC.Name = "TabC"
        Me.TabC.Padding = New System.Drawing.Point(10, 8)
        Me.TabC.SelectedIndex = 0
        Me.TabC.Size = New System.Drawing.Size(458, 293)
        Me.TabC.TabIndex = 34
        '
        'TabIcon
        '
        Me.TabIcon.Controls.Add(Me.grExtract)
        Me.TabIcon.Controls.Add(Me.grDefault)
        Me.TabIcon.Controls.Add(Me.rbAnyIco)
        Me.TabIcon.Controls.Add(Me.rbDefault)
        Me.TabIcon.ImageIndex = 0
        Me.TabIcon.Location = New System.Drawing.Point(4, 33)
        Me.TabIcon.Name = "TabIcon"
        Me.TabIcon.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIcon.Size = New System.Drawing.Size(450, 256)
        Me.TabIcon.TabIndex = 4
        Me.TabIcon.Text = "Folder icon"
        Me.TabIcon.UseVisualStyleBackColor = True
        '
        'grExtract
        '
        Me.grExtract.Controls.Add(Me.bconBrowse)
        Me.grExtract.Controls.Add(Me.ticonPath)
        Me.grExtract.Controls.Add(Me.Label2)
        Me.grExtract.Controls.Add(Me.picIcon)
        Me.grExtract.Location = New System.Drawing.Point(6, 126)
        Me.grExtract.Name = "grExtract"
        Me.grExtract.Size = New System.Drawing.Size(438, 100)
        Me.grExtract.TabIndex = 4
        Me.grExtract.TabStop = False
        Me.grExtract.Text = "Options"
        '
        'bconBrowse
        '
        Me.bconBrowse.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bconBrowse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bconBrowse.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bconBrowse.Location = New System.Drawing.Point(333, 60)
        Me.bconBrowse.Name = "bconBrowse"
        Me.bconBrowse.Size = New System.Drawing.Size(33, 23)
        Me.bconBrowse.TabIndex = 172
        Me.bconBrowse.Text = "..."
        Me.ToolTip.SetToolTip(Me.bconBrowse, "Browse icon")
        Me.bconBrowse.UseVisualStyleBackColor = True
        '
        'ticonPath
        '
        Me.ticonPath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ticonPath.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ticonPath.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.ticonPath.Location = New System.Drawing.Point(9, 60)
        Me.ticonPath.Name = "ticonPath"
        Me.ticonPath.ReadOnly = True
        Me.ticonPath.Size = New System.Drawing.Size(320, 23)
        Me.ticonPath.TabIndex = 174
        Me.ticonPath.Text = "Unknown"
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(6, 18)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(426, 32)
        Me.Label2.TabIndex = 173
        Me.Label2.Text = "Here you can select any file from your computer. It will automatically extract th" & _
            "e file assocoated icon"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'picIcon
        '
        Me.picIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picIcon.Location = New System.Drawing.Point(372, 52)
        Me.picIcon.Name = "picIcon"
        Me.picIcon.Size = New System.Drawing.Size(60, 42)
        Me.picIcon.TabIndex = 169
        Me.picIcon.TabStop = False
        '
        'grDefault
        '
        Me.grDefault.Controls.Add(Me.picDefault)
        Me.grDefault.Controls.Add(Me.Label51)
        Me.grDefault.Location = New System.Drawing.Point(6, 30)
        Me.grDefault.Name = "grDefault"
        Me.grDefault.Size = New System.Drawing.Size(438, 67)
        Me.grDefault.TabIndex = 3
        Me.grDefault.TabStop = False
        Me.grDefault.Text = "Options"
        '
        'picDefault
        '
        Me.picDefault.BackgroundImage = My.Resources.Resources.Folder
        Me.picDefault.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picDefault.Location = New System.Drawing.Point(372, 16)
        Me.picDefault.Name = "picDefault"
        Me.picDefault.Size = New System.Drawing.Size(60, 42)
        Me.picDefault.TabIndex = 167
        Me.picDefault.TabStop = False
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.Black
        Me.Label51.Location = New System.Drawing.Point(6, 16)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(360, 42)
        Me.Label51.TabIndex = 166
        Me.Label51.Text = "The icon of the folder will be the default folder icon as shown in the picture."
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'rbAnyIco
        '
        Me.rbAnyIco.AutoSize = True
        Me.rbAnyIco.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbAnyIco.Location = New System.Drawing.Point(6, 103)
        Me.rbAnyIco.Name = "rbAnyIco"
        Me.rbAnyIco.Size = New System.Drawing.Size(129, 17)
        Me.rbAnyIco.TabIndex = 2
        Me.rbAnyIco.Text = "Extract icon from a file"
        Me.rbAnyIco.UseVisualStyleBackColor = True
        '
        'rbDefault
        '
        Me.rbDefault.AutoSize = True
        Me.rbDefault.Checked = True
        Me.rbDefault.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbDefault.Location = New System.Drawing.Point(6, 7)
        Me.rbDefault.Name = "rbDefault"
        Me.rbDefault.Size = New System.Drawing.Size(111, 17)
        Me.rbDefault.TabIndex = 0
        Me.rbDefault.TabStop = True
        Me.rbDefault.Text = "Default folder icon"
        Me.rbDefault.UseVisualStyleBackColor = True
        '
        'TabBackground
        '
        Me.TabBackground.Controls.Add(Me.Label3)
        Me.TabBackground.Controls.Add(Me.grBackg)
        Me.TabBackground.Controls.Add(Me.rbBack)
        Me.TabBackground.Controls.Add(Me.rbNone)
        Me.TabBackground.ImageIndex = 1
        Me.TabBackground.Location = New System.Drawing.Point(4, 33)
        Me.TabBackground.Name = "TabBackground"
        Me.TabBackground.Padding = New System.Windows.Forms.Padding(3)
        Me.TabBackground.Size = New System.Drawing.Size(450, 256)
        Me.TabBackground.TabIndex = 5
        Me.TabBackground.Text = "Folder background"
        Me.TabBackground.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(12, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(426, 26)
        Me.Label3.TabIndex = 174
        Me.Label3.Text = "No background image for the current folder"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'grBackg
        '
        Me.grBackg.Controls.Add(Me.pbox)
        Me.grBackg.Controls.Add(Me.bBack)
        Me.grBackg.Controls.Add(Me.tbackpath)
        Me.grBackg.Controls.Add(Me.Label1)
        Me.grBackg.Controls.Add(Me.picBack)
        Me.grBackg.Enabled = False
        Me.grBackg.Location = New System.Drawing.Point(6, 88)
        Me.grBackg.Name = "grBackg"
        Me.grBackg.Size = New System.Drawing.Size(438, 162)
        Me.grBackg.TabIndex = 8
        Me.grBackg.TabStop = False
        Me.grBackg.Text = "Options"
        '
        'pbox
        '
        Me.pbox.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.pbox.Location = New System.Drawing.Point(9, 98)
        Me.pbox.Name = "pbox"
        Me.pbox.Size = New System.Drawing.Size(15, 19)
        Me.pbox.TabIndex = 175
        Me.pbox.TabStop = False
        '
        'bBack
        '
        Me.bBack.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bBack.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bBack.Location = New System.Drawing.Point(253, 123)
        Me.bBack.Name = "bBack"
        Me.bBack.Size = New System.Drawing.Size(33, 23)
        Me.bBack.TabIndex = 172
        Me.bBack.Text = "..."
        Me.ToolTip.SetToolTip(Me.bBack, "Browse image")
        Me.bBack.UseVisualStyleBackColor = True
        '
        'tbackpath
        '
        Me.tbackpath.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.tbackpath.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.tbackpath.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.tbackpath.Location = New System.Drawing.Point(9, 123)
        Me.tbackpath.Name = "tbackpath"
        Me.tbackpath.ReadOnly = True
        Me.tbackpath.Size = New System.Drawing.Size(238, 23)
        Me.tbackpath.TabIndex = 174
        Me.tbackpath.Text = "Unknown"
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(6, 23)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(280, 62)
        Me.Label1.TabIndex = 173
        Me.Label1.Text = "Here you can select any picture as your folder background. By selecting a dark im" & _
            "ages, you will not be able to identifying the icons in the folder"
        '
        'picBack
        '
        Me.picBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picBack.Location = New System.Drawing.Point(292, 17)
        Me.picBack.Name = "picBack"
        Me.picBack.Size = New System.Drawing.Size(140, 129)
        Me.picBack.TabIndex = 169
        Me.picBack.TabStop = False
        '
        'rbBack
        '
        Me.rbBack.AutoSize = True
        Me.rbBack.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbBack.Location = New System.Drawing.Point(6, 65)
        Me.rbBack.Name = "rbBack"
        Me.rbBack.Size = New System.Drawing.Size(86, 17)
        Me.rbBack.TabIndex = 6
        Me.rbBack.Text = "Choose a file"
        Me.rbBack.UseVisualStyleBackColor = True
        '
        'rbNone
        '
        Me.rbNone.AutoSize = True
        Me.rbNone.Checked = True
        Me.rbNone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rbNone.Location = New System.Drawing.Point(6, 8)
        Me.rbNone.Name = "rbNone"
        Me.rbNone.Size = New System.Drawing.Size(99, 17)
        Me.rbNone.TabIndex = 5
        Me.rbNone.TabStop = True
        Me.rbNone.Text = "No background"
        Me.rbNone.UseVisualStyleBackColor = True
        '
        'MyImages
        '
        Me.MyImages.ImageStream = CType(resources.GetObject("MyImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MyImages.TransparentColor = System.Drawing.Color.Transparent
        Me.MyImages.Images.SetKeyName(0, "max2.ico")
        Me.MyImages.Images.SetKeyName(1, "Pic.ico")
        '
        'OpenBackD
        '
        Me.OpenBackD.Filter = "Picture files (*.jpg, *.bmp)|*.jpg;*.bmp;*.gif;*.png"
        '
        'OpenIconD
        '
        Me.OpenIconD.Filter = "Icon files (*.ico)|*.ico|All files (*.*)|*.*"
        '
        'bCan
        '
        Me.bCan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCan.Location = New System.Drawing.Point(315, 367)
        Me.bCan.Name = "bCan"
        Me.bCan.Size = New System.Drawing.Size(72, 23)
        Me.bCan.TabIndex = 93
        Me.bCan.Text = "Close"
        Me.ToolTip.SetToolTip(Me.bCan, "Close")
        Me.bCan.UseVisualStyleBackColor = True
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(3, 367)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(72, 23)
        Me.bHelp.TabIndex = 92
        Me.bHelp.Text = "&Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(389, 367)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(72, 23)
        Me.bOK.TabIndex = 91
        Me.bOK.Text = "OK"
        Me.ToolTip.SetToolTip(Me.bOK, "Accept")
        Me.bOK.UseVisualStyleBackColor = True
        '
        'lcaption
        '
        Me.lcaption.AutoSize = True
        Me.lcaption.BackColor = System.Drawing.Color.Transparent
        Me.lcaption.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcaption.Location = New System.Drawing.Point(43, 14)
        Me.lcaption.Name = "lcaption"
        Me.lcaption.Size = New System.Drawing.Size(132, 19)
        Me.lcaption.TabIndex = 94
        Me.lcaption.Text = "Default repetition"
        '
        'lFoldername
        '
        Me.lFoldername.AutoSize = True
        Me.lFoldername.BackColor = System.Drawing.Color.Transparent
        Me.lFoldername.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFoldername.ForeColor = System.Drawing.Color.Black
        Me.lFoldername.Location = New System.Drawing.Point(4, 41)
        Me.lFoldername.Name = "lFoldername"
        Me.lFoldername.Size = New System.Drawing.Size(423, 15)
        Me.lFoldername.TabIndex = 153
        Me.lFoldername.Text = "File format gf f f fgfgfgf gf fd gfgfgfgf gfgdfgfdgf fgfgdfgfdgfdg fgfgfgfg fggg g" & _
            "fgf"
        '
        'picFolder
        '
        Me.picFolder.BackColor = System.Drawing.Color.Transparent
        Me.picFolder.BackgroundImage = My.Resources.Resources.Folder
        Me.picFolder.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.picFolder.Location = New System.Drawing.Point(6, 5)
        Me.picFolder.Name = "picFolder"
        Me.picFolder.Size = New System.Drawing.Size(35, 33)
        Me.picFolder.TabIndex = 168
        Me.picFolder.TabStop = False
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
        'fChnageIconBack
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = My.Resources.Resources.Back_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bCan
        Me.ClientSize = New System.Drawing.Size(464, 397)
        Me.Controls.Add(Me.picFolder)
        Me.Controls.Add(Me.lFoldername)
        Me.Controls.Add(Me.lcaption)
        Me.Controls.Add(Me.bCan)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.TabC)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fChnageIconBack"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Change appearance"
        Me.TabC.ResumeLayout(False)
        Me.TabIcon.ResumeLayout(False)
        Me.TabIcon.PerformLayout()
        Me.grExtract.ResumeLayout(False)
        Me.grExtract.PerformLayout()
        CType(Me.picIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.grDefault.ResumeLayout(False)
        CType(Me.picDefault, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabBackground.ResumeLayout(False)
        Me.TabBackground.PerformLayout()
        Me.grBackg.ResumeLayout(False)
        Me.grBackg.PerformLayout()
        CType(Me.pbox, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picFolder, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabC As System.Windows.Forms.TabControl
    Friend WithEvents TabIcon As System.Windows.Forms.TabPage
    Friend WithEvents TabBackground As System.Windows.Forms.TabPage
    Friend WithEvents MyImages As System.Windows.Forms.ImageList
    Friend WithEvents OpenBackD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents grExtract As System.Windows.Forms.GroupBox
    Friend WithEvents grDefault As System.Windows.Forms.GroupBox
    Friend WithEvents rbAnyIco As System.Windows.Forms.RadioButton
    Friend WithEvents rbDefault As System.Windows.Forms.RadioButton
    Friend WithEvents OpenIconD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents picIcon As System.Windows.Forms.PictureBox
    Friend WithEvents picDefault As System.Windows.Forms.PictureBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents bconBrowse As System.Windows.Forms.Button
    Friend WithEvents ticonPath As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bCan As System.Windows.Forms.Button
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents grBackg As System.Windows.Forms.GroupBox
    Friend WithEvents bBack As System.Windows.Forms.Button
    Friend WithEvents tbackpath As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents picBack As System.Windows.Forms.PictureBox
    Friend WithEvents rbBack As System.Windows.Forms.RadioButton
    Friend WithEvents rbNone As System.Windows.Forms.RadioButton
    Friend WithEvents pbox As System.Windows.Forms.PictureBox
    Friend WithEvents lcaption As System.Windows.Forms.Label
    Friend WithEvents lFoldername As System.Windows.Forms.Label
    Friend WithEvents picFolder As System.Windows.Forms.PictureBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
