<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMessege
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMessege))
        Me.Lmessage = New System.Windows.Forms.Label
        Me.bOk = New System.Windows.Forms.Button
        Me.bHelp = New System.Windows.Forms.Button
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Lmessage
        '
        Me.Lmessage.BackColor = System.Drawing.Color.Transparent
        Me.Lmessage.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lmessage.ForeColor = System.Drawing.Color.Black
        Me.Lmessage.Location = New System.Drawing.Point(7, 9)
        Me.Lmessage.Name = "Lmessage"
        Me.Lmessage.Size = New System.Drawing.Size(351, 111)
        Me.Lmessage.TabIndex = 173
        Me.Lmessage.Text = "-"
        Me.Lmessage.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'bOk
        '
        Me.bOk.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.bOk.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bOk.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bOk.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bOk.Location = New System.Drawing.Point(248, 130)
        Me.bOk.Name = "bOk"
        Me.bOk.Size = New System.Drawing.Size(110, 23)
        Me.bOk.TabIndex = 174
        Me.bOk.Text = "&Continue"
        Me.ToolTip.SetToolTip(Me.bOk, "Accept")
        Me.bOk.UseVisualStyleBackColor = True
        '
        'bHelp
        '
        Me.bHelp.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.bHelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bHelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bHelp.Location = New System.Drawing.Point(5, 130)
        Me.bHelp.Name = "bHelp"
        Me.bHelp.Size = New System.Drawing.Size(78, 23)
        Me.bHelp.TabIndex = 175
        Me.bHelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bHelp, "Get the help")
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
        'Button1
        '
        Me.Button1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Button1.Location = New System.Drawing.Point(130, 130)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(112, 23)
        Me.Button1.TabIndex = 176
        Me.Button1.Text = "Restart FileScout"
        Me.ToolTip.SetToolTip(Me.Button1, "Get the help")
        Me.Button1.UseVisualStyleBackColor = True
        '
        'fMessege
        '
        Me.AcceptButton = Me.bOk
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.Back_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bOk
        Me.ClientSize = New System.Drawing.Size(364, 159)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.bHelp)
        Me.Controls.Add(Me.bOk)
        Me.Controls.Add(Me.Lmessage)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fMessege"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Alrotro FileScout"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Lmessage As System.Windows.Forms.Label
    Friend WithEvents bOk As System.Windows.Forms.Button
    Friend WithEvents bHelp As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
