' Confirmation dialog that records the user's choice in fMain.accepted before closing, and that
' the user can drag by pressing and releasing the mouse on the form.
Imports System.Windows.Forms

Public Class fConfirm


    Private Sub fConfirm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.BackColor = My.Settings.BackColor
        ToolTip.BackColor = My.Settings.BackColor

        ' The icon is turned into a bitmap for the button and then disposed, because the button
        ' keeps only the bitmap.
        Dim okIcon As Icon = New Icon(My.Resources.OK, 4, 4)
        Me.bOk.Image = okIcon.ToBitmap
        okIcon.Dispose()
    End Sub

    Private Sub fMain_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseDown
        X.Text = e.Location.X
        Y.Text = e.Location.Y

        ' Disabling sys marks a drag in progress, and MouseUp moves the form only while it stays
        ' disabled.
        sys.Enabled = False
        Me.Cursor = Cursors.SizeAll
    End Sub

    Private Sub fMain_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles MyBase.MouseUp
        If sys.Enabled = False Then
            Me.Cursor = Cursors.Arrow
            ' Shifts by release minus press: a press at (10,5) and release at (40,25) moves the
            ' form 30 right and 20 down.
            Me.Left = Me.Left + (e.Location.X - X.Text)
            Me.Top = Me.Top + (e.Location.Y - Y.Text)
            sys.Enabled = True
        End If
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        fMain.accepted = True
        Me.Close()
    End Sub

    Private Sub bCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCan.Click
        fMain.accepted = False
        Me.Close()
    End Sub


End Class
