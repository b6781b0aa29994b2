<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fAbout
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fAbout))
        Me.bSize = New System.Windows.Forms.Button
        Me.lcopyright = New System.Windows.Forms.Label
        Me.lDeployment = New System.Windows.Forms.Label
        Me.lSize = New System.Windows.Forms.Label
        Me.lVersion = New System.Windows.Forms.Label
        Me.lAuthor = New System.Windows.Forms.Label
        Me.lProduct = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.lDes = New System.Windows.Forms.Label
        Me.bOk = New System.Windows.Forms.Button
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.pIcon = New System.Windows.Forms.PictureBox
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.tUpdate = New System.Windows.Forms.Timer(Me.components)
        Me.Label1 = New System.Windows.Forms.Label
        Me.LlblWeb = New System.Windows.Forms.LinkLabel
        CType(Me.pIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bSize
        '
        Me.bSize.Location = New System.Drawing.Point(391, 12)
        Me.bSize.Name = "bSize"
        Me.bSize.Size = New System.Drawing.Size(40, 23)
        Me.bSize.TabIndex = 151
        Me.bSize.Text = "Size"
        Me.bSize.UseVisualStyleBackColor = True
        Me.bSize.Visible = False
        '
        'lcopyright
        '
        Me.lcopyright.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.lcopyright.AutoSize = True
        Me.lcopyright.BackColor = System.Drawing.Color.Transparent
        Me.lcopyright.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lcopyright.ForeColor = System.Drawing.Color.Black
        Me.lcopyright.Location = New System.Drawing.Point(1, 207)
        Me.lcopyright.Name = "lcopyright"
        Me.lcopyright.Size = New System.Drawing.Size(72, 15)
        Me.lcopyright.TabIndex = 150
        Me.lcopyright.Text = "Deployment"
        '
        'lDeployment
        '
        Me.lDeployment.AutoSize = True
        Me.lDeployment.BackColor = System.Drawing.Color.Transparent
        Me.lDeployment.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDeployment.ForeColor = System.Drawing.Color.Black
        Me.lDeployment.Location = New System.Drawing.Point(113, 152)
        Me.lDeployment.Name = "lDeployment"
        Me.lDeployment.Size = New System.Drawing.Size(185, 15)
        Me.lDeployment.TabIndex = 149
        Me.lDeployment.Text = ": From 04:02:2009 to 21:08:2010"
        '
        'lSize
        '
        Me.lSize.AutoSize = True
        Me.lSize.BackColor = System.Drawing.Color.Transparent
        Me.lSize.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lSize.ForeColor = System.Drawing.Color.Black
        Me.lSize.Location = New System.Drawing.Point(113, 134)
        Me.lSize.Name = "lSize"
        Me.lSize.Size = New System.Drawing.Size(88, 15)
        Me.lSize.TabIndex = 148
        Me.lSize.Text = "Memory Usage"
        '
        'lVersion
        '
        Me.lVersion.AutoSize = True
        Me.lVersion.BackColor = System.Drawing.Color.Transparent
        Me.lVersion.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lVersion.ForeColor = System.Drawing.Color.Black
        Me.lVersion.Location = New System.Drawing.Point(113, 116)
        Me.lVersion.Name = "lVersion"
        Me.lVersion.Size = New System.Drawing.Size(49, 15)
        Me.lVersion.TabIndex = 147
        Me.lVersion.Text = "Version"
        '
        'lAuthor
        '
        Me.lAuthor.AutoSize = True
        Me.lAuthor.BackColor = System.Drawing.Color.Transparent
        Me.lAuthor.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lAuthor.ForeColor = System.Drawing.Color.Black
        Me.lAuthor.Location = New System.Drawing.Point(113, 98)
        Me.lAuthor.Name = "lAuthor"
        Me.lAuthor.Size = New System.Drawing.Size(118, 15)
        Me.lAuthor.TabIndex = 146
        Me.lAuthor.Text = ": A. Developer"
        '
        'lProduct
        '
        Me.lProduct.AutoSize = True
        Me.lProduct.BackColor = System.Drawing.Color.Transparent
        Me.lProduct.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lProduct.ForeColor = System.Drawing.Color.Black
        Me.lProduct.Location = New System.Drawing.Point(113, 80)
        Me.lProduct.Name = "lProduct"
        Me.lProduct.Size = New System.Drawing.Size(84, 15)
        Me.lProduct.TabIndex = 145
        Me.lProduct.Text = "Product Name"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Location = New System.Drawing.Point(13, 151)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(72, 15)
        Me.Label8.TabIndex = 144
        Me.Label8.Text = "Deployment"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(13, 134)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(88, 15)
        Me.Label7.TabIndex = 143
        Me.Label7.Text = "Memory Usage"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(13, 116)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(49, 15)
        Me.Label6.TabIndex = 142
        Me.Label6.Text = "Version"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(13, 98)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 15)
        Me.Label5.TabIndex = 141
        Me.Label5.Text = "Author"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(13, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 15)
        Me.Label4.TabIndex = 140
        Me.Label4.Text = "Product Name"
        '
        'lDes
        '
        Me.lDes.BackColor = System.Drawing.Color.Transparent
        Me.lDes.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDes.ForeColor = System.Drawing.Color.Black
        Me.lDes.Location = New System.Drawing.Point(94, 46)
        Me.lDes.Name = "lDes"
        Me.lDes.Size = New System.Drawing.Size(285, 34)
        Me.lDes.TabIndex = 139
        Me.lDes.Text = "WebPlaza"
        '
        'bOk
        '
        Me.bOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOk.Location = New System.Drawing.Point(360, 202)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(75, 23)
        Me.bOk.TabIndex = 135
        Me.bOk.Text = "&OK"
        Me.ToolTip.SetToolTip(Me.bOk, "Accept")
        Me.bOk.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(212, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(121, 26)
        Me.Label3.TabIndex = 138
        Me.Label3.Text = "SwitchBoard"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Brush Script MT", 26.25!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Italic), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(89, 9)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(124, 43)
        Me.Label2.TabIndex = 137
        Me.Label2.Text = "Alrotro"
        '
        'pIcon
        '
        Me.pIcon.BackColor = System.Drawing.Color.Transparent
        Me.pIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.pIcon.Location = New System.Drawing.Point(21, 12)
        Me.pIcon.Name = "pIcon"
        Me.pIcon.Size = New System.Drawing.Size(52, 52)
        Me.pIcon.TabIndex = 136
        Me.pIcon.TabStop = False
        '
        'ToolTip
        '
        Me.ToolTip.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolTip.ShowAlways = True
        '
        'tUpdate
        '
        Me.tUpdate.Enabled = True
        Me.tUpdate.Interval = 1000
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Old English Text MT", 20.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(203, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(140, 32)
        Me.Label1.TabIndex = 152
        Me.Label1.Text = "FileScout"
        '
        'LlblWeb
        '
        Me.LlblWeb.AutoSize = True
        Me.LlblWeb.BackColor = System.Drawing.Color.Transparent
        Me.LlblWeb.Location = New System.Drawing.Point(75, 181)
        Me.LlblWeb.Name = "LlblWeb"
        Me.LlblWeb.Size = New System.Drawing.Size(156, 13)
        Me.LlblWeb.TabIndex = 153
        Me.LlblWeb.TabStop = True
        Me.LlblWeb.Text = "http://filescout-home.example"
        '
        'fAbout
        '
        Me.AcceptButton = Me.bOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = My.Resources.Back_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(437, 228)
        Me.Controls.Add(Me.LlblWeb)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bSize)
        Me.Controls.Add(Me.lcopyright)
        Me.Controls.Add(Me.lDeployment)
        Me.Controls.Add(Me.lSize)
        Me.Controls.Add(Me.lVersion)
        Me.Controls.Add(Me.lAuthor)
        Me.Controls.Add(Me.lProduct)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.lDes)
        Me.Controls.Add(Me.bOk)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.pIcon)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fAbout"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "About"
        CType(Me.pIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bSize As System.Windows.Forms.Button
    Friend WithEvents lcopyright As System.Windows.Forms.Label
    Friend WithEvents lDeployment As System.Windows.Forms.Label
    Friend WithEvents lSize As System.Windows.Forms.Label
    Friend WithEvents lVersion As System.Windows.Forms.Label
    Friend WithEvents lAuthor As System.Windows.Forms.Label
    Friend WithEvents lProduct As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lDes As System.Windows.Forms.Label
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents pIcon As System.Windows.Forms.PictureBox
    Friend WithEvents tUpdate As System.Windows.Forms.Timer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LlblWeb As System.Windows.Forms.LinkLabel
End Class
