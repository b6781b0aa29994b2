<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fFormat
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fFormat))
        Me.PrintForm1 = New Microsoft.VisualBasic.PowerPacks.Printing.PrintForm(Me.components)
        Me.tName = New System.Windows.Forms.TextBox()
        Me.txtName = New System.Windows.Forms.Label()
        Me.tSize = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lSize = New System.Windows.Forms.TextBox()
        Me.bSize = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmbFS = New System.Windows.Forms.ComboBox()
        Me.tLabel = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.grOptions = New System.Windows.Forms.GroupBox()
        Me.chkCompressed = New System.Windows.Forms.CheckBox()
        Me.chkDisMount = New System.Windows.Forms.CheckBox()
        Me.chkQuick = New System.Windows.Forms.CheckBox()
        Me.pPro = New System.Windows.Forms.ProgressBar()
        Me.bOK = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.bHelp = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.grOptions.SuspendLayout()
        Me.SuspendLayout()
        '
        'PrintForm1
        '
        Me.PrintForm1.DocumentName = "document"
        Me.PrintForm1.Form = Me
        Me.PrintForm1.PrintAction = System.Drawing.Printing.PrintAction.PrintToPrinter
        Me.PrintForm1.PrinterSettings = CType(resources.GetObject("PrintForm1.PrinterSettings"), System.Drawing.Printing.PrinterSettings)
        Me.PrintForm1.PrintFileName = Nothing
        '
        'tName
        '
        Me.tName.BackColor = System.Drawing.SystemColors.Window
        Me.tName.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.tName.Location = New System.Drawing.Point(109, 17)
        Me.tName.Name = "tName"
        Me.tName.ReadOnly = True
        Me.tName.Size = New System.Drawing.Size(107, 23)
        Me.tName.TabIndex = 162
        Me.tName.TabStop = False
        '
        'txtName
        '
        Me.txtName.AutoSize = True
        Me.txtName.BackColor = System.Drawing.Color.Transparent
        Me.txtName.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtName.ForeColor = System.Drawing.Color.Black
        Me.txtName.Location = New System.Drawing.Point(3, 20)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(69, 15)
        Me.txtName.TabIndex = 161
        Me.txtName.Text = "Drive name"
        '
        'tSize
        '
        Me.tSize.BackColor = System.Drawing.SystemColors.Window
        Me.tSize.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.tSize.Location = New System.Drawing.Point(109, 46)
        Me.tSize.Name = "tSize"
        Me.tSize.ReadOnly = True
        Me.tSize.Size = New System.Drawing.Size(107, 23)
        Me.tSize.TabIndex = 164
        Me.tSize.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(3, 49)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(60, 15)
        Me.Label1.TabIndex = 163
        Me.Label1.Text = "Drive size"
        '
        'lSize
        '
        Me.lSize.Location = New System.Drawing.Point(187, 0)
        Me.lSize.Name = "lSize"
        Me.lSize.Size = New System.Drawing.Size(48, 20)
        Me.lSize.TabIndex = 166
        Me.lSize.Text = "0"
        Me.lSize.Visible = False
        '
        'bSize
        '
        Me.bSize.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSize.Location = New System.Drawing.Point(109, -3)
        Me.bSize.Name = "bSize"
        Me.bSize.Size = New System.Drawing.Size(72, 23)
        Me.bSize.TabIndex = 165
        Me.bSize.Text = "Size"
        Me.bSize.UseVisualStyleBackColor = True
        Me.bSize.Visible = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(3, 78)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(68, 15)
        Me.Label2.TabIndex = 167
        Me.Label2.Text = "File system"
        '
        'cmbFS
        '
        Me.cmbFS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cmbFS.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.cmbFS.FormattingEnabled = True
        Me.cmbFS.Items.AddRange(New Object() {"FAT", "FAT32", "NTFS"})
        Me.cmbFS.Location = New System.Drawing.Point(109, 75)
        Me.cmbFS.Name = "cmbFS"
        Me.cmbFS.Size = New System.Drawing.Size(107, 23)
        Me.cmbFS.TabIndex = 8
        '
        'tLabel
        '
        Me.tLabel.BackColor = System.Drawing.SystemColors.Window
        Me.tLabel.Font = New System.Drawing.Font("Calibri", 9.75!)
        Me.tLabel.Location = New System.Drawing.Point(109, 104)
        Me.tLabel.Name = "tLabel"
        Me.tLabel.Size = New System.Drawing.Size(174, 23)
        Me.tLabel.TabIndex = 1
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(3, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(79, 15)
        Me.Label3.TabIndex = 169
        Me.Label3.Text = "Volume label"
        '
        'grOptions
        '
        Me.grOptions.BackColor = System.Drawing.Color.Transparent
        Me.grOptions.Controls.Add(Me.chkCompressed)
        Me.grOptions.Controls.Add(Me.chkDisMount)
        Me.grOptions.Controls.Add(Me.chkQuick)
        Me.grOptions.Location = New System.Drawing.Point(6, 133)
        Me.grOptions.Name = "grOptions"
        Me.grOptions.Size = New System.Drawing.Size(277, 93)
        Me.grOptions.TabIndex = 171
        Me.grOptions.TabStop = False
        Me.grOptions.Text = "Options"
        '
        'chkCompressed
        '
        Me.chkCompressed.AutoSize = True
        Me.chkCompressed.Location = New System.Drawing.Point(12, 65)
        Me.chkCompressed.Name = "chkCompressed"
        Me.chkCompressed.Size = New System.Drawing.Size(121, 17)
        Me.chkCompressed.TabIndex = 4
        Me.chkCompressed.Text = "Enable compression"
        Me.chkCompressed.UseVisualStyleBackColor = True
        '
        'chkDisMount
        '
        Me.chkDisMount.AutoSize = True
        Me.chkDisMount.Location = New System.Drawing.Point(12, 42)
        Me.chkDisMount.Name = "chkDisMount"
        Me.chkDisMount.Size = New System.Drawing.Size(184, 17)
        Me.chkDisMount.TabIndex = 3
        Me.chkDisMount.Text = "Force the volume to dismount first"
        Me.chkDisMount.UseVisualStyleBackColor = True
        '
        'chkQuick
        '
        Me.chkQuick.AutoSize = True
        Me.chkQuick.Checked = True
        Me.chkQuick.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkQuick.Location = New System.Drawing.Point(12, 19)
        Me.chkQuick.Name = "chkQuick"
        Me.chkQuick.Size = New System.Drawing.Size(86, 17)
        Me.chkQuick.TabIndex = 2
        Me.chkQuick.Text = "Quick format"
        Me.chkQuick.UseVisualStyleBackColor = True
        '
        'pPro
        '
        Me.pPro.Location = New System.Drawing.Point(6, 241)
        Me.pPro.MarqueeAnimationSpeed = 50
        Me.pPro.Name = "pPro"
        Me.pPro.Size = New System.Drawing.Size(277, 10)
        Me.pPro.TabIndex = 172
        '
        'bOK
        '
        Me.bOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOK.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOK.Location = New System.Drawing.Point(184, 264)
        Me.bOK.Name = "bOK"
        Me.bOK.Size = New System.Drawing.Size(102, 23)
        Me.bOK.TabIndex = 5
        Me.bOK.Text = "Start Format"
        Me.bOK.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(109, 264)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(69, 23)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "Close"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'bHelp
        '
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(6, 264)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(69, 23)
        Me.bHelp.TabIndex = 7
        Me.bHelp.Text = "Help"
        Me.bHelp.UseVisualStyleBackColor = True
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
        'fFormat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = My.Resources.Resources.Back_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(289, 293)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.bOK)
        Me.Controls.Add(Me.pPro)
        Me.Controls.Add(Me.grOptions)
        Me.Controls.Add(Me.tLabel)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.cmbFS)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lSize)
        Me.Controls.Add(Me.bSize)
        Me.Controls.Add(Me.tSize)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.tName)
        Me.Controls.Add(Me.txtName)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fFormat"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Format"
        Me.grOptions.ResumeLayout(False)
        Me.grOptions.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintForm1 As Microsoft.VisualBasic.PowerPacks.Printing.PrintForm
    Friend WithEvents tName As System.Windows.Forms.TextBox
    Friend WithEvents txtName As System.Windows.Forms.Label
    Friend WithEvents tSize As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lSize As System.Windows.Forms.TextBox
    Friend WithEvents bSize As System.Windows.Forms.Button
    Friend WithEvents cmbFS As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents grOptions As System.Windows.Forms.GroupBox
    Friend WithEvents tLabel As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents chkCompressed As System.Windows.Forms.CheckBox
    Friend WithEvents chkDisMount As System.Windows.Forms.CheckBox
    Friend WithEvents chkQuick As System.Windows.Forms.CheckBox
    Friend WithEvents pPro As System.Windows.Forms.ProgressBar
    Friend WithEvents bOK As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
