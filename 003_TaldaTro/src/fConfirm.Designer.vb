<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fConfirm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fConfirm))
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.bCan = New System.Windows.Forms.Button
        Me.bOk = New System.Windows.Forms.Button
        Me.LCaption = New System.Windows.Forms.Label
        Me.X = New System.Windows.Forms.TextBox
        Me.Y = New System.Windows.Forms.TextBox
        Me.sys = New System.Windows.Forms.Button
        Me.PicIcon = New System.Windows.Forms.PictureBox
        Me.lTopic = New System.Windows.Forms.Label
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolTip
        '
        Me.ToolTip.AutoPopDelay = 15000
        Me.ToolTip.BackColor = System.Drawing.Color.AliceBlue
        Me.ToolTip.ForeColor = System.Drawing.Color.Black
        Me.ToolTip.InitialDelay = 500
        Me.ToolTip.ReshowDelay = 100
        '
        'bCan
        '
        Me.bCan.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bCan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bCan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bCan.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bCan.Location = New System.Drawing.Point(217, 52)
        Me.bCan.Name = "bCan"
        Me.bCan.Size = New System.Drawing.Size(75, 23)
        Me.bCan.TabIndex = 127
        Me.bCan.Text = "&No"
        Me.ToolTip.SetToolTip(Me.bCan, "Cancel")
        Me.bCan.UseVisualStyleBackColor = True
        '
        'bOk
        '
        Me.bOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOk.Location = New System.Drawing.Point(139, 52)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(75, 23)
        Me.bOk.TabIndex = 126
        Me.bOk.Text = "&Yes"
        Me.ToolTip.SetToolTip(Me.bOk, "Accept")
        Me.bOk.UseVisualStyleBackColor = True
        '
        'LCaption
        '
        Me.LCaption.AutoSize = True
        Me.LCaption.BackColor = System.Drawing.Color.Transparent
        Me.LCaption.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LCaption.ForeColor = System.Drawing.Color.Black
        Me.LCaption.Location = New System.Drawing.Point(61, 25)
        Me.LCaption.Name = "LCaption"
        Me.LCaption.Size = New System.Drawing.Size(81, 15)
        Me.LCaption.TabIndex = 129
        Me.LCaption.Text = "Are you sure?"
        '
        'X
        '
        Me.X.Location = New System.Drawing.Point(205, 86)
        Me.X.Name = "X"
        Me.X.Size = New System.Drawing.Size(53, 20)
        Me.X.TabIndex = 132
        Me.X.Visible = False
        '
        'Y
        '
        Me.Y.Location = New System.Drawing.Point(264, 86)
        Me.Y.Name = "Y"
        Me.Y.Size = New System.Drawing.Size(41, 20)
        Me.Y.TabIndex = 131
        Me.Y.Visible = False
        '
        'sys
        '
        Me.sys.Location = New System.Drawing.Point(159, 86)
        Me.sys.Name = "sys"
        Me.sys.Size = New System.Drawing.Size(40, 23)
        Me.sys.TabIndex = 130
        Me.sys.Text = "sys"
        Me.sys.UseVisualStyleBackColor = True
        Me.sys.Visible = False
        '
        'PicIcon
        '
        Me.PicIcon.BackColor = System.Drawing.Color.Transparent
        Me.PicIcon.BackgroundImage = My.Resources.Resources.deletePerm
        Me.PicIcon.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.PicIcon.Location = New System.Drawing.Point(3, 3)
        Me.PicIcon.Name = "PicIcon"
        Me.PicIcon.Size = New System.Drawing.Size(80, 64)
        Me.PicIcon.TabIndex = 133
        Me.PicIcon.TabStop = False
        '
        'lTopic
        '
        Me.lTopic.AutoSize = True
        Me.lTopic.BackColor = System.Drawing.Color.Transparent
        Me.lTopic.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTopic.ForeColor = System.Drawing.Color.Black
        Me.lTopic.Location = New System.Drawing.Point(60, 3)
        Me.lTopic.Name = "lTopic"
        Me.lTopic.Size = New System.Drawing.Size(91, 15)
        Me.lTopic.TabIndex = 134
        Me.lTopic.Text = "Confirm Delete"
        '
        'fConfirm
        '
        Me.AcceptButton = Me.bOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = My.Resources.Resources.Back_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bCan
        Me.ClientSize = New System.Drawing.Size(295, 79)
        Me.Controls.Add(Me.LCaption)
        Me.Controls.Add(Me.lTopic)
        Me.Controls.Add(Me.PicIcon)
        Me.Controls.Add(Me.X)
        Me.Controls.Add(Me.Y)
        Me.Controls.Add(Me.sys)
        Me.Controls.Add(Me.bCan)
        Me.Controls.Add(Me.bOk)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fConfirm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Confirm"
        CType(Me.PicIcon, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents bCan As System.Windows.Forms.Button
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents LCaption As System.Windows.Forms.Label
    Friend WithEvents X As System.Windows.Forms.TextBox
    Friend WithEvents Y As System.Windows.Forms.TextBox
    Friend WithEvents sys As System.Windows.Forms.Button
    Friend WithEvents PicIcon As System.Windows.Forms.PictureBox
    Friend WithEvents lTopic As System.Windows.Forms.Label
End Class
