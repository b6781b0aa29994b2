Imports System.IO
Imports System.Drawing
Imports System.Drawing.Graphics
Imports System.Drawing.Image
Imports System.Threading.Thread
Imports Microsoft.VisualBasic.FileIO.FileSystem
Partial Public Class fMain
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Copies the selection to the clipboard as a file drop list. A single selection uses the path
    ''' in selectedItem. With multi-select, a control counts as selected when its BackColor is
    ''' DarkGray, and its Tag holds the path. In the Computer view the drive panels PanelHard and
    ''' PanelRem are scanned; in a folder view only PanelFolder is.
    ''' </summary>
    Private Sub bCopy_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCopy.Click
        Dim scd As New System.Collections.Specialized.StringCollection
        If MultiSelected = False Then
            scd.Add(selectedItem)
        Else
            ' cmbAdd.Tag is "Computer" in the drive view and otherwise the shown folder's path,
            ' which the paste handlers use as a target. A Nothing Tag makes ToString throw here.
            If cmbAdd.Tag.ToString = "Computer" Then


                ' c is typed Object, so backcolor and tag are late-bound and resolved at run time
                ' on each control.
                For Each c As Object In PanelHard.Controls
                    If c.backcolor = Color.DarkGray Then
                        scd.Add(c.tag.ToString)
                    End If
                Next

                For Each c As Object In PanelRem.Controls
                    If c.backcolor = Color.DarkGray Then
                        scd.Add(c.tag.ToString)
                    End If
                Next

            Else

                For Each c As Object In PanelFolder.Controls
                    If c.backcolor = Color.DarkGray Then
                        scd.Add(c.tag.ToString)
                    End If
                Next

            End If
        End If
        ' SetFileDropList rejects an empty collection with an ArgumentException, so at least one
        ' path must have been gathered by this point.
        My.Computer.Clipboard.SetFileDropList(scd)
        ' FS.sni holds the pending paste mode. Writing "copy" with append False replaces whatever
        ' was there, so the paste handlers, which move only when the file reads exactly "move",
        ' will copy these items.
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "copy", False)

    End Sub

    ''' <summary>
    ''' Hovering shows the flat button's border by setting its width to 1, and leaving sets it back
    ''' to 0. The same pair recurs for each flat button below.
    ''' </summary>
    Private Sub bCopy_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCopy.MouseEnter
        bCopy.FlatAppearance.BorderSize = 1
    End Sub
    Private Sub bCopy_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCopy.MouseLeave
        bCopy.FlatAppearance.BorderSize = 0
    End Sub

    ''' <summary>
    ''' Only the case selectedItem = "0", meaning nothing is selected, is handled here. It pastes
    ''' into the shown folder, and in the Computer view nothing is launched.
    ''' </summary>
    Private Sub bPaste_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPaste.Click

        ' The quotes keep the Copier.exe path as one argument even when StartupPath contains
        ' spaces.
        Dim fp As String = """" & Application.StartupPath & "\Copier.exe"""
        Dim ct As String = selectedItem

        If selectedItem = "0" Then
            If cmbAdd.Tag.ToString = "Computer" Then
            Else
                ct = cmbAdd.Tag.ToString
                If My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni") = "move" Then
                    ' The line reads "<startup>\Copier.exe" "/nm D:\Dest, with the quote before
                    ' the flag left open. The fp part has two quotes and Chr(34) adds a third, so
                    ' ShellCommand.Shell sees an odd count, closes the quote, and the flag and
                    ' target reach Copier.exe as one argument. The trailing letter is m when
                    ' FS.sni says "move" and c otherwise.
                    Shell(fp & " " & Chr(34) & "/nm" & " " & ct, AppWinStyle.NormalFocus)
                Else
                    Shell(fp & " " & Chr(34) & "/nc" & " " & ct, AppWinStyle.NormalFocus)
                End If
                ' Shell does not wait here, so this runs as soon as Copier.exe is launched. A cut
                ' therefore moves only once, and later pastes copy.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "copy", False)
            End If
        End If

    End Sub

    Private Sub bPaste_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPaste.MouseEnter
        bPaste.FlatAppearance.BorderSize = 1
    End Sub
    Private Sub bPaste_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPaste.MouseLeave
        bPaste.FlatAppearance.BorderSize = 0
    End Sub

    ''' <summary>
    ''' Unlike bPaste_Click, this pastes into selectedItem when something is selected, and sends the
    ''' /am or /ac flags instead of /nm or /nc.
    ''' </summary>
    Private Sub bPasteAfter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPasteAfter.Click

        Dim fp As String = """" & Application.StartupPath & "\Copier.exe"""
        Dim ct As String = selectedItem

        ' With nothing selected it pastes into the shown folder, as Paste does.
        If selectedItem = "0" Then
            ' Leaving before FS.sni is read means the Computer view launches nothing and leaves
            ' the mode file as it was.
            If cmbAdd.Tag.ToString = "Computer" Then Exit Sub
            ct = cmbAdd.Tag.ToString
        End If
        If My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni") = "move" Then
            Shell(fp & " " & Chr(34) & "/am" & " " & ct, AppWinStyle.NormalFocus)
        Else
            Shell(fp & " " & Chr(34) & "/ac" & " " & ct, AppWinStyle.NormalFocus)
        End If
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "copy", False)

    End Sub

    Private Sub bPasteAfter_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPasteAfter.MouseEnter
        bPasteAfter.FlatAppearance.BorderSize = 1
    End Sub
    Private Sub bPasteAfter_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPasteAfter.MouseLeave
        bPasteAfter.FlatAppearance.BorderSize = 0
    End Sub

    Private Sub BCom_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCom.MouseEnter
        BCom.FlatAppearance.BorderSize = 1
    End Sub
    Private Sub BCom_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BCom.MouseLeave
        BCom.FlatAppearance.BorderSize = 0
    End Sub

    Private Sub BDoc_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDoc.MouseEnter
        BDoc.FlatAppearance.BorderSize = 1
    End Sub
    Private Sub BDoc_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDoc.MouseLeave
        BDoc.FlatAppearance.BorderSize = 0
    End Sub

    Private Sub bAddFavo_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAddFavo.MouseEnter
        bAddFavo.FlatAppearance.BorderSize = 1
    End Sub
    Private Sub bAddFavo_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAddFavo.MouseLeave
        bAddFavo.FlatAppearance.BorderSize = 0
    End Sub

    ''' <summary>
    ''' Tab index 3 holds the option checkboxes, which are refilled from the saved settings each
    ''' time it is shown, so unsaved toggles revert. Changing a value raises CheckedChanged, and for
    ''' chkThumb that can refresh the folder view.
    ''' </summary>
    Private Sub tabC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabC.SelectedIndexChanged


        If tabC.SelectedIndex = 3 Then
            chkMulty.Checked = My.Settings.MultiSelect
            chkThumb.Checked = My.Settings.LoadThumb
        End If

    End Sub


    ''' <summary>
    ''' The menu item and the checkbox mirror each other without looping, because assigning an
    ''' unchanged Checked raises no CheckedChanged, and setting a menu item's Checked in code raises
    ''' no Click.
    ''' </summary>
    Private Sub chkMulty_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkMulty.CheckedChanged
        MultiSelectToolStripMenuItem.Checked = chkMulty.Checked
    End Sub

    ''' <summary>
    ''' Thumbnails are drawn when the folder view is built, so a folder view is rebuilt; the
    ''' Computer view is left alone.
    ''' </summary>
    Private Sub chkThumb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThumb.CheckedChanged
        AutoLoadThumbnailsToolStripMenuItem.Checked = chkThumb.Checked
        If cmbAdd.Tag.ToString <> "Computer" Then
            BRefresh_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Clears the selection highlight by turning every PanelFolder control back to Transparent. The
    ''' For Each cast needs every control there to be a Button. The Closing handler below does the
    ''' same.
    ''' </summary>
    Private Sub rightClickMenuItems_Closed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosedEventArgs)
        For Each b As Button In PanelFolder.Controls
            b.BackColor = Color.Transparent
        Next
    End Sub

    Private Sub rightClickMenuItems_Closing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripDropDownClosingEventArgs)
        For Each b As Button In PanelFolder.Controls
            b.BackColor = Color.Transparent
        Next
    End Sub

    Private Sub CloseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CloseToolStripMenuItem.Click
        Me.Close()
    End Sub

    Private Sub tmrFocus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrFocus.Tick
        ' Stopping first makes each Start give exactly one tick.
        tmrFocus.Stop()
        ' While any context menu is open the tick does nothing more.
        If EmptyRightClickMenu.Visible Or FolderRightClickMenu.Visible Or FileRightClickMenu.Visible Then
            Exit Sub
        End If

        Try
            If cmbAdd.Tag.ToString = "Computer" Then
            Else
            End If
        Catch ex As Exception
        End Try


    End Sub

    ''' <summary>
    ''' Persists the option checkboxes and the pane menu states. Save then raises SettingsSaving in
    ''' MySettings before writing.
    ''' </summary>
    Private Sub SaveToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click
        My.Settings.MultiSelect = chkMulty.Checked
        My.Settings.LoadThumb = chkThumb.Checked
        My.Settings.ShowHidden = ShowHiddenFilesToolStripMenuItem.Checked
        My.Settings.FoldBackground = chkBackground.Checked
        My.Settings.AutoSave = ChkAutoSave.Checked

        My.Settings.PaneNavi = NavigationPaneToolStripMenuItem.Checked
        My.Settings.PaneInfo = InformationPaneToolStripMenuItem.Checked
        My.Settings.PaneOP = OptionPaneToolStripMenuItem.Checked
        My.Settings.Save()
    End Sub


    ''' <summary>
    ''' Applies the saved BackColor to the form, its menus, panels and tooltip, then restores the
    ''' pane visibility and the option checkboxes. Assigning each Checked raises its CheckedChanged
    ''' handler, which updates the matching menu items and can refresh the view.
    ''' </summary>
    Friend Sub bLoadSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bLoadSettings.Click
        Me.BackColor = My.Settings.BackColor

        'Colores de Control
        MainMenu.BackColor = My.Settings.BackColor
        FileRightClickMenu.BackColor = My.Settings.BackColor
        FolderRightClickMenu.BackColor = My.Settings.BackColor
        DriveRightClickMenu.BackColor = My.Settings.BackColor
        ItemRightCLickMenu.BackColor = My.Settings.BackColor
        EmptyRightClickMenu.BackColor = My.Settings.BackColor

        TabPageInfo.BackColor = My.Settings.BackColor

        SplitMain.Panel1.BackColor = My.Settings.BackColor
        PanelInfo.BackColor = My.Settings.BackColor
        PanelControlItems.BackColor = My.Settings.BackColor

        ToolTip.BackColor = My.Settings.BackColor

        ' Only the direct drop-down items of each top menu are coloured; items inside nested
        ' submenus are not iterated. The loop variables are Object, so backcolor is late-bound.
        For Each a In FileToolStripMenuItem.DropDownItems
            a.backcolor = My.Settings.BackColor
        Next
        For Each b In EditToolStripMenuItem.DropDownItems
            b.backcolor = My.Settings.BackColor
        Next
        For Each c In ToolsToolStripMenuItem.DropDownItems
            c.backcolor = My.Settings.BackColor
        Next
        For Each d In NavigateToolStripMenuItem2.DropDownItems
            d.backcolor = My.Settings.BackColor
        Next
        For Each f In ViewToolStripMenuItem1.DropDownItems
            f.backcolor = My.Settings.BackColor
        Next
        For Each g In HelpToolStripMenuItem.DropDownItems
            g.backcolor = My.Settings.BackColor
        Next
        For Each h In OptionsToolStripMenuItem1.DropDownItems
            h.backcolor = My.Settings.BackColor
        Next
        For Each i In ShowPaneToolStripMenuItem.DropDownItems
            i.backcolor = My.Settings.BackColor
        Next

        ' When the saved index is 3, tabC_SelectedIndexChanged runs and sets chkMulty and
        ' chkThumb, which the lines below then set again to the same values.
        tabC.SelectedIndex = My.Settings.OPTabIndex

        NavigationPaneToolStripMenuItem.Checked = My.Settings.PaneNavi
        PanelNavi.Visible = My.Settings.PaneNavi

        InformationPaneToolStripMenuItem.Checked = My.Settings.PaneInfo
        ' Panel1Collapsed is the inverse of PaneInfo: False collapses the information panel.
        If My.Settings.PaneInfo = False Then
            SplitMain.Panel1Collapsed = True
        Else
            SplitMain.Panel1Collapsed = False
        End If

        OptionPaneToolStripMenuItem.Checked = My.Settings.PaneOP
        tabC.Visible = My.Settings.PaneOP

        chkMulty.Checked = My.Settings.MultiSelect
        chkThumb.Checked = My.Settings.LoadThumb
        chkBackground.Checked = My.Settings.FoldBackground

        ShowHiddenFilesToolStripMenuItem.Checked = My.Settings.ShowHidden

        ChkAutoSave.Checked = My.Settings.AutoSave

    End Sub

    ''' <summary>
    ''' Both background menu items mirror this checkbox. The current image is cleared first so that
    ''' turning the option off does not leave the old picture, and a folder view is then rebuilt.
    ''' </summary>
    Private Sub chkBackground_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkBackground.CheckedChanged
        ShowFolderBackgroundToolStripMenuItem.Checked = chkBackground.Checked
        FolderBackgroundToolStripMenuItem.Checked = chkBackground.Checked
        PanelFolder.BackgroundImage = Nothing
        If cmbAdd.Tag.ToString <> "Computer" Then
            BRefresh_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Menu clicks only push their Checked state into the matching checkbox, whose CheckedChanged
    ''' handler does the actual work.
    ''' </summary>
    Private Sub MultiSelectToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiSelectToolStripMenuItem.Click
        chkMulty.Checked = MultiSelectToolStripMenuItem.Checked
    End Sub

    Private Sub AutoLoadThumbnailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoLoadThumbnailsToolStripMenuItem.Click
        chkThumb.Checked = AutoLoadThumbnailsToolStripMenuItem.Checked
    End Sub

    ''' <summary>
    ''' Hidden files have no checkbox. The view is rebuilt, and this menu item's own Checked state
    ''' is what SaveToolStripMenuItem_Click stores.
    ''' </summary>
    Private Sub ShowHiddenFilesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowHiddenFilesToolStripMenuItem.Click
        BRefresh_Click(sender, e)
    End Sub

    Private Sub ShowFolderBackgroundToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ShowFolderBackgroundToolStripMenuItem.Click
        chkBackground.Checked = ShowFolderBackgroundToolStripMenuItem.Checked
    End Sub

    Private Sub FolderBackgroundToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FolderBackgroundToolStripMenuItem.Click
        chkBackground.Checked = FolderBackgroundToolStripMenuItem.Checked
    End Sub

    Private Sub NavigationPaneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NavigationPaneToolStripMenuItem.Click
        PanelNavi.Visible = NavigationPaneToolStripMenuItem.Checked
    End Sub

    Private Sub InformationPaneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationPaneToolStripMenuItem.Click
        ' A checked item shows the panel, so Panel1Collapsed gets the opposite value.
        If InformationPaneToolStripMenuItem.Checked = True Then
            SplitMain.Panel1Collapsed = False
        Else
            SplitMain.Panel1Collapsed = True
        End If
    End Sub

    Private Sub OptionPaneToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OptionPaneToolStripMenuItem.Click
        tabC.Visible = OptionPaneToolStripMenuItem.Checked
    End Sub

    Private Sub AutoSaveSettingsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoSaveSettingsToolStripMenuItem.Click
        ChkAutoSave.Checked = AutoSaveSettingsToolStripMenuItem.Checked
    End Sub

    Private Sub ChkAutoSave_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkAutoSave.CheckedChanged
        AutoSaveSettingsToolStripMenuItem.Checked = ChkAutoSave.Checked
    End Sub

    Private Sub GoBackwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoBackwardToolStripMenuItem.Click
        ' Each Go item calls the toolbar handler only while that button is enabled, so the menu
        ' cannot do anything the disabled button would refuse.
        If BBack.Enabled Then
            BBack_Click(sender, e)
        End If
    End Sub

    Private Sub GoForwardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoForwardToolStripMenuItem.Click
        If BForward.Enabled Then
            BForward_Click(sender, e)
        End If
    End Sub

    Private Sub GoUpToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoUpToolStripMenuItem.Click
        If bUp.Enabled Then
            bUp_Click(sender, e)
        End If
    End Sub

    Private Sub RefreshToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem.Click
        If BRefresh.Enabled Then
            BRefresh_Click(sender, e)
        End If
    End Sub

    Private Sub ComputerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputerToolStripMenuItem.Click
        If BCom.Enabled Then
            BCom_Click(sender, e)
        End If
    End Sub

    Private Sub DocumentsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentsToolStripMenuItem.Click
        If BDoc.Enabled Then
            BDoc_Click(sender, e)
        End If
    End Sub

    Private Sub NewToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewToolStripMenuItem.Click
        ' Starts another copy of this program with the shown folder's path in quotes as its
        ' argument; in the Computer view that argument is the text "Computer". This goes through
        ' Process.Start rather than ShellCommand.
        Process.Start(Application.ExecutablePath, Chr(34) & cmbAdd.Tag.ToString & Chr(34))
    End Sub


    Private Sub AddToFavoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToFavoToolStripMenuItem.Click
        If bAddFavo.Enabled Then
            bAddFavo_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Every kind of watcher event rebuilds the whole view, so a batch of file changes causes one
    ''' refresh per event.
    ''' </summary>
    Private Sub Watcher_Changed(ByVal sender As System.Object, ByVal e As System.IO.FileSystemEventArgs) Handles Watcher.Changed
        BRefresh_Click(sender, e)
    End Sub

    Private Sub Watcher_Created(ByVal sender As System.Object, ByVal e As System.IO.FileSystemEventArgs) Handles Watcher.Created
        BRefresh_Click(sender, e)
    End Sub

    Private Sub Watcher_Deleted(ByVal sender As System.Object, ByVal e As System.IO.FileSystemEventArgs) Handles Watcher.Deleted
        BRefresh_Click(sender, e)
    End Sub

    Private Sub Watcher_Renamed(ByVal sender As System.Object, ByVal e As System.IO.RenamedEventArgs) Handles Watcher.Renamed
        BRefresh_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Enables the edit buttons according to itemOwn (0 to 3) and MultiSelected, with pasteTrue
    ''' gating every paste button. For itemOwn 2 and 3 only the paste buttons change, and any other
    ''' value changes nothing.
    ''' </summary>
    Private Sub bselected_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bselected.Click

        ' totsize is reset only while the BackgroundSize worker is idle, so a size count already
        ' running is not zeroed partway through.
        If BackgroundSize.IsBusy = False Then totsize = 0
        If itemOwn = 0 Then
            If MultiSelected = False Then
                bCut.Enabled = False
                bCopy.Enabled = True
                bPaste.Enabled = pasteTrue
                bPasteAfter.Enabled = pasteTrue
            Else
                bCut.Enabled = False
                bCopy.Enabled = False
                bPaste.Enabled = pasteTrue
                bPasteAfter.Enabled = pasteTrue
            End If
        ElseIf itemOwn = 1 Then
            bCut.Enabled = True
            bCopy.Enabled = True
            bPaste.Enabled = pasteTrue
            bPasteAfter.Enabled = pasteTrue

            ' With a multi-selection at itemOwn 1, paste is disabled even when pasteTrue is True.
            If MultiSelected = True Then
                bPaste.Enabled = False
                bPasteAfter.Enabled = False
            End If

        ElseIf itemOwn = 2 Then
            If MultiSelected = False Then
                bPaste.Enabled = pasteTrue
                bPasteAfter.Enabled = pasteTrue
            End If
        ElseIf itemOwn = 3 Then
            If MultiSelected = False Then
                bPaste.Enabled = pasteTrue
                bPasteAfter.Enabled = pasteTrue
            End If
        End If
    End Sub


    Private Sub SelectAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem.Click
        BSelAll_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Estimates items per row as the panel width divided by the first item's width plus twice its
    ''' Left margin. For example, a width of 650 with Left 5 and Width 90 gives 650 / 100 = 6.5,
    ''' which is cut to "6". The result is truncated, not rounded.
    ''' </summary>
    Private Sub bPerLine_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPerLine.Click

        Try
            If cmbAdd.Tag.ToString = "Computer" Then
                ' With an empty panel, Item(0) throws and the label keeps its old text.
                lPerLine.Text = CStr(PanelHard.Width / ((PanelHard.Controls.Item(0).Left * 2) + PanelHard.Controls.Item(0).Width))
                ' For a whole quotient such as 600 / 100 the text "6" has no dot, so Remove gets
                ' -1 and throws. The catch leaves "6" in place.
                lPerLine.Text = lPerLine.Text.Remove(lPerLine.Text.IndexOf("."), lPerLine.Text.Length - lPerLine.Text.IndexOf("."))
            Else
                lPerLine.Text = CStr(PanelFolder.Width / ((PanelFolder.Controls.Item(0).Left * 2) + PanelFolder.Controls.Item(0).Width))
                lPerLine.Text = lPerLine.Text.Remove(lPerLine.Text.IndexOf("."), lPerLine.Text.Length - lPerLine.Text.IndexOf("."))
            End If
        Catch ex As Exception
        End Try


    End Sub


End Class
