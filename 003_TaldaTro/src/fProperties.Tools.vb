' Handles the form's tool buttons: two run the defrag and chkdsk commands on the drive in path,
' three open a modal dialog that is handed path, and one starts a help program found beside the
' application.
Partial Public Class fProperties
    Inherits System.Windows.Forms.Form

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' For a path of "C:\", Remove(2, 1) drops the backslash to give "C:", so this runs "defrag
        ' C: -V"; a path shorter than three characters would throw.
        Shell("defrag " & path.Remove(2, 1) & " -V ", vbMaximizedFocus)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Shell("chkdsk " & path.Remove(2, 1) & " /f", vbMaximizedFocus)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Disposing the default instance makes the next My.Forms access create a fresh form, so
        ' each click starts without state from an earlier opening.
        My.Forms.fChnageIconBack.Dispose()
        My.Forms.fChnageIconBack.path = path
        ' Tab 0 opens the dialog on its first page; the next handler uses tab 1.
        My.Forms.fChnageIconBack.TabC.SelectedIndex = 0
        My.Forms.fChnageIconBack.ShowDialog()
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        My.Forms.fChnageIconBack.Dispose()
        My.Forms.fChnageIconBack.path = path
        My.Forms.fChnageIconBack.TabC.SelectedIndex = 1
        My.Forms.fChnageIconBack.ShowDialog()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        My.Forms.fOpenWith.Dispose()
        My.Forms.fOpenWith.path = path
        My.Forms.fOpenWith.ShowDialog()
    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Help Desk\Help.exe") = True Then
            ' The doubled quotes wrap the full path so a startup folder containing spaces still
            ' launches.
            Shell("""" & Application.StartupPath & "\Help Desk\Help.exe""", vbNormalFocus)
        End If
    End Sub
End Class
