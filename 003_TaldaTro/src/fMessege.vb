' A message dialog with OK, Help and restart buttons. OK closes it. The Help button and the F1 key
' both launch Help.exe in its /Error mode when the file exists. Load sets the tooltip colour from
' the settings and draws the button images from icon resources.
Imports System.Diagnostics.FileVersionInfo
Imports System.Management
Imports System.IO.Directory
Imports Microsoft.VisualBasic.Interaction

Public Class fMessege

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        Close()
    End Sub

    Private Sub fMessege_KeyDown(ByVal sender As Object, _
                     ByVal e As System.Windows.Forms.KeyEventArgs) _
                     Handles MyBase.KeyDown
        ' F1 reuses the Help button's handler; the key arguments pass as plain EventArgs.
        If e.KeyCode = Keys.F1 Then bHelp_Click(sender, e)
    End Sub

    Private Sub fMessege_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolTip.BackColor = My.Settings.BackColor
        ' The size arguments ask the Icon constructor for the version of the resource nearest 3 by
        ' 3 pixels. It then becomes a bitmap for the button.
        Dim iconHelp As New Icon(My.Resources.Help, 3, 3)
        bHelp.Image = iconHelp.ToBitmap
        Dim iconOk As New Icon(My.Resources.OK, 3, 3)
        bOk.Image = iconOk.ToBitmap
    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Help Desk\Help.exe") Then
            Shell("""" & Application.StartupPath & "\Help Desk\Help.exe""" & " /Error", AppWinStyle.NormalFocus)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Restart starts a new process, and End ends this one, whose caller would go on.
        Application.Restart()
        End
    End Sub
End Class
