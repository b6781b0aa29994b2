' Handlers on the main form for menu items, timers and buttons. Three of them start programs from
' the application's startup folder through Shell, with quoted paths and command-line switches. A
' blink timer keeps toggling the fold-size label while the label is dark green. A one-shot timer
' resets the info tabs and then shows the info panel. The help menu items open the shared
' fWhatsNew form on a chosen tab or launch the help program in a chosen mode.
Imports System.IO.Directory
Imports System.Diagnostics.FileVersionInfo
Imports Microsoft.Win32
Imports System.Security.Permissions
Imports Microsoft.Win32.SafeHandles
Imports System.Security.Cryptography
Imports System.Deployment.Application
Imports System.Threading
Imports System.Management


Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    Private Sub SaveAsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        ' The working directory is set first so FSRegX.exe starts in the startup folder. The
        ' folder is also passed as its quoted argument, so paths with spaces stay one argument.
        ' Unlike the help items, the file's existence is not checked before the launch.
        My.Computer.FileSystem.CurrentDirectory = Application.StartupPath
        Shell("""" & Application.StartupPath & "\FSRegX.exe"" """ & Application.StartupPath & """", AppWinStyle.NormalFocus)
    End Sub

#Region "Fold size"
    ''' <summary>
    ''' The label blinks only while its colour is DarkGreen, since each tick flips its visibility.
    ''' Any other colour makes it visible and stops the timer, so it never ends up hidden.
    ''' </summary>
    Private Sub tmrPop_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPop.Tick
        If lblFoldSize.ForeColor = Color.DarkGreen Then
            If lblFoldSize.Visible Then lblFoldSize.Visible = False Else lblFoldSize.Visible = True
        Else
            lblFoldSize.Visible = True
            tmrPop.Stop()
        End If
    End Sub
#End Region

#Region "New Info"
    ''' <summary>
    ''' The timer stops itself first, so it acts once per start. A third-tab selection falls back to
    ''' the first tab even when no item is selected and the panel stays hidden.
    ''' </summary>
    Private Sub tmrGetInfo_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrGetInfo.Tick
        tmrGetInfo.Stop()
        If tabInfo.SelectedIndex = 2 Then tabInfo.SelectedIndex = 0
        If selectedItem = "" Then Exit Sub
        PanelInfo.Visible = True
    End Sub
#End Region

#Region "Controls"
    Private Sub bControlPanel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bControlPanel.Click
        Process.Start("Control")        'Windows Control Pannel
    End Sub
#End Region

#Region "Help"
    ''' <summary>
    ''' Setting the tab before Show makes the form open on tips (index 0) or on what's new (index
    ''' 1).
    ''' </summary>
    Private Sub TipsAndLessonsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TipsAndLessonsToolStripMenuItem.Click
        fWhatsNew.TabC.SelectedIndex = 0
        fWhatsNew.Show()
    End Sub
    Private Sub WhatsNewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WhatsNewToolStripMenuItem.Click
        fWhatsNew.TabC.SelectedIndex = 1
        fWhatsNew.Show()
    End Sub
    ''' <summary>
    ''' Leaves the tab as it was last set.
    ''' </summary>
    Private Sub TipsAndLessonsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TipsAndLessonsToolStripMenuItem1.Click
        fWhatsNew.Show()
    End Sub

    ''' <summary>
    ''' Help.exe is started only when it exists; otherwise the click does nothing. The /Main and
    ''' /Search switches choose the help mode.
    ''' </summary>
    Private Sub ContentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ContentsToolStripMenuItem.Click
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Help Desk\Help.exe") Then
            Shell("""" & Application.StartupPath & "\Help Desk\Help.exe""" & " /Main", AppWinStyle.NormalFocus)
        End If
    End Sub

    Private Sub SearchToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SearchToolStripMenuItem.Click
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Help Desk\Help.exe") Then
            Shell("""" & Application.StartupPath & "\Help Desk\Help.exe""" & " /Search", AppWinStyle.NormalFocus)
        End If
    End Sub
#End Region

End Class
