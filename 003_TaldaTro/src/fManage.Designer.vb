<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class fManage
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(fManage))
        Me.Label2 = New System.Windows.Forms.Label()
        Me.lStatus = New System.Windows.Forms.Label()
        Me.BDelHis = New System.Windows.Forms.Button()
        Me.bDel = New System.Windows.Forms.Button()
        Me.bEdit = New System.Windows.Forms.Button()
        Me.ListB = New System.Windows.Forms.ListBox()
        Me.bcan = New System.Windows.Forms.Button()
        Me.Bsave = New System.Windows.Forms.Button()
        Me.bhelp = New System.Windows.Forms.Button()
        Me.bLoad = New System.Windows.Forms.Button()
        Me.bAddFold = New System.Windows.Forms.Button()
        Me.bAddFile = New System.Windows.Forms.Button()
        Me.bExecute = New System.Windows.Forms.Button()
        Me.FolderD = New System.Windows.Forms.FolderBrowserDialog()
        Me.FileD = New System.Windows.Forms.OpenFileDialog()
        Me.bChange = New System.Windows.Forms.Button()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 303)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(405, 30)
        Me.Label2.TabIndex = 60
        Me.Label2.Text = "Your new changes will not be applied unless you save it"
        '
        'lStatus
        '
        Me.lStatus.BackColor = System.Drawing.Color.Transparent
        Me.lStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lStatus.Location = New System.Drawing.Point(5, 6)
        Me.lStatus.Name = "lStatus"
        Me.lStatus.Size = New System.Drawing.Size(396, 23)
        Me.lStatus.TabIndex = 59
        Me.lStatus.Text = "Here you can manage the clipbaord items"
        '
        'BDelHis
        '
        Me.BDelHis.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BDelHis.Location = New System.Drawing.Point(314, 236)
        Me.BDelHis.Name = "BDelHis"
        Me.BDelHis.Size = New System.Drawing.Size(105, 24)
        Me.BDelHis.TabIndex = 54
        Me.BDelHis.Text = "Clear"
        Me.ToolTip.SetToolTip(Me.BDelHis, "Clear the clipboard")
        Me.BDelHis.UseVisualStyleBackColor = True
        '
        'bDel
        '
        Me.bDel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bDel.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bDel.Location = New System.Drawing.Point(314, 91)
        Me.bDel.Name = "bDel"
        Me.bDel.Size = New System.Drawing.Size(105, 24)
        Me.bDel.TabIndex = 57
        Me.bDel.Text = "Remove"
        Me.ToolTip.SetToolTip(Me.bDel, "Remove selecte item")
        Me.bDel.UseVisualStyleBackColor = True
        '
        'bEdit
        '
        Me.bEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bEdit.Location = New System.Drawing.Point(314, 61)
        Me.bEdit.Name = "bEdit"
        Me.bEdit.Size = New System.Drawing.Size(105, 24)
        Me.bEdit.TabIndex = 56
        Me.bEdit.Text = "Edit"
        Me.ToolTip.SetToolTip(Me.bEdit, "Edit selected item")
        Me.bEdit.UseVisualStyleBackColor = True
        '
        'ListB
        '
        Me.ListB.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ListB.FormattingEnabled = True
        Me.ListB.HorizontalScrollbar = True
        Me.ListB.ItemHeight = 15
        Me.ListB.Location = New System.Drawing.Point(6, 31)
        Me.ListB.Name = "ListB"
        Me.ListB.Size = New System.Drawing.Size(305, 259)
        Me.ListB.TabIndex = 51
        '
        'bcan
        '
        Me.bcan.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bcan.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.bcan.Location = New System.Drawing.Point(245, 335)
        Me.bcan.Name = "bcan"
        Me.bcan.Size = New System.Drawing.Size(83, 24)
        Me.bcan.TabIndex = 53
        Me.bcan.Text = "Cancel"
        Me.ToolTip.SetToolTip(Me.bcan, "Cancel")
        Me.bcan.UseVisualStyleBackColor = True
        '
        'Bsave
        '
        Me.Bsave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Bsave.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Bsave.Location = New System.Drawing.Point(329, 335)
        Me.Bsave.Name = "Bsave"
        Me.Bsave.Size = New System.Drawing.Size(90, 24)
        Me.Bsave.TabIndex = 52
        Me.Bsave.Text = "&Save"
        Me.ToolTip.SetToolTip(Me.Bsave, "Save list")
        Me.Bsave.UseVisualStyleBackColor = True
        '
        'bhelp
        '
        Me.bhelp.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bhelp.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bhelp.Location = New System.Drawing.Point(6, 336)
        Me.bhelp.Name = "bhelp"
        Me.bhelp.Size = New System.Drawing.Size(75, 23)
        Me.bhelp.TabIndex = 58
        Me.bhelp.Text = "Help"
        Me.ToolTip.SetToolTip(Me.bhelp, "Get the help")
        Me.bhelp.UseVisualStyleBackColor = True
        '
        'bLoad
        '
        Me.bLoad.Location = New System.Drawing.Point(87, 336)
        Me.bLoad.Name = "bLoad"
        Me.bLoad.Size = New System.Drawing.Size(75, 23)
        Me.bLoad.TabIndex = 62
        Me.bLoad.Text = "Load"
        Me.bLoad.UseVisualStyleBackColor = True
        Me.bLoad.Visible = False
        '
        'bAddFold
        '
        Me.bAddFold.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bAddFold.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bAddFold.Location = New System.Drawing.Point(314, 32)
        Me.bAddFold.Name = "bAddFold"
        Me.bAddFold.Size = New System.Drawing.Size(105, 24)
        Me.bAddFold.TabIndex = 63
        Me.bAddFold.Text = "Add a path"
        Me.ToolTip.SetToolTip(Me.bAddFold, "Add a folder")
        Me.bAddFold.UseVisualStyleBackColor = True
        '
        'bAddFile
        '
        Me.bAddFile.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bAddFile.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bAddFile.Location = New System.Drawing.Point(314, 121)
        Me.bAddFile.Name = "bAddFile"
        Me.bAddFile.Size = New System.Drawing.Size(105, 24)
        Me.bAddFile.TabIndex = 64
        Me.bAddFile.Text = "Add files"
        Me.ToolTip.SetToolTip(Me.bAddFile, "Add a file(s)")
        Me.bAddFile.UseVisualStyleBackColor = True
        '
        'bExecute
        '
        Me.bExecute.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bExecute.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.bExecute.Location = New System.Drawing.Point(314, 266)
        Me.bExecute.Name = "bExecute"
        Me.bExecute.Size = New System.Drawing.Size(105, 24)
        Me.bExecute.TabIndex = 65
        Me.bExecute.Text = "Open"
        Me.ToolTip.SetToolTip(Me.bExecute, "Browse selected URL")
        Me.bExecute.UseVisualStyleBackColor = True
        '
        'FileD
        '
        Me.FileD.FileName = "OpenFileDialog1"
        Me.FileD.Multiselect = True
        '
        'bChange
        '
        Me.bChange.Cursor = System.Windows.Forms.Cursors.Hand
        Me.bChange.Location = New System.Drawing.Point(314, 206)
        Me.bChange.Name = "bChange"
        Me.bChange.Size = New System.Drawing.Size(105, 24)
        Me.bChange.TabIndex = 66
        Me.bChange.Text = "Change type"
        Me.ToolTip.SetToolTip(Me.bChange, "Change the clipboard status (Copy or move)")
        Me.bChange.UseVisualStyleBackColor = True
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
        'fManage
        '
        Me.AcceptButton = Me.Bsave
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.AliceBlue
        Me.BackgroundImage = My.Resources.Back_copy
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CancelButton = Me.bcan
        Me.ClientSize = New System.Drawing.Size(427, 368)
        Me.Controls.Add(Me.bChange)
        Me.Controls.Add(Me.bExecute)
        Me.Controls.Add(Me.bAddFile)
        Me.Controls.Add(Me.bAddFold)
        Me.Controls.Add(Me.bLoad)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lStatus)
        Me.Controls.Add(Me.BDelHis)
        Me.Controls.Add(Me.bDel)
        Me.Controls.Add(Me.bEdit)
        Me.Controls.Add(Me.ListB)
        Me.Controls.Add(Me.bcan)
        Me.Controls.Add(Me.Bsave)
        Me.Controls.Add(Me.bhelp)
        Me.DoubleBuffered = True
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "fManage"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Manage Clipboard"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lStatus As System.Windows.Forms.Label
    Friend WithEvents BDelHis As System.Windows.Forms.Button
    Friend WithEvents bDel As System.Windows.Forms.Button
    Friend WithEvents bEdit As System.Windows.Forms.Button
    Friend WithEvents ListB As System.Windows.Forms.ListBox
    Friend WithEvents bcan As System.Windows.Forms.Button
    Friend WithEvents Bsave As System.Windows.Forms.Button
    Friend WithEvents bhelp As System.Windows.Forms.Button
    Friend WithEvents bLoad As System.Windows.Forms.Button
    Friend WithEvents bAddFold As System.Windows.Forms.Button
    Friend WithEvents bAddFile As System.Windows.Forms.Button
    Friend WithEvents bExecute As System.Windows.Forms.Button
    Friend WithEvents FolderD As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents FileD As System.Windows.Forms.OpenFileDialog
    Friend WithEvents bChange As System.Windows.Forms.Button
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
End Class
