''' <summary>
''' Help viewer form that shows local .htm pages from the application's startup folder in a
''' WebBrowser, chosen from a topic tree, a full-text search list or command-line switches. Load
''' restores the maximized state saved at closing, opens the welcome page and then applies any
''' switches. Search results store page names without extension, and the list handler adds ".htm"
''' back to rebuild the path under the same folder. After each page finishes loading, Back and
''' Forward are enabled to match the browser's history.
''' </summary>
Public Class fMain

    ''' <summary>
    ''' Set once when the form is created; every local page path below is built from it.
    ''' </summary>
    Dim currPath As String = Application.StartupPath
    Private Sub TreeV_AfterSelect(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TreeViewEventArgs) Handles TreeV.AfterSelect
        ' A node's Tag holds a file name relative to currPath. A node without a Tag throws here,
        ' and the empty Catch lets it still reach the text checks below.
        Try
            web.Navigate(currPath & "\" & TreeV.SelectedNode.Tag.ToString())
        Catch ex As Exception
        End Try
        ' These run after the Tag navigation, so for these two nodes the online address replaces
        ' any local page just requested.
        If TreeV.SelectedNode.Text = "Updates" Then
            web.Navigate("http://downloads.example/filescout.php")
        ElseIf TreeV.SelectedNode.Text = "Online" Then
            web.Navigate("http://downloads.example/")
        End If
    End Sub

    Private Sub tabC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabC.SelectedIndexChanged
        ' Index 1 is the search tab. Load sets this index for "/Search", which also raises this
        ' event and focuses the box.
        If tabC.SelectedIndex = 1 Then
            tFind.Focus()
        End If
    End Sub

    Private Sub tFind_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tFind.TextChanged
        ' VB treats Nothing as an empty string here, so the test is true for any non-empty text.
        ' Enter runs the search only while the button is enabled.
        If tFind.Text <> Nothing Then
            bSearch.Enabled = True
            Me.AcceptButton = bSearch
        Else
            bSearch.Enabled = False
            Me.AcceptButton = Nothing
        End If
    End Sub

    Private Sub bSearch_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSearch.Click
        ListB.Items.Clear()
        ' Re-enabled because a previous run with no results left the list disabled.
        ListB.Enabled = True
        For Each i As String In My.Computer.FileSystem.GetFiles(currPath, FileIO.SearchOption.SearchTopLevelOnly, "*.htm")
            ' Both sides are lowercased, so matching ignores case. The raw file text is searched,
            ' markup included.
            Dim content As String = My.Computer.FileSystem.ReadAllText(i).ToLower
            If content.Contains(tFind.Text.ToLower) Then
                Dim page As String = My.Computer.FileSystem.GetFileInfo(i).Name
                ' Drops the last four characters, so "Clipboard.htm" becomes "Clipboard".
                page = page.Remove(page.Length - 4, 4)
                ListB.Items.Add(page)
            End If
        Next
        ' The placeholder is added to a disabled list so it cannot be selected and opened as a
        ' page.
        If ListB.Items.Count = 0 Then
            ListB.Enabled = False
            ListB.Items.Add("No results found")
        End If
    End Sub

    Private Sub ListB_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListB.SelectedIndexChanged
        ' Clearing the list for a new search leaves nothing selected.
        If ListB.SelectedItem Is Nothing Then Exit Sub
        web.Navigate(currPath + "/" + ListB.SelectedItem + ".htm")
    End Sub

    Private Sub fMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The second "=" is a comparison, so Max is True only when maximized; normal and minimized
        ' both save False.
        My.Settings.Max = Me.WindowState = FormWindowState.Maximized
        My.Settings.Save()
    End Sub

    Private Sub fMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        If My.Settings.Max Then
            Me.WindowState = FormWindowState.Maximized
        End If
        BBack.Image = My.Resources.back.ToBitmap
        BForward.Image = My.Resources.forward.ToBitmap
        BRefresh.Image = My.Resources.refresh.ToBitmap
        ' Each matching switch below issues a later Navigate that replaces the welcome page.
        ' Switches must match exactly, including case, and if several page switches are given, the
        ' last one wins.
        web.Navigate(currPath & "\welcome.htm")
        'Help_Desk Commands
        For Each str As String In My.Application.CommandLineArgs
            If str = "/Main" Then
                web.Navigate(currPath & "\Main.htm")

            ElseIf str = "/Search" Then
                tabC.SelectedIndex = 1

            ElseIf str = "/Appearance" Then
                web.Navigate(currPath & "\Appearance.htm")

            ElseIf str = "/Clipboard" Then
                web.Navigate(currPath & "\Clipboard.htm")

            ElseIf str = "/Favorites" Then
                web.Navigate(currPath & "\Favorites.htm")

            ElseIf str = "/Recents" Then
                web.Navigate(currPath & "\Recents.htm")

            ElseIf str = "/Error" Then
                web.Navigate(currPath & "\FAQ.htm")

            ElseIf str = "/OpenWith" Then
                web.Navigate(currPath & "\openWith.htm")

            ElseIf str = "/Settings" Then
                web.Navigate(currPath & "\Settings.htm")

            ElseIf str = "/WhatsNew" Then
                web.Navigate(currPath & "\WhatsNew.htm")
            End If
        Next
    End Sub

    Private Sub web_DocumentCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.WebBrowserDocumentCompletedEventArgs) Handles web.DocumentCompleted
        ' Refreshed after every completed page so the buttons track the browser history.
        BBack.Enabled = web.CanGoBack
        BForward.Enabled = web.CanGoForward
    End Sub

    Private Sub BBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBack.Click
        ' Focus returns to the browser so the keyboard acts on the page, not the button.
        web.GoBack()
        web.Focus()
    End Sub

    Private Sub BBack_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BBack.MouseEnter
        ' Hover shows a one-pixel border; MouseLeave hides it again. Forward and Refresh use the
        ' same pattern.
        BBack.FlatAppearance.BorderSize = 1
    End Sub

    Private Sub BBack_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BBack.MouseLeave
        BBack.FlatAppearance.BorderSize = 0
    End Sub

    Private Sub BForward_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BForward.Click
        web.GoForward()
        web.Focus()
    End Sub

    Private Sub BForward_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BForward.MouseEnter
        BForward.FlatAppearance.BorderSize = 1
    End Sub

    Private Sub BForward_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BForward.MouseLeave
        BForward.FlatAppearance.BorderSize = 0
    End Sub

    Private Sub BRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BRefresh.Click
        web.Refresh()
        web.Focus()
    End Sub

    Private Sub BRefresh_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles BRefresh.MouseEnter
        BRefresh.FlatAppearance.BorderSize = 1
    End Sub

    Private Sub BRefresh_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles BRefresh.MouseLeave
        BRefresh.FlatAppearance.BorderSize = 0
    End Sub
End Class
