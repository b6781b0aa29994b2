<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fNewFolder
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fNewFolder))
        Me.LCaption = New System.Windows.Forms.Label
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.tItemname = New System.Windows.Forms.TextBox
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label
        Me.bCan = New System.Windows.Forms.Button
        Me.bOk = New System.Windows.Forms.Button
        Me.PicIcon = New System.Windows.Forms.PictureBox
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LCaption
        '
        Me.LCaption.AutoSize = True
        Me.LCaption.BackColor = System.Drawing.Color.Transparent
        Me.LCaption.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCaption.ForeColor = System.Drawing.Color.Black
        Me.LCaption.Location = New System.Drawing.Point(67, 4)
        Me.LCaption.Name = "LCaption"
        Me.LCaption.Size = New System.Drawing.Size(116, 15)
        Me.LCaption.TabIndex = 115
        Me.LCaption.Text = "Create a new folder"
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(202, 87)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 123
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(261, 87)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 122
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(156, 87)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 121
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'tItemname
        '
        Me.tItemname.Location = New System.Drawing.Point(70, 23)
        Me.tItemname.Name = "tItemname"
        Me.tItemname.Size = New System.Drawing.Size(178, 20)
        Me.tItemname.TabIndex = 1
        Me.tItemname.Text = "New"
        Me.ToolTip.SetToolTip(Me.tItemname, "Enter the new name here")
        '
        'ToolTip
        '
        Me.ToolTip.AutoPopDelay = 15000
        Me.ToolTip.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolTip.ForeColor = System.Drawing.Color.Black
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.ReshowDelay = 100
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Wingdings 3", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(2, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(254, 23)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(28, 23)
        Me.Label2.TabIndex = 114
        Me.Label2.Text = "8"
        Me.ToolTip.SetToolTip(Me.Label2, "Press enter")
        '
        'bCan
        '
        Me.bCan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCan.Location = New System.Drawing.Point(205, 49)
        Me.bCan.Name = "bCan"
        Me.bCan.Size = New System.Drawing.Size(75, 23)
        Me.bCan.TabIndex = 3
        Me.bCan.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bCan, "Cancel")
        Me.bCan.UseVisualStyleBackColor = True
        '
        'bOk
        '
        Me.bOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOk.Location = New System.Drawing.Point(128, 49)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(75, 23)
        Me.bOk.TabIndex = 2
        Me.bOk.Text = "OK"
        Me.ToolTip.SetToolTip(Me.bOk, "Accept")
        Me.bOk.UseVisualStyleBackColor = True
        '
        'PicIcon
        '
        Me.PicIcon.BackColor = System.Drawing.Color.Transparent
        Me.PicIcon.BackgroundImage = My.Resources.Resources.Folder
        Me.PicIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PicIcon.Location = New System.Drawing.Point(9, 4)
        Me.PicIcon.Name = "PicIcon"
        Me.PicIcon.Size = New System.Drawing.Size(52, 68)
        Me.PicIcon.TabIndex = 124
        Me.PicIcon.TabStop = False
        '
        'fNewFolder
        '
        Me.AcceptButton = Me.bOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = My.Resources.Resources.Back_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bCan
        Me.ClientSize = New System.Drawing.Size(284, 78)
        Me.Controls.Add(Me.PicIcon)
        Me.Controls.Add(Me.LCaption)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.tItemname)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.bCan)
        Me.Controls.Add(Me.bOk)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fNewFolder"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "New"
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LCaption As System.Windows.Forms.Label
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents tItemname As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents bCan As System.Windows.Forms.Button
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents PicIcon As System.Windows.Forms.PictureBox
End Class
