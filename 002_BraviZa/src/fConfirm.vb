Public Class fConfirm
    ''' <summary>
    ''' End stops the program at once, so FormClosing never runs and tmrStatus is not restarted.
    ''' The count in FSWait.sni is given back first.
    ''' </summary>
    Private Sub bStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bStop.Click
        fMain.Release()
        End
    End Sub

    ''' <summary>
    ''' Hiding instead of closing ends the dialog with the Replace value set here. On Windows
    ''' FormClosing does not run then; Mono runs it after hiding, and it keeps the value.
    ''' </summary>
    Private Sub bReplace_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bReplace.Click
        My.Settings.Replace = True
        Visible = False
    End Sub

    Private Sub bSkip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSkip.Click
        My.Settings.Replace = False
        Visible = False
    End Sub

    ''' <summary>
    ''' Closing the window counts as Skip.
    ''' </summary>
    Private Sub fConfirm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Visible Then My.Settings.Replace = False
        fMain.tmrStatus.Start()
    End Sub

    Private Sub fConfirm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fMain.tmrVirtual.Stop()
        fMain.tmrStatus.Stop()
        BackColor = My.Settings.BackColor
    End Sub

    Private Sub chkReplace_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkReplace.CheckedChanged
        My.Settings.AllReplace = chkReplace.Checked
    End Sub
End Class
