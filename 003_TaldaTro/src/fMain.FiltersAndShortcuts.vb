' Handles the main window's context menus, file filters and system shortcuts. Each paste command
' reads a mode word from FS.sni under the Alrotro folder in My Documents, launches Copier.exe with
' a flag and a target path, and then writes "copy" back to the file. The filter handlers show or
' hide the Buttons in PanelFolder by name, extension or size band, and bFilterAll runs all three
' together. Other handlers open dialogs, start Control Panel applets and system tools, and
' relabel, defragment or check drives. The handlers share the form fields selectedItem, pasteTrue,
' accepted and item, and the current location held in cmbAdd.Tag.
Imports System.IO

Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Paste-after from the folder menu sends Copier.exe an "/a" flag, with "m" or "c" for the
    ''' mode, followed by the path in selectedItem, which must hold the target before the menu item
    ''' is clicked.
    ''' </summary>
    Private Sub FoldPasteAfterToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoldPasteAfterToolStripMenuItem1.Click
        ' Quotes the helper's full path so that an install folder containing spaces still reaches
        ' Shell as a single program name.
        Dim sLoc As String = """" & Application.StartupPath & "\Copier.exe"""
        ' The mode comes from FS.sni, which must already exist. ReadAllText throws if the file or
        ' the Alrotro folder is missing, and nothing here catches it. Only the exact text "move"
        ' selects the move flag; anything else copies.
        If My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni") = "move" Then
            Shell(sLoc & " " & ChrW(34) & "/am " & selectedItem, AppWinStyle.NormalFocus)
        Else
            Shell(sLoc & " " & ChrW(34) & "/ac " & selectedItem, AppWinStyle.NormalFocus)
        End If
        ' After this paste, FS.sni reads "copy", so any later paste copies. Shell does not wait
        ' for Copier.exe, so this write happens as soon as the helper is launched.
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "copy", False)
    End Sub

    ''' <summary>
    ''' Both folder paste items follow pasteTrue each time the menu opens, so the flag only needs to
    ''' be correct at that moment.
    ''' </summary>
    Private Sub FolderRightClickMenu_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FolderRightClickMenu.Opening
        FoldPasteAfterToolStripMenuItem1.Enabled = pasteTrue
        FoldPasteToolStripMenuItem1.Enabled = pasteTrue
    End Sub

    ''' <summary>
    ''' The menu's Tag must be set before it opens, because ToString on a Nothing Tag throws; the
    ''' value "Computer" turns off Properties and both paste items.
    ''' </summary>
    Private Sub ItemRightCLickMenu_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ItemRightCLickMenu.Opening
        If ItemRightCLickMenu.Tag.ToString = "Computer" Then
            ItemPropToolStripMenuItem7.Enabled = False
            ItemPasteAfterToolStripMenuItem26.Enabled = False
            ItemPasteToolStripMenuItem25.Enabled = False
        Else
            ItemPropToolStripMenuItem7.Enabled = True
            ' Outside "Computer" the paste items follow pasteTrue, just as in the folder and
            ' empty-area menus.
            ItemPasteAfterToolStripMenuItem26.Enabled = pasteTrue
            ItemPasteToolStripMenuItem25.Enabled = pasteTrue
        End If
    End Sub

    ''' <summary>
    ''' Disposing the default instance first means the next access builds a fresh settings form, so
    ''' each opening starts from a newly constructed dialog.
    ''' </summary>
    Private Sub OptionsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionsToolStripMenuItem.Click
        fSettings.Dispose()
        fSettings.ShowDialog()
    End Sub

    Private Sub bLoadThumb_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLoadThumb.Click
    End Sub

    ''' <summary>
    ''' The list is cleared and saved before bLoadFavo_Click rebuilds its view from the now-empty
    ''' setting, and tab 0 is then shown.
    ''' </summary>
    Private Sub bClearFavo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClearFavo.Click
        If MsgBox("Are you sure you want to clear my favorite list?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "My favorites") = MsgBoxResult.Yes Then
            My.Settings.FavoList.Clear()
            My.Settings.Save()
            bLoadFavo_Click(sender, e)
            tabC.SelectedIndex = 0
        End If
    End Sub

    ''' <summary>
    ''' Works like the favorites clear, but on RecentList, with its reload handler and tab 1.
    ''' </summary>
    Private Sub bClearRecents_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClearRecents.Click
        If MsgBox("Are you sure you want to clear recently browsed list?", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Recently browsed") = MsgBoxResult.Yes Then
            My.Settings.RecentList.Clear()
            My.Settings.Save()
            bLoadRecent_Click(sender, e)
            tabC.SelectedIndex = 1
        End If
    End Sub

    ''' <summary>
    ''' While this box has focus, Enter presses bGo and the backspace flag is False; LostFocus puts
    ''' both back.
    ''' </summary>
    Private Sub txtFiltFileName_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltFileName.GotFocus
        Me.AcceptButton = bGo
        backspace = False
    End Sub

    Private Sub txtFiltFileName_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltFileName.LostFocus
        Me.AcceptButton = Nothing
        backspace = True
    End Sub

    ''' <summary>
    ''' Filters on a lower-cased "contains" match, so typing "rep" shows "Report.txt" and "PREP"; an
    ''' empty box matches every text and shows all buttons, folders included.
    ''' </summary>
    Private Sub txtFiltFileName_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFiltFileName.TextChanged
        Dim s As String = txtFiltFileName.Text.ToLower

        ' Every control in PanelFolder must be a Button, because the loop casts each one.
        For Each bo As Button In PanelFolder.Controls
            bo.Visible = False

            If bo.Text.ToLower.Contains(s) Then
                bo.Visible = True
            End If
        Next
    End Sub

    ''' <summary>
    ''' Gives Enter and the backspace flag the same behaviour as the file-name box while the user
    ''' types an extension.
    ''' </summary>
    Private Sub txtFilterExten_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFilterExten.GotFocus
        Me.AcceptButton = bGo
        backspace = False
    End Sub

    Private Sub txtFilterExten_LostFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFilterExten.LostFocus
        Me.AcceptButton = Nothing
        backspace = True
    End Sub

    ''' <summary>
    ''' Extension includes the dot, so for "Photo.JPG" it is ".jpg": typing "jp" matches it, and
    ''' typing "." matches any file that has an extension.
    ''' </summary>
    Private Sub txtFilterExten_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtFilterExten.TextChanged
        Dim s As String = txtFilterExten.Text.ToLower


        For Each bo As Button In PanelFolder.Controls
            bo.Visible = False

            ' Only a Tag naming an existing file can be shown again, so folders and missing paths
            ' stay hidden whatever is typed.
            If My.Computer.FileSystem.FileExists(bo.Tag.ToString) Then
                If My.Computer.FileSystem.GetFileInfo(bo.Tag.ToString).Extension.ToLower.Contains(s) Then
                    bo.Visible = True
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Hides everything first; index 0 shows all again, and indexes 1 to 10 pick a half-open band
    ''' [lsmall, lbig) in bytes.
    ''' </summary>
    Private Sub cmbFileSize_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFileSize.SelectedIndexChanged
        Dim lsmall, lbig As Long
        For Each bo As Button In PanelFolder.Controls
            bo.Visible = False
        Next
        ' With index 0 both bounds stay 0, so the test in the last loop can never pass and only
        ' this loop's show-all applies.
        If cmbFileSize.SelectedIndex = 0 Then
            For Each bo As Button In PanelFolder.Controls
                bo.Visible = True
            Next
        Else
            If cmbFileSize.SelectedIndex = 1 Then
                lsmall = 0
                ' 500 * 1024 = 512000 bytes; a 600 KB file, 614400 bytes, misses this band and
                ' falls into index 2, 512000 up to 2097152.
                lbig = 500 * 1024 'Not more than 500kb
            ElseIf cmbFileSize.SelectedIndex = 2 Then
                lsmall = 500 * 1024 'More than 500kb
                lbig = 2 * (1024 * 1024)
            ElseIf cmbFileSize.SelectedIndex = 3 Then
                lsmall = 2 * (1024 * 1024)
                lbig = 5 * (1024 * 1024)
            ElseIf cmbFileSize.SelectedIndex = 4 Then
                lsmall = 5 * (1024 * 1024)
                lbig = 20 * (1024 * 1024)
            ElseIf cmbFileSize.SelectedIndex = 5 Then
                lsmall = 20 * (1024 * 1024)
                lbig = 50 * (1024 * 1024)
            ElseIf cmbFileSize.SelectedIndex = 6 Then
                lsmall = 50 * (1024 * 1024)
                lbig = 500 * (1024 * 1024) '500Mb
            ElseIf cmbFileSize.SelectedIndex = 7 Then
                lsmall = 500 * (1024 * 1024)
                ' 1024 * 1024 * 1024 = 1073741824 still fits in Integer, so this band needs no
                ' Long suffix.
                lbig = (1024 * (1024 * 1024)) '1Gb
            ElseIf cmbFileSize.SelectedIndex = 8 Then
                lsmall = (1024 * (1024 * 1024))
                ' The L suffix makes the multiply happen in Long; 3 GiB, 3221225472, is above
                ' Integer's maximum of 2147483647.
                lbig = 3L * ((1024 * (1024 * 1024))) '3Gb
            ElseIf cmbFileSize.SelectedIndex = 9 Then
                lsmall = 3L * ((1024 * (1024 * 1024)))
                lbig = 10L * ((1024 * (1024 * 1024))) '10Gb
            ElseIf cmbFileSize.SelectedIndex = 10 Then
                lsmall = 10L * ((1024 * (1024 * 1024)))
                ' The top band has no upper edge short of Long.MaxValue, so any file of 10 GiB or
                ' more matches it.
                lbig = Long.MaxValue
            End If
        End If

        For Each bo As Button In PanelFolder.Controls
            If My.Computer.FileSystem.FileExists(bo.Tag.ToString) Then
                Dim l As Long = My.Computer.FileSystem.GetFileInfo(bo.Tag.ToString).Length
                ' A length equal to a band's lower edge, such as an empty file, falls in that band.
                ' Only items whose Tag is an existing file can match, so folders stay hidden
                ' whenever a band is chosen.
                If l < lbig And l >= lsmall Then
                    bo.Visible = True
                End If
            End If
        Next
    End Sub

    ''' <summary>
    ''' Runs the name filter first, which resets visibility from the name box alone, and then
    ''' narrows what is still visible by size and extension.
    ''' </summary>
    Private Sub bFilterAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFilterAll.Click
        Dim lsmall, lbig As Long
        txtFiltFileName_TextChanged(sender, e)
        ' An empty extension box compares equal to Nothing in Visual Basic, so with no size band
        ' and no extension only the name filter's result is kept.
        If cmbFileSize.SelectedIndex = 0 And txtFilterExten.Text = Nothing Then
        Else
            ' Once any size or extension filter is active, anything whose Tag is not an existing
            ' file is hidden, so folders drop out.
            For Each bo As Button In PanelFolder.Controls
                If bo.Visible = True Then
                    If Not My.Computer.FileSystem.FileExists(bo.Tag.ToString) Then
                        bo.Visible = False
                    End If
                End If
            Next

            For Each bo As Button In PanelFolder.Controls
                If bo.Visible = True Then
                    ' The bounds are worked out again for each visible button from the same band
                    ' table the size handler uses.
                    If cmbFileSize.SelectedIndex = 0 Then
                        bo.Visible = True
                    Else
                        If cmbFileSize.SelectedIndex = 1 Then
                            lsmall = 0
                            lbig = 500 * 1024
                        ElseIf cmbFileSize.SelectedIndex = 2 Then
                            lsmall = 500 * 1024 'More than 500kb
                            lbig = 2 * (1024 * 1024)
                        ElseIf cmbFileSize.SelectedIndex = 3 Then
                            lsmall = 2 * (1024 * 1024)
                            lbig = 5 * (1024 * 1024)
                        ElseIf cmbFileSize.SelectedIndex = 4 Then
                            lsmall = 5 * (1024 * 1024)
                            lbig = 20 * (1024 * 1024)
                        ElseIf cmbFileSize.SelectedIndex = 5 Then
                            lsmall = 20 * (1024 * 1024)
                            lbig = 50 * (1024 * 1024)
                        ElseIf cmbFileSize.SelectedIndex = 6 Then
                            lsmall = 50 * (1024 * 1024)
                            lbig = 500 * (1024 * 1024) '500Mb
                        ElseIf cmbFileSize.SelectedIndex = 7 Then
                            lsmall = 500 * (1024 * 1024)
                            lbig = (1024 * (1024 * 1024)) '1Gb
                        ElseIf cmbFileSize.SelectedIndex = 8 Then
                            lsmall = (1024 * (1024 * 1024))
                            lbig = 3L * ((1024 * (1024 * 1024))) '3Gb
                        ElseIf cmbFileSize.SelectedIndex = 9 Then
                            lsmall = 3L * ((1024 * (1024 * 1024)))
                            lbig = 10L * ((1024 * (1024 * 1024))) '10Gb
                        ElseIf cmbFileSize.SelectedIndex = 10 Then
                            lsmall = 10L * ((1024 * (1024 * 1024)))
                            lbig = Long.MaxValue
                        End If
                    End If


                    ' A button stays visible only if it passed the name filter and also passes the
                    ' size and extension tests; a file failing either is hidden.
                    If My.Computer.FileSystem.FileExists(bo.Tag.ToString) Then
                        Dim l As Long = My.Computer.FileSystem.GetFileInfo(bo.Tag.ToString).Length
                        ' [None] tests no size; the extension is tested as its own box does.
                        If (cmbFileSize.SelectedIndex = 0 Or (l < lbig And l >= lsmall)) And My.Computer.FileSystem.GetFileInfo(bo.Tag.ToString).Extension.ToLower.Contains(txtFilterExten.Text.ToLower) Then

                        Else
                            bo.Visible = False
                        End If
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Clearing each box fires its TextChanged handler, and setting index 0 fires the size handler
    ''' if the index changes; the final loop gives the real end state.
    ''' </summary>
    Private Sub bClarFilters_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bClarFilters.Click
        bFilterAll.Tag = 0
        txtFiltFileName.Clear()
        txtFilterExten.Clear()
        cmbFileSize.SelectedIndex = 0

        ' Clearing the extension box hides the folders, so all are shown after the boxes.
        For Each bo As Button In PanelFolder.Controls
            bo.Visible = True
        Next
    End Sub

    ''' <summary>
    ''' selectedItem must be set before the shared Properties handler runs, because that handler
    ''' reads it; here it takes the current location from cmbAdd.Tag.
    ''' </summary>
    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        selectedItem = cmbAdd.Tag.ToString
        PropertiesToolStripMenuItemMain_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Uses the item menu's Tag as the target and then runs the same Properties handler.
    ''' </summary>
    Private Sub ItemPropToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemPropToolStripMenuItem7.Click
        selectedItem = ItemRightCLickMenu.Tag.ToString
        PropertiesToolStripMenuItemMain_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The empty-area paste items follow pasteTrue, like the folder menu.
    ''' </summary>
    Private Sub EmptyRightClickMenu_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles EmptyRightClickMenu.Opening
        EmptyPasteToolStripMenuItem18.Enabled = pasteTrue
        EmptyPasteAfterToolStripMenuItem19.Enabled = pasteTrue
    End Sub

    ''' <summary>
    ''' A new fManage is built and shown each time; mode 0 comes from both clipboard menu items, 1
    ''' from favourites and 2 from recents.
    ''' </summary>
    Private Sub ManageClipboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManageClipboardToolStripMenuItem.Click
        fManage.Dispose()
        Dim f = New fManage
        f.mode = 0
        f.ShowDialog()
    End Sub

    Private Sub ManageFavouritesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManageFavouritesToolStripMenuItem.Click
        fManage.Dispose()
        Dim f = New fManage
        f.mode = 1
        f.ShowDialog()
    End Sub

    Private Sub ManageRecentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManageRecentsToolStripMenuItem.Click
        fManage.Dispose()
        Dim f = New fManage
        f.mode = 2
        f.ShowDialog()
    End Sub

    Private Sub ClipboardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ClipboardToolStripMenuItem.Click
        fManage.Dispose()
        Dim f = New fManage
        f.mode = 0
        f.ShowDialog()
    End Sub

    ''' <summary>
    ''' Opens the left panel if it is collapsed and shows the third tab of tabInfo.
    ''' </summary>
    Private Sub ControlPanelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControlPanelToolStripMenuItem.Click
        SplitMain.Panel1Collapsed = False
        tabInfo.SelectedIndex = 2
    End Sub

    Private Sub bProgramFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bProgramFeatures.Click
        ' Each of these buttons runs a Control Panel applet through rundll32, with the page number
        ' after the commas where one is given; this one does not pass Wait, so the form stays
        ' responsive.
        Shell("rundll32.exe shell32.dll,Control_RunDLL Appwiz.cpl,,0", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        ' Wait is True, so this handler and the UI thread block until the applet window closes.
        Shell("rundll32.exe shell32.dll,Control_RunDLL Nusrmgr.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Desk.cpl,,4", AppWinStyle.NormalFocus)
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Inetcpl.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Timedate.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Powercfg.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Access.cpl", AppWinStyle.NormalFocus, True)
    End Sub

    ''' <summary>
    ''' Because Shell waits, the wait cursor lasts until dxdiag exits.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.UseWaitCursor = True
        Shell("dxdiag", AppWinStyle.NormalFocus, True)
        Me.UseWaitCursor = False
    End Sub

    ''' <summary>
    ''' If perfmon cannot be started, Shell throws, and the catch resets the cursor and shows a
    ''' message on a freshly built fMessege.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            Me.UseWaitCursor = True
            Shell("perfmon", AppWinStyle.NormalFocus, True)
            Me.UseWaitCursor = False
        Catch ex As Exception
            Me.UseWaitCursor = False
            fMessege.Dispose()
            fMessege.Lmessage.Text = "Performance does not support your OS"
            fMessege.ShowDialog()
        End Try
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Main.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' Passes the applet name "keyboard" in place of a page number, so the same Main.cpl opens
        ' its keyboard page.
        Shell("rundll32.exe shell32.dll,Control_RunDLL Main.cpl keyboard", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Mmsys.cpl,,2", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Telephon.cpl,,1", AppWinStyle.NormalFocus, True)
    End Sub

    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Joy.cpl,,0", AppWinStyle.NormalFocus, True)
    End Sub

    ''' <summary>
    ''' Same wait-cursor pattern as dxdiag, for the winver dialog.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.UseWaitCursor = True
        Shell("winver", AppWinStyle.NormalFocus, True)
        Me.UseWaitCursor = False
    End Sub

    ''' <summary>
    ''' Drive paste sends an "/n" flag with "m" or "c", while the drive paste-after handler below
    ''' uses "/a"; both take their target from selectedItem.
    ''' </summary>
    Private Sub DrivePasteToolStripMenuItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrivePasteToolStripMenuItem7.Click
        Dim sLoc As String = """" & Application.StartupPath & "\Copier.exe"""
        If My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni") = "move" Then
            Shell(sLoc & " " & ChrW(34) & "/nm " & selectedItem, AppWinStyle.NormalFocus)
        Else
            Shell(sLoc & " " & ChrW(34) & "/nc " & selectedItem, AppWinStyle.NormalFocus)
        End If
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "copy", False)
    End Sub

    Private Sub DrivePasteAfterToolStripMenuItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DrivePasteAfterToolStripMenuItem8.Click
        Dim sLoc As String = """" & Application.StartupPath & "\Copier.exe"""
        If My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni") = "move" Then
            Shell(sLoc & " " & ChrW(34) & "/am " & selectedItem, AppWinStyle.NormalFocus)
        Else
            Shell(sLoc & " " & ChrW(34) & "/ac " & selectedItem, AppWinStyle.NormalFocus)
        End If
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "copy", False)
    End Sub

    ''' <summary>
    ''' The item menu's paste and paste-after handlers send the same flags as the drive ones, also
    ''' aimed at selectedItem.
    ''' </summary>
    Private Sub ItemPasteToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemPasteToolStripMenuItem25.Click
        Dim sLoc As String = """" & Application.StartupPath & "\Copier.exe"""
        If My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni") = "move" Then
            Shell(sLoc & " " & ChrW(34) & "/nm " & selectedItem, AppWinStyle.NormalFocus)
        Else
            Shell(sLoc & " " & ChrW(34) & "/nc " & selectedItem, AppWinStyle.NormalFocus)
        End If
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "copy", False)
    End Sub

    Private Sub ItemPasteAfterToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ItemPasteAfterToolStripMenuItem26.Click
        Dim sLoc As String = """" & Application.StartupPath & "\Copier.exe"""
        If My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni") = "move" Then
            Shell(sLoc & " " & ChrW(34) & "/am " & selectedItem, AppWinStyle.NormalFocus)
        Else
            Shell(sLoc & " " & ChrW(34) & "/ac " & selectedItem, AppWinStyle.NormalFocus)
        End If
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "copy", False)
    End Sub

    ''' <summary>
    ''' The empty-area menu pastes into the current location in cmbAdd.Tag rather than into
    ''' selectedItem.
    ''' </summary>
    Private Sub EmptyPasteToolStripMenuItem18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmptyPasteToolStripMenuItem18.Click
        Dim sLoc As String = """" & Application.StartupPath & "\Copier.exe"""
        If My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni") = "move" Then
            Shell(sLoc & " " & ChrW(34) & "/nm " & cmbAdd.Tag.ToString, AppWinStyle.NormalFocus)
        Else
            Shell(sLoc & " " & ChrW(34) & "/nc " & cmbAdd.Tag.ToString, AppWinStyle.NormalFocus)
        End If
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "copy", False)
    End Sub

    Private Sub EmptyPasteAfterToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmptyPasteAfterToolStripMenuItem19.Click
        Dim sLoc As String = """" & Application.StartupPath & "\Copier.exe"""
        If My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni") = "move" Then
            Shell(sLoc & " " & ChrW(34) & "/am " & cmbAdd.Tag.ToString, AppWinStyle.NormalFocus)
        Else
            Shell(sLoc & " " & ChrW(34) & "/ac " & cmbAdd.Tag.ToString, AppWinStyle.NormalFocus)
        End If
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "copy", False)
    End Sub

    ''' <summary>
    ''' Shows the current label in fNewFolder, then runs the label command when accepted is True,
    ''' passing the new text in item.
    ''' </summary>
    Private Sub ReLabelToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReLabelToolStripMenuItem.Click
        Dim info As DriveInfo = My.Computer.FileSystem.GetDriveInfo(DriveRightClickMenu.Tag.ToString)
        ' accepted is cleared before the dialog and again at the end, so only a True set while the
        ' dialog is open counts as confirmation.
        accepted = False

        fNewFolder.Dispose()
        ' Drive names look like "C:\"; removing the character at index 2 leaves "C:", the form
        ' that label expects.
        Dim sDrive As String = info.Name.Remove(2, 1)
        Dim sLab As String = info.VolumeLabel

        fNewFolder.LCaption.Text = "Change volume label"
        fNewFolder.tItemname.Text = sLab
        fNewFolder.PicIcon.BackgroundImage = PicIcon.BackgroundImage

        fNewFolder.ShowDialog()

        If accepted = True Then
            Try
                Me.Cursor = Cursors.WaitCursor
                ' With an empty label the window is shown, because label prompts the user when it
                ' is given no text; a non-empty label runs hidden.
                If item = "" Then
                    Shell("label " & sDrive & " " & item, AppWinStyle.NormalFocus, True)
                Else
                    Shell("label " & sDrive & " " & item, AppWinStyle.Hide, True)
                End If
                ' The drive list is reloaded only when the Computer view is open, so the new label
                ' appears there.
                If cmbAdd.Tag.ToString = "Computer" Then
                    bDrives_Click(sender, e)
                End If
                Me.Cursor = Cursors.Arrow
            Catch ex As Exception
                Me.Cursor = Cursors.Arrow
                fMessege.Dispose()
                fMessege.Lmessage.Text = ex.Message
                fMessege.ShowDialog()
            End Try

        End If
        accepted = False
    End Sub

    Private Sub DefragToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DefragToolStripMenuItem.Click
        ' Trims "C:\" to "C:" as the label handler does, and starts defrag maximized without
        ' waiting.
        Dim defragCommand As String = "defrag " & DriveRightClickMenu.Tag.ToString.Remove(2, 1) & " -V -F"
        Shell(defragCommand, AppWinStyle.MaximizedFocus)
    End Sub

    Private Sub CheckDiskToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckDiskToolStripMenuItem.Click
        ' chkdsk runs in its own maximized window with /f, and this handler returns at once.
        Shell("chkdsk " & DriveRightClickMenu.Tag.ToString.Remove(2, 1) & " /f", AppWinStyle.MaximizedFocus)
    End Sub

    Private Sub FolderAppearanceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FolderAppearanceToolStripMenuItem.Click
        Dim sFold As String = selectedItem
        ' The length test turns away drive roots such as "C:\", which is three characters, so only
        ' real subfolders open the appearance dialog.
        If My.Computer.FileSystem.DirectoryExists(sFold) And sFold.Length > 3 Then
            fChnageIconBack.Dispose()
            fChnageIconBack.path = sFold
            fChnageIconBack.ShowDialog()

        End If
    End Sub

End Class
