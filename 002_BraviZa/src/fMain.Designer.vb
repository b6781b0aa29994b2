<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fMain
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fMain))
        Me.bc10 = New System.Windows.Forms.Button
        Me.bc9 = New System.Windows.Forms.Button
        Me.bc8 = New System.Windows.Forms.Button
        Me.bc7 = New System.Windows.Forms.Button
        Me.bc6 = New System.Windows.Forms.Button
        Me.bc5 = New System.Windows.Forms.Button
        Me.bc4 = New System.Windows.Forms.Button
        Me.bc3 = New System.Windows.Forms.Button
        Me.bc2 = New System.Windows.Forms.Button
        Me.bc1 = New System.Windows.Forms.Button
        Me.bColours = New System.Windows.Forms.Button
        Me.proBack = New System.Windows.Forms.PictureBox
        Me.proBar = New System.Windows.Forms.Panel
        Me.proMove = New System.Windows.Forms.PictureBox
        Me.tmrAnimate = New System.Windows.Forms.Timer(Me.components)
        Me.lDesti = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.listD = New System.Windows.Forms.ListBox
        Me.bStop = New System.Windows.Forms.Button
        Me.bPause = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.lFileName = New System.Windows.Forms.Label
        Me.bExpand = New System.Windows.Forms.Button
        Me.bStart = New System.Windows.Forms.Button
        Me.lTotal = New System.Windows.Forms.Label
        Me.BackgroundCopy = New System.ComponentModel.BackgroundWorker
        Me.ListS = New System.Windows.Forms.ListBox
        Me.tmrStatus = New System.Windows.Forms.Timer(Me.components)
        Me.ListDir = New System.Windows.Forms.ListBox
        Me.tmrVirtual = New System.Windows.Forms.Timer(Me.components)
        Me.tmrEnd = New System.Windows.Forms.Timer(Me.components)
        Me.tmrWait = New System.Windows.Forms.Timer(Me.components)
        CType(Me.proBack, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.proBar.SuspendLayout()
        CType(Me.proMove, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'bc10
        '
        Me.bc10.BackColor = System.Drawing.Color.Snow
        Me.bc10.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc10.Location = New System.Drawing.Point(172, 454)
        Me.bc10.Name = "bc10"
        Me.bc10.Size = New System.Drawing.Size(33, 23)
        Me.bc10.TabIndex = 30
        Me.bc10.UseVisualStyleBackColor = False
        Me.bc10.Visible = False
        '
        'bc9
        '
        Me.bc9.BackColor = System.Drawing.Color.LavenderBlush
        Me.bc9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc9.Location = New System.Drawing.Point(133, 454)
        Me.bc9.Name = "bc9"
        Me.bc9.Size = New System.Drawing.Size(33, 23)
        Me.bc9.TabIndex = 29
        Me.bc9.UseVisualStyleBackColor = False
        Me.bc9.Visible = False
        '
        'bc8
        '
        Me.bc8.BackColor = System.Drawing.Color.GhostWhite
        Me.bc8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc8.Location = New System.Drawing.Point(92, 454)
        Me.bc8.Name = "bc8"
        Me.bc8.Size = New System.Drawing.Size(33, 23)
        Me.bc8.TabIndex = 28
        Me.bc8.UseVisualStyleBackColor = False
        Me.bc8.Visible = False
        '
        'bc7
        '
        Me.bc7.BackColor = System.Drawing.Color.Azure
        Me.bc7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc7.Location = New System.Drawing.Point(51, 454)
        Me.bc7.Name = "bc7"
        Me.bc7.Size = New System.Drawing.Size(33, 23)
        Me.bc7.TabIndex = 27
        Me.bc7.UseVisualStyleBackColor = False
        Me.bc7.Visible = False
        '
        'bc6
        '
        Me.bc6.BackColor = System.Drawing.Color.MintCream
        Me.bc6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc6.Location = New System.Drawing.Point(12, 454)
        Me.bc6.Name = "bc6"
        Me.bc6.Size = New System.Drawing.Size(33, 23)
        Me.bc6.TabIndex = 26
        Me.bc6.UseVisualStyleBackColor = False
        Me.bc6.Visible = False
        '
        'bc5
        '
        Me.bc5.BackColor = System.Drawing.Color.Honeydew
        Me.bc5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc5.Location = New System.Drawing.Point(172, 425)
        Me.bc5.Name = "bc5"
        Me.bc5.Size = New System.Drawing.Size(33, 23)
        Me.bc5.TabIndex = 25
        Me.bc5.UseVisualStyleBackColor = False
        Me.bc5.Visible = False
        '
        'bc4
        '
        Me.bc4.BackColor = System.Drawing.Color.Ivory
        Me.bc4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc4.Location = New System.Drawing.Point(133, 425)
        Me.bc4.Name = "bc4"
        Me.bc4.Size = New System.Drawing.Size(33, 23)
        Me.bc4.TabIndex = 24
        Me.bc4.UseVisualStyleBackColor = False
        Me.bc4.Visible = False
        '
        'bc3
        '
        Me.bc3.BackColor = System.Drawing.Color.SeaShell
        Me.bc3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc3.Location = New System.Drawing.Point(92, 425)
        Me.bc3.Name = "bc3"
        Me.bc3.Size = New System.Drawing.Size(33, 23)
        Me.bc3.TabIndex = 23
        Me.bc3.UseVisualStyleBackColor = False
        Me.bc3.Visible = False
        '
        'bc2
        '
        Me.bc2.BackColor = System.Drawing.Color.White
        Me.bc2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc2.Location = New System.Drawing.Point(51, 425)
        Me.bc2.Name = "bc2"
        Me.bc2.Size = New System.Drawing.Size(33, 23)
        Me.bc2.TabIndex = 22
        Me.bc2.UseVisualStyleBackColor = False
        Me.bc2.Visible = False
        '
        'bc1
        '
        Me.bc1.BackColor = System.Drawing.Color.AliceBlue
        Me.bc1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bc1.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bc1.Location = New System.Drawing.Point(12, 425)
        Me.bc1.Name = "bc1"
        Me.bc1.Size = New System.Drawing.Size(33, 23)
        Me.bc1.TabIndex = 21
        Me.bc1.UseVisualStyleBackColor = False
        Me.bc1.Visible = False
        '
        'bColours
        '
        Me.bColours.Location = New System.Drawing.Point(211, 454)
        Me.bColours.Name = "bColours"
        Me.bColours.Size = New System.Drawing.Size(75, 23)
        Me.bColours.TabIndex = 31
        Me.bColours.Text = "Color"
        Me.bColours.UseVisualStyleBackColor = True
        Me.bColours.Visible = False
        '
        'proBack
        '
        Me.proBack.BackColor = System.Drawing.Color.Black
        Me.proBack.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.proBack.Location = New System.Drawing.Point(11, 52)
        Me.proBack.Name = "proBack"
        Me.proBack.Size = New System.Drawing.Size(402, 14)
        Me.proBack.TabIndex = 97
        Me.proBack.TabStop = False
        '
        'proBar
        '
        Me.proBar.BackColor = System.Drawing.Color.GreenYellow
        Me.proBar.BackgroundImage = My.Resources.Resources.GreenBack
        Me.proBar.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.proBar.Controls.Add(Me.proMove)
        Me.proBar.Location = New System.Drawing.Point(13, 52)
        Me.proBar.Name = "proBar"
        Me.proBar.Size = New System.Drawing.Size(114, 14)
        Me.proBar.TabIndex = 98
        '
        'proMove
        '
        Me.proMove.BackColor = System.Drawing.Color.Transparent
        Me.proMove.BackgroundImage = My.Resources.Resources.GreenTop
        Me.proMove.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.proMove.Location = New System.Drawing.Point(-1, 3)
        Me.proMove.Name = "proMove"
        Me.proMove.Size = New System.Drawing.Size(114, 11)
        Me.proMove.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.proMove.TabIndex = 99
        Me.proMove.TabStop = False
        '
        'tmrAnimate
        '
        Me.tmrAnimate.Interval = 50
        '
        'lDesti
        '
        Me.lDesti.AutoSize = True
        Me.lDesti.BackColor = System.Drawing.Color.Transparent
        Me.lDesti.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lDesti.ForeColor = System.Drawing.Color.Black
        Me.lDesti.Location = New System.Drawing.Point(10, 27)
        Me.lDesti.Name = "lDesti"
        Me.lDesti.Size = New System.Drawing.Size(71, 15)
        Me.lDesti.TabIndex = 159
        Me.lDesti.Text = "Destination"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(10, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(107, 15)
        Me.Label25.TabIndex = 158
        Me.Label25.Text = "Destination folder"
        '
        'listD
        '
        Me.listD.FormattingEnabled = True
        Me.listD.HorizontalScrollbar = True
        Me.listD.Location = New System.Drawing.Point(11, 155)
        Me.listD.Name = "listD"
        Me.listD.Size = New System.Drawing.Size(402, 173)
        Me.listD.TabIndex = 160
        '
        'bStop
        '
        Me.bStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bStop.Enabled = False
        Me.bStop.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bStop.ForeColor = System.Drawing.Color.DarkRed
        Me.bStop.Location = New System.Drawing.Point(328, 96)
        Me.bStop.Name = "bStop"
        Me.bStop.Size = New System.Drawing.Size(85, 23)
        Me.bStop.TabIndex = 161
        Me.bStop.Text = "Stop"
        Me.bStop.UseVisualStyleBackColor = True
        '
        'bPause
        '
        Me.bPause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bPause.Enabled = False
        Me.bPause.Location = New System.Drawing.Point(237, 96)
        Me.bPause.Name = "bPause"
        Me.bPause.Size = New System.Drawing.Size(85, 23)
        Me.bPause.TabIndex = 162
        Me.bPause.Text = "Pause"
        Me.bPause.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(10, 137)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(123, 15)
        Me.Label1.TabIndex = 163
        Me.Label1.Text = "Files to be transfered"
        '
        'lFileName
        '
        Me.lFileName.AutoSize = True
        Me.lFileName.BackColor = System.Drawing.Color.Transparent
        Me.lFileName.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lFileName.ForeColor = System.Drawing.Color.Black
        Me.lFileName.Location = New System.Drawing.Point(10, 75)
        Me.lFileName.Name = "lFileName"
        Me.lFileName.Size = New System.Drawing.Size(60, 15)
        Me.lFileName.TabIndex = 164
        Me.lFileName.Text = "File name"
        '
        'bExpand
        '
        Me.bExpand.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bExpand.Location = New System.Drawing.Point(12, 96)
        Me.bExpand.Name = "bExpand"
        Me.bExpand.Size = New System.Drawing.Size(85, 23)
        Me.bExpand.TabIndex = 165
        Me.bExpand.Text = "Expand"
        Me.bExpand.UseVisualStyleBackColor = True
        '
        'bStart
        '
        Me.bStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bStart.Location = New System.Drawing.Point(146, 96)
        Me.bStart.Name = "bStart"
        Me.bStart.Size = New System.Drawing.Size(85, 23)
        Me.bStart.TabIndex = 166
        Me.bStart.Text = "Start"
        Me.bStart.UseVisualStyleBackColor = True
        '
        'lTotal
        '
        Me.lTotal.AutoSize = True
        Me.lTotal.BackColor = System.Drawing.Color.Transparent
        Me.lTotal.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lTotal.ForeColor = System.Drawing.Color.Black
        Me.lTotal.Location = New System.Drawing.Point(10, 335)
        Me.lTotal.Name = "lTotal"
        Me.lTotal.Size = New System.Drawing.Size(123, 15)
        Me.lTotal.TabIndex = 167
        Me.lTotal.Text = "Files to be transfered"
        '
        'BackgroundCopy
        '
        Me.BackgroundCopy.WorkerReportsProgress = True
        Me.BackgroundCopy.WorkerSupportsCancellation = True
        '
        'ListS
        '
        Me.ListS.FormattingEnabled = True
        Me.ListS.HorizontalScrollbar = True
        Me.ListS.Location = New System.Drawing.Point(36, 183)
        Me.ListS.Name = "ListS"
        Me.ListS.Size = New System.Drawing.Size(166, 108)
        Me.ListS.TabIndex = 168
        Me.ListS.Visible = False
        '
        'ListDir
        '
        Me.ListDir.FormattingEnabled = True
        Me.ListDir.HorizontalScrollbar = True
        Me.ListDir.Location = New System.Drawing.Point(208, 183)
        Me.ListDir.Name = "ListDir"
        Me.ListDir.Size = New System.Drawing.Size(166, 108)
        Me.ListDir.TabIndex = 170
        Me.ListDir.Visible = False
        '
        'tmrEnd
        '
        Me.tmrEnd.Interval = 1000
        '
        'tmrWait
        '
        Me.tmrWait.Interval = 1000
        '
        'fMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = CType(resources.GetObject("$this.BackgroundImage"), System.Drawing.Image)
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.ClientSize = New System.Drawing.Size(425, 363)
        Me.Controls.Add(Me.ListDir)
        Me.Controls.Add(Me.ListS)
        Me.Controls.Add(Me.lTotal)
        Me.Controls.Add(Me.bStart)
        Me.Controls.Add(Me.bExpand)
        Me.Controls.Add(Me.lFileName)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.bPause)
        Me.Controls.Add(Me.bStop)
        Me.Controls.Add(Me.listD)
        Me.Controls.Add(Me.lDesti)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.proBar)
        Me.Controls.Add(Me.proBack)
        Me.Controls.Add(Me.bColours)
        Me.Controls.Add(Me.bc10)
        Me.Controls.Add(Me.bc9)
        Me.Controls.Add(Me.bc8)
        Me.Controls.Add(Me.bc7)
        Me.Controls.Add(Me.bc6)
        Me.Controls.Add(Me.bc5)
        Me.Controls.Add(Me.bc4)
        Me.Controls.Add(Me.bc3)
        Me.Controls.Add(Me.bc2)
        Me.Controls.Add(Me.bc1)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "fMain"
        Me.Text = "Waiting for copy"
        CType(Me.proBack, System.ComponentModel.ISupportInitialize).EndInit()
        Me.proBar.ResumeLayout(False)
        CType(Me.proMove, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents bc10 As System.Windows.Forms.Button
    Friend WithEvents bc9 As System.Windows.Forms.Button
    Friend WithEvents bc8 As System.Windows.Forms.Button
    Friend WithEvents bc7 As System.Windows.Forms.Button
    Friend WithEvents bc6 As System.Windows.Forms.Button
    Friend WithEvents bc5 As System.Windows.Forms.Button
    Friend WithEvents bc4 As System.Windows.Forms.Button
    Friend WithEvents bc3 As System.Windows.Forms.Button
    Friend WithEvents bc2 As System.Windows.Forms.Button
    Friend WithEvents bc1 As System.Windows.Forms.Button
    Friend WithEvents bColours As System.Windows.Forms.Button
    Friend WithEvents proBack As System.Windows.Forms.PictureBox
    Friend WithEvents proBar As System.Windows.Forms.Panel
    Friend WithEvents proMove As System.Windows.Forms.PictureBox
    Friend WithEvents tmrAnimate As System.Windows.Forms.Timer
    Friend WithEvents lDesti As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents listD As System.Windows.Forms.ListBox
    Friend WithEvents bStop As System.Windows.Forms.Button
    Friend WithEvents bPause As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lFileName As System.Windows.Forms.Label
    Friend WithEvents bExpand As System.Windows.Forms.Button
    Friend WithEvents bStart As System.Windows.Forms.Button
    Friend WithEvents lTotal As System.Windows.Forms.Label
    Friend WithEvents BackgroundCopy As System.ComponentModel.BackgroundWorker
    Friend WithEvents ListS As System.Windows.Forms.ListBox
    Friend WithEvents tmrStatus As System.Windows.Forms.Timer
    Friend WithEvents ListDir As System.Windows.Forms.ListBox
    Friend WithEvents tmrVirtual As System.Windows.Forms.Timer
    Friend WithEvents tmrEnd As System.Windows.Forms.Timer
    Friend WithEvents tmrWait As System.Windows.Forms.Timer

End Class
