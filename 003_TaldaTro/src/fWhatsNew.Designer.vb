<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fWhatsNew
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fWhatsNew))
        Me.TabC = New System.Windows.Forms.TabControl()
        Me.TabIcon = New System.Windows.Forms.TabPage()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.chkTips = New System.Windows.Forms.CheckBox()
        Me.b9 = New System.Windows.Forms.Button()
        Me.b8 = New System.Windows.Forms.Button()
        Me.b7 = New System.Windows.Forms.Button()
        Me.b6 = New System.Windows.Forms.Button()
        Me.b5 = New System.Windows.Forms.Button()
        Me.b4 = New System.Windows.Forms.Button()
        Me.b3 = New System.Windows.Forms.Button()
        Me.b2 = New System.Windows.Forms.Button()
        Me.b1 = New System.Windows.Forms.Button()
        Me.WebTips = New System.Windows.Forms.WebBrowser()
        Me.TabBackground = New System.Windows.Forms.TabPage()
        Me.chkWhtsNew = New System.Windows.Forms.CheckBox()
        Me.webNew = New System.Windows.Forms.WebBrowser()
        Me.MainImages = New System.Windows.Forms.ImageList(Me.components)
        Me.bHelp = New System.Windows.Forms.Button()
        Me.bOK = New System.Windows.Forms.Button()
        Me.ProText = New System.Windows.Forms.Label()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TabC.SuspendLayout()
        Me.TabIcon.SuspendLayout()
        Me.TabBackground.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabC
        '
        Me.TabC.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabC.Controls.Add(Me.TabIcon)
        Me.TabC.Controls.Add(Me.TabBackground)
        Me.TabC.ImageList = Me.MainImages
        Me.TabC.Location = New System.Drawing.Point(2, 25)
        Me.TabC.Multiline = True
        Me.TabC.Name = "TabC"
        Me.TabC.Padding = New System.Drawing.Point(10, 10)
        Me.TabC.SelectedIndex = 0
        Me.TabC.Size = New System.Drawing.Size(602, 481)
        Me.TabC.TabIndex = 35
        '
        'TabIcon
        '
        Me.TabIcon.Controls.Add(Me.Button1)
        Me.TabIcon.Controls.Add(Me.chkTips)
        Me.TabIcon.Controls.Add(Me.b9)
        Me.TabIcon.Controls.Add(Me.b8)
        Me.TabIcon.Controls.Add(Me.b7)
        Me.TabIcon.Controls.Add(Me.b6)
        Me.TabIcon.Controls.Add(Me.b5)
        Me.TabIcon.Controls.Add(Me.b4)
        Me.TabIcon.Controls.Add(Me.b3)
        Me.TabIcon.Controls.Add(Me.b2)
        Me.TabIcon.Controls.Add(Me.b1)
        Me.TabIcon.Controls.Add(Me.WebTips)
        Me.TabIcon.ImageIndex = 0
        Me.TabIcon.Location = New System.Drawing.Point(4, 37)
        Me.TabIcon.Name = "TabIcon"
        Me.TabIcon.Padding = New System.Windows.Forms.Padding(3)
        Me.TabIcon.Size = New System.Drawing.Size(594, 440)
        Me.TabIcon.TabIndex = 4
        Me.TabIcon.Text = "Tips and lessons"
        Me.TabIcon.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(251, 298)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(93, 23)
        Me.Button1.TabIndex = 204
        Me.Button1.Text = "Next tip"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'chkTips
        '
        Me.chkTips.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkTips.AutoSize = True
        Me.chkTips.BackColor = System.Drawing.Color.Transparent
        Me.chkTips.Checked = True
        Me.chkTips.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkTips.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkTips.Location = New System.Drawing.Point(6, 410)
        Me.chkTips.Name = "chkTips"
        Me.chkTips.Size = New System.Drawing.Size(138, 17)
        Me.chkTips.TabIndex = 203
        Me.chkTips.Text = "Show this tips at startup"
        Me.chkTips.UseVisualStyleBackColor = False
        '
        'b9
        '
        Me.b9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b9.FlatAppearance.BorderSize = 2
        Me.b9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b9.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.b9.Location = New System.Drawing.Point(571, 406)
        Me.b9.Name = "b9"
        Me.b9.Size = New System.Drawing.Size(19, 23)
        Me.b9.TabIndex = 99
        Me.b9.Text = "9"
        Me.b9.UseVisualStyleBackColor = True
        '
        'b8
        '
        Me.b8.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b8.FlatAppearance.BorderSize = 2
        Me.b8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.b8.Location = New System.Drawing.Point(550, 406)
        Me.b8.Name = "b8"
        Me.b8.Size = New System.Drawing.Size(19, 23)
        Me.b8.TabIndex = 98
        Me.b8.Text = "8"
        Me.b8.UseVisualStyleBackColor = True
        '
        'b7
        '
        Me.b7.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b7.FlatAppearance.BorderSize = 2
        Me.b7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.b7.Location = New System.Drawing.Point(529, 406)
        Me.b7.Name = "b7"
        Me.b7.Size = New System.Drawing.Size(19, 23)
        Me.b7.TabIndex = 97
        Me.b7.Text = "7"
        Me.b7.UseVisualStyleBackColor = True
        '
        'b6
        '
        Me.b6.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b6.FlatAppearance.BorderSize = 2
        Me.b6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.b6.Location = New System.Drawing.Point(508, 406)
        Me.b6.Name = "b6"
        Me.b6.Size = New System.Drawing.Size(19, 23)
        Me.b6.TabIndex = 96
        Me.b6.Text = "6"
        Me.b6.UseVisualStyleBackColor = True
        '
        'b5
        '
        Me.b5.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b5.FlatAppearance.BorderSize = 2
        Me.b5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.b5.Location = New System.Drawing.Point(487, 406)
        Me.b5.Name = "b5"
        Me.b5.Size = New System.Drawing.Size(19, 23)
        Me.b5.TabIndex = 95
        Me.b5.Text = "5"
        Me.b5.UseVisualStyleBackColor = True
        '
        'b4
        '
        Me.b4.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b4.FlatAppearance.BorderSize = 2
        Me.b4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.b4.Location = New System.Drawing.Point(466, 406)
        Me.b4.Name = "b4"
        Me.b4.Size = New System.Drawing.Size(19, 23)
        Me.b4.TabIndex = 94
        Me.b4.Text = "4"
        Me.b4.UseVisualStyleBackColor = True
        '
        'b3
        '
        Me.b3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b3.FlatAppearance.BorderSize = 2
        Me.b3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.b3.Location = New System.Drawing.Point(445, 406)
        Me.b3.Name = "b3"
        Me.b3.Size = New System.Drawing.Size(19, 23)
        Me.b3.TabIndex = 93
        Me.b3.Text = "3"
        Me.b3.UseVisualStyleBackColor = True
        '
        'b2
        '
        Me.b2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b2.FlatAppearance.BorderSize = 2
        Me.b2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.b2.Location = New System.Drawing.Point(424, 406)
        Me.b2.Name = "b2"
        Me.b2.Size = New System.Drawing.Size(19, 23)
        Me.b2.TabIndex = 92
        Me.b2.Text = "2"
        Me.b2.UseVisualStyleBackColor = True
        '
        'b1
        '
        Me.b1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.b1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.b1.FlatAppearance.BorderSize = 2
        Me.b1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.b1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.b1.Location = New System.Drawing.Point(403, 406)
        Me.b1.Name = "b1"
        Me.b1.Size = New System.Drawing.Size(19, 23)
        Me.b1.TabIndex = 91
        Me.b1.Text = "1"
        Me.b1.UseVisualStyleBackColor = True
        '
        'WebTips
        '
        Me.WebTips.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.WebTips.Location = New System.Drawing.Point(2, 1)
        Me.WebTips.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebTips.Name = "WebTips"
        Me.WebTips.Size = New System.Drawing.Size(589, 291)
        Me.WebTips.TabIndex = 0
        '
        'TabBackground
        '
        Me.TabBackground.Controls.Add(Me.chkWhtsNew)
        Me.TabBackground.Controls.Add(Me.webNew)
        Me.TabBackground.ImageIndex = 1
        Me.TabBackground.Location = New System.Drawing.Point(4, 37)
        Me.TabBackground.Name = "TabBackground"
        Me.TabBackground.Padding = New System.Windows.Forms.Padding(3)
        Me.TabBackground.Size = New System.Drawing.Size(594, 440)
        Me.TabBackground.TabIndex = 5
        Me.TabBackground.Text = "New features in Alrotro FileScout"
        Me.TabBackground.UseVisualStyleBackColor = True
        '
        'chkWhtsNew
        '
        Me.chkWhtsNew.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.chkWhtsNew.AutoSize = True
        Me.chkWhtsNew.BackColor = System.Drawing.Color.Transparent
        Me.chkWhtsNew.Checked = True
        Me.chkWhtsNew.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkWhtsNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.chkWhtsNew.Location = New System.Drawing.Point(6, 410)
        Me.chkWhtsNew.Name = "chkWhtsNew"
        Me.chkWhtsNew.Size = New System.Drawing.Size(156, 17)
        Me.chkWhtsNew.TabIndex = 203
        Me.chkWhtsNew.Text = "Show what's new at startup"
        Me.chkWhtsNew.UseVisualStyleBackColor = False
        '
        'webNew
        '
        Me.webNew.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.webNew.Location = New System.Drawing.Point(2, 1)
        Me.webNew.MinimumSize = New System.Drawing.Size(20, 20)
        Me.webNew.Name = "webNew"
        Me.webNew.Size = New System.Drawing.Size(589, 393)
        Me.webNew.TabIndex = 0
        '
        'MainImages
        '
        Me.MainImages.ImageStream = CType(resources.GetObject("MainImages.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.MainImages.TransparentColor = System.Drawing.Color.Transparent
        Me.MainImages.Images.SetKeyName(0, "Info.ico")
        Me.MainImages.Images.SetKeyName(1, "Favorites.ico")
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(2, 512)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(72, 23)
        Me.bHelp.TabIndex = 91
        Me.bHelp.Text = "&Help"
        Me.bHelp.UseVisualStyleBackColor = True
        '
        'bOK
        '
        Me.bOK.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(532, 512)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(72, 23)
        Me.bOK.TabIndex = 90
        Me.bOK.Text = "OK"
        Me.bOK.UseVisualStyleBackColor = True
        '
        'ProText
        '
        Me.ProText.AutoSize = True
        Me.ProText.BackColor = System.Drawing.Color.Transparent
        Me.ProText.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProText.Location = New System.Drawing.Point(3, 3)
        Me.ProText.Name = "ProText"
        Me.ProText.Size = New System.Drawing.Size(457, 15)
        Me.ProText.TabIndex = 102
        Me.ProText.Text = "This note will be very hekpful to user to get the maximum usage from this softwar" & _
            "e"
        Me.ProText.TextAlign = System.Drawing.ContentAlignment.MiddleRight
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
        'fWhatsNew
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = My.Resources.Resources.Back_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(607, 538)
        Me.Controls.Add(Me.ProText)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.TabC)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.Name = "fWhatsNew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Tips and new features"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.TabC.ResumeLayout(False)
        Me.TabIcon.ResumeLayout(False)
        Me.TabIcon.PerformLayout()
        Me.TabBackground.ResumeLayout(False)
        Me.TabBackground.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TabC As System.Windows.Forms.TabControl
    Friend WithEvents TabIcon As System.Windows.Forms.TabPage
    Friend WithEvents TabBackground As System.Windows.Forms.TabPage
    Friend WithEvents WebTips As System.Windows.Forms.WebBrowser
    Friend WithEvents webNew As System.Windows.Forms.WebBrowser
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents ProText As System.Windows.Forms.Label
    Friend WithEvents MainImages As System.Windows.Forms.ImageList
    Friend WithEvents b6 As System.Windows.Forms.Button
    Friend WithEvents b5 As System.Windows.Forms.Button
    Friend WithEvents b4 As System.Windows.Forms.Button
    Friend WithEvents b3 As System.Windows.Forms.Button
    Friend WithEvents b2 As System.Windows.Forms.Button
    Friend WithEvents b1 As System.Windows.Forms.Button
    Friend WithEvents b9 As System.Windows.Forms.Button
    Friend WithEvents b8 As System.Windows.Forms.Button
    Friend WithEvents b7 As System.Windows.Forms.Button
    Friend WithEvents chkTips As System.Windows.Forms.CheckBox
    Friend WithEvents chkWhtsNew As System.Windows.Forms.CheckBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
