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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fConfirm))
        Me.bReplace = New System.Windows.Forms.Button
        Me.bSkip = New System.Windows.Forms.Button
        Me.bStop = New System.Windows.Forms.Button
        Me.Label25 = New System.Windows.Forms.Label
        Me.lblCurrFile = New System.Windows.Forms.Label
        Me.chkReplace = New System.Windows.Forms.CheckBox
        Me.SuspendLayout()
        '
        'bReplace
        '
        Me.bReplace.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.bReplace.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bReplace.Location = New System.Drawing.Point(260, 132)
        Me.bReplace.Name = "bReplace"
        Me.bReplace.Size = New System.Drawing.Size(85, 23)
        Me.bReplace.TabIndex = 170
        Me.bReplace.Text = "Replace"
        Me.bReplace.UseVisualStyleBackColor = True
        '
        'bSkip
        '
        Me.bSkip.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.bSkip.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bSkip.Location = New System.Drawing.Point(351, 132)
        Me.bSkip.Name = "bSkip"
        Me.bSkip.Size = New System.Drawing.Size(85, 23)
        Me.bSkip.TabIndex = 169
        Me.bSkip.Text = "Skip"
        Me.bSkip.UseVisualStyleBackColor = True
        '
        'bStop
        '
        Me.bStop.Anchor = System.Windows.Forms.AnchorStyles.Bottom
        Me.bStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bStop.ForeColor = System.Drawing.Color.DarkRed
        Me.bStop.Location = New System.Drawing.Point(12, 132)
        Me.bStop.Name = "bStop"
        Me.bStop.Size = New System.Drawing.Size(85, 23)
        Me.bStop.TabIndex = 167
        Me.bStop.Text = "Srop"
        Me.bStop.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(9, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(427, 33)
        Me.Label25.TabIndex = 171
        Me.Label25.Text = "This item is alrady exist in the destination folder. Do you want to replace and ov" & _
            "erwrite it?"
        '
        'lblCurrFile
        '
        Me.lblCurrFile.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrFile.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrFile.ForeColor = System.Drawing.Color.Black
        Me.lblCurrFile.Location = New System.Drawing.Point(9, 42)
        Me.lblCurrFile.Name = "lblCurrFile"
        Me.lblCurrFile.Size = New System.Drawing.Size(427, 58)
        Me.lblCurrFile.TabIndex = 172
        Me.lblCurrFile.Text = "This item is alrady exist in the destination folder. Do you want to replace and ov" & _
            "erwrite it?"
        Me.lblCurrFile.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'chkReplace
        '
        Me.chkReplace.AutoSize = True
        Me.chkReplace.BackColor = System.Drawing.Color.Transparent
        Me.chkReplace.Location = New System.Drawing.Point(12, 109)
        Me.chkReplace.Name = "chkReplace"
        Me.chkReplace.Size = New System.Drawing.Size(79, 17)
        Me.chkReplace.TabIndex = 174
        Me.chkReplace.Text = "Replace all"
        Me.chkReplace.UseVisualStyleBackColor = False
        '
        'fConfirm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = Global.BraviZa.My.Resources.Resources.Back_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(439, 164)
        Me.Controls.Add(Me.chkReplace)
        Me.Controls.Add(Me.lblCurrFile)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.bReplace)
        Me.Controls.Add(Me.bSkip)
        Me.Controls.Add(Me.bStop)
        Me.DoubleBuffered = True
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fConfirm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Replace"
        Me.TopMost = True
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bReplace As System.Windows.Forms.Button
    Friend WithEvents bSkip As System.Windows.Forms.Button
    Friend WithEvents bStop As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents lblCurrFile As System.Windows.Forms.Label
    Friend WithEvents chkReplace As System.Windows.Forms.CheckBox
End Class
