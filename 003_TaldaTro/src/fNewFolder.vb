' A borderless-style dialog that asks for an item name and hands it back to the main form. The
' user can drag the form by pressing and releasing the mouse on it. The press point is kept in the
' X and Y controls, and disabling sys marks that a drag is under way. OK stores the name and sets
' fMain.accepted to True before closing. Cancel sets accepted to False.
Imports System.Diagnostics.FileVersionInfo
Imports System.Diagnostics.Process
Imports System.Management
Imports System.Security.Cryptography
Imports System.IO.Directory
Imports Microsoft.VisualBasic.Interaction
Imports System.IO.Compression.DeflateStream
Imports System.IO.Compression

Public Class fNewFolder

    Private Sub fNewFolder_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        BackColor = My.Settings.BackColor
        ToolTip.BackColor = My.Settings.BackColor
        Dim iconOk As New Icon(My.Resources.OK, 4, 4)
        bOk.Image = iconOk.ToBitmap
    End Sub

    Private Sub fMain_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        ' The press point is stored as control text and read back on release.
        X.Text = e.Location.X
        Y.Text = e.Location.Y
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        ' Only a release that follows a press here moves the form.
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' The form moves by the distance between press and release. Pressing at (10, 20) and
            ' releasing at (40, 25) adds 30 to Left and 5 to Top. The text is turned back into
            ' numbers implicitly.
            Me.Left += e.Location.X - X.Text
            Me.Top += e.Location.Y - Y.Text
            sys.Enabled = True
        End If
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        ' The name is written before accepted becomes True, so fMain's default instance holds both
        ' by the time the dialog closes.
        fMain.item = tItemname.Text
        fMain.accepted = True
        Close()

    End Sub

    Private Sub bCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCan.Click
        fMain.accepted = False
    End Sub

End Class
