' Handles the folder panel's mouse, drag-and-drop, resize and type-to-find events, and the
' context-menu items that act on the current selection. The selection is held in selectedItem, the
' shown folder's path in cmbAdd.Tag, and multi-selection is marked by a DarkGray back colour on
' the buttons in PanelFolder. Copy and cut put paths on the clipboard as a file drop list and
' write "copy" or "move" into FS.sni under My Documents\Alrotro. Rename, new folder and delete
' show a dialog and then read back the shared accepted flag, plus the item field for a typed name,
' so accepted is reset before each dialog. Many menu items only forward to toolbar-button
' handlers, and tmrClipBoard keeps the paste flag and the folder watcher in step with the
' clipboard and the current path.
Imports System
Imports System.IO
Imports System.Deployment.Application
Imports Microsoft.VisualBasic.FileIO
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Acts only on a file drop list. If any dropped path sits directly in the current folder,
    ''' control jumps to label c past the clipboard, the Copier launch and the FS.sni write, so the
    ''' whole drop does nothing, including items collected before it.
    ''' </summary>
    Private Sub PanelFolder_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PanelFolder.DragDrop
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            Dim filePaths As String() = CType(e.Data.GetData(DataFormats.FileDrop), String())
            Dim files As System.Collections.Specialized.StringCollection
            Try
                files = New System.Collections.Specialized.StringCollection()
                For Each file As String In filePaths
                    ' A three-character path such as "D:\" skips the parent comparison and is
                    ' always added.
                    If file.Length <> 3 Then
                        If My.Computer.FileSystem.GetParentPath(file) = cmbAdd.Tag.ToString Then GoTo c
                    End If
                    files.Add(file)
                Next
                ' Replaces whatever the clipboard held with the collected dropped paths.
                My.Computer.Clipboard.SetFileDropList(files)
                ' The executable path is wrapped in quotes so spaces in the startup folder survive
                ' Shell. With startup "C:\App" and folder "D:\Work" the command becomes
                ' "C:\App\Copier.exe" "/nc D:\Work.
                Dim path As String = """" & Application.StartupPath + "\Copier.exe"""
                Shell(path + " " + Chr(34) + "/nc " + cmbAdd.Tag.ToString, AppWinStyle.NormalFocus)
                ' A drop leaves "copy" in FS.sni, as the copy menu items do.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Alrotro\FS.sni", "copy", False)
            Catch ex As Exception
                ' Disposing the default form instance first makes the next access build a new
                ' fMessege, so each error dialog starts from its designer state before the message
                ' is set; the same pattern is used for every dialog below.
                fMessege.Dispose()
                fMessege.Lmessage.Text = ex.Message
                fMessege.ShowDialog()
                Exit Sub
            End Try
c:
        End If
    End Sub

    ''' <summary>
    ''' Offers every drop effect only for file-drop data, so DragDrop only fires for file lists.
    ''' </summary>
    Private Sub PanelFolder_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles PanelFolder.DragEnter
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.All
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub


    Private Sub PanelFolder_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelFolder.GotFocus
    End Sub

    ''' <summary>
    ''' A click on the panel's empty area hides the info panel.
    ''' </summary>
    Private Sub PanelFolder_MouseClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelFolder.MouseClick
        PanelInfo.Visible = False
        If MultiSelected = True Then
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Releasing the right button over the empty panel clears the selection through
    ''' bDeselect_Click.
    ''' </summary>
    Private Sub PanelFolder_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PanelFolder.MouseUp
        PanelInfo.Visible = False
        If e.Button = Windows.Forms.MouseButtons.Right Then
            bDeselect_Click(sender, e)
        End If
    End Sub
    Private Sub PanelFolder_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelFolder.Paint
    End Sub

    ''' <summary>
    ''' Both panels rerun bPerLine_Click on resize, so whatever it lays out is recomputed at the new
    ''' size.
    ''' </summary>
    Private Sub PanelFolder_SizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles PanelFolder.SizeChanged
        bPerLine_Click(sender, e)
    End Sub

    Private Sub PanelHard_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles PanelHard.Paint
    End Sub

    Private Sub PanelHard_SizeChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PanelHard.SizeChanged
        bPerLine_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Ends the type-to-find input. Enabled is cleared before Clear because Clear raises
    ''' TextChanged, and an empty search string would match the first button, whose caption is cut
    ''' to zero length.
    ''' </summary>
    Private Sub tmrType_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrType.Tick
        lGoTo.Enabled = False
        tmrType.Stop()
        lGoTo.Clear()
    End Sub

    ''' <summary>
    ''' Type-to-find: focuses the first button in PanelFolder whose caption starts with the typed
    ''' text, ignoring case. It does nothing in the Computer view or while lGoTo is disabled.
    ''' </summary>
    Private Sub lGoTo_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lGoTo.TextChanged
        Dim check As Boolean = False
        If cmbAdd.Tag.ToString = "Computer" Then GoTo complete
        If lGoTo.Enabled = True Then
            Try
                ' Each control is cast to Button; any other control type throws, and the empty
                ' Catch ends the search with nothing focused.
                For Each Control As Button In PanelFolder.Controls
                    Dim text As String = Control.Text
                    ' Cuts each button caption to the typed length before comparing, e.g. typed
                    ' "doc" against "Documents" gives "Doc", which matches when both are
                    ' lowercased. A caption shorter than the typed text is compared whole, and so
                    ' never matches.
                    If text.Length > lGoTo.Text.Length Then text = text.Remove(lGoTo.Text.Length, text.Length - lGoTo.Text.Length)
                    If text.ToLower = lGoTo.Text.ToLower Then
                        check = True
                        Control.Focus()
                        Exit For
                    End If
                Next
            Catch ex As Exception

            End Try
            If check = False Then
            End If
        End If
complete:
    End Sub

    ''' <summary>
    ''' Polls shared state: mirrors MultiSelected and selectedItem into lSelected and sets pasteTrue
    ''' from whether the clipboard holds a file list.
    ''' </summary>
    Private Sub tmrClipBoard_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrClipBoard.Tick
        lSelected.Enabled = MultiSelected
        lSelected.Text = selectedItem
        If My.Computer.Clipboard.ContainsFileDropList Then
            pasteTrue = True
        Else
            pasteTrue = False
        End If
        ' "Computer" is not a real path, so the watcher is switched off there. Elsewhere it is
        ' pointed at the current folder on every tick, and a path it rejects is ignored, leaving
        ' its previous settings.
        If cmbAdd.Tag.ToString = "Computer" Then
            Watcher.EnableRaisingEvents = False
        Else
            Try
                Watcher.Path = cmbAdd.Tag.ToString
                Watcher.EnableRaisingEvents = True
            Catch ex As Exception

            End Try
        End If
    End Sub


    ''' <summary>
    ''' Flips selection by colour: DarkGray buttons go back to transparent with no border, and other
    ''' visible buttons turn DarkGray with a one-pixel border, so hidden buttons never become
    ''' selected.
    ''' </summary>
    Private Sub bSeleInverse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSeleInverse.Click
        For Each control As Button In PanelFolder.Controls
            If control.BackColor = Color.DarkGray Then
                control.BackColor = Color.Transparent
                control.FlatAppearance.BorderSize = 0
            Else
                If control.Visible = True Then
                    control.BackColor = Color.DarkGray
                    control.FlatAppearance.BorderSize = 1
                End If
            End If
        Next
        ' MultiSelected turns on whenever the panel has any control, even if the inversion left
        ' nothing selected; bGetinfo_Click then runs on the new selection.
        If PanelFolder.Controls.Count > 0 Then
            MultiSelected = True
        End If
        bGetinfo_Click(sender, e)
    End Sub

    Private Sub SelectInverseToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectInverseToolStripMenuItem1.Click
        bSeleInverse_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Starts another instance of this executable with the selected path in quotes as its only
    ''' argument.
    ''' </summary>
    Private Sub OpenInANewWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenInANewWindowToolStripMenuItem.Click
        System.Diagnostics.Process.Start(Application.ExecutablePath, Chr(34) + selectedItem + Chr(34))
    End Sub

    Private Sub NewWindowToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewWindowToolStripMenuItem.Click
        NewToolStripMenuItem_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Shows fNewFolder and, if accepted, creates the typed name under the current folder, e.g. Tag
    ''' "D:\Work" and item "New" give "D:\Work\New".
    ''' </summary>
    Private Sub NewFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NewFolderToolStripMenuItem.Click
        accepted = False
        fNewFolder.Dispose()
        fNewFolder.ShowDialog()
        If accepted = True Then
            Try
                If My.Computer.FileSystem.DirectoryExists(cmbAdd.Tag + "\" + item) = True Then
                    fMessege.Dispose()
                    fMessege.Lmessage.Text = "The folder name is already exists"
                    fMessege.ShowDialog()
                    ' An existing name shows the message and calls this handler again to reprompt;
                    ' Exit Sub stops the outer call after the inner one returns, and the inner
                    ' call has already reset accepted.
                    NewFolderToolStripMenuItem_Click(sender, e)
                    Exit Sub
                Else
                    My.Computer.FileSystem.CreateDirectory(cmbAdd.Tag + "\" + item)
                End If
            Catch ex As Exception
                fMessege.Dispose()
                fMessege.Lmessage.Text = ex.Message
                fMessege.ShowDialog()
            End Try
        End If
        accepted = False
    End Sub
    ''' <summary>
    ''' Renames the selected folder: the dialog is pre-filled with its current name, and its parent
    ''' path is taken before the dialog opens.
    ''' </summary>
    Private Sub RenameToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenameToolStripMenuItem.Click
        accepted = False
        fNewFolder.Dispose()
        Dim path As String = My.Computer.FileSystem.GetParentPath(selectedItem)
        Dim name As String = My.Computer.FileSystem.GetFileInfo(selectedItem).Name
        fNewFolder.LCaption.Text = "Rename a folder"
        fNewFolder.tItemname.Text = name
        fNewFolder.ShowDialog()
        If accepted = True Then
            Try
                If My.Computer.FileSystem.DirectoryExists(path + "\" + item) = True Then
                    ' CombinePath joins with the system's separator and covers a parent path that
                    ' already ends in one, such as "C:\". Keeping the same name exits without
                    ' renaming.
                    If My.Computer.FileSystem.CombinePath(path, item) = selectedItem Then
                        Exit Sub
                    End If
                    fMessege.Dispose()
                    fMessege.Lmessage.Text = "The folder name is already exists"
                    fMessege.ShowDialog()
                    ' A clash with another folder reprompts by recursion, as in the new-folder
                    ' handler.
                    RenameToolStripMenuItem_Click(sender, e)
                    Exit Sub
                End If
                ' RenameDirectory takes only the new name, not a path; Me.item is the field the
                ' dialog filled.
                My.Computer.FileSystem.RenameDirectory(selectedItem, Me.item)
            Catch ex As Exception
                fMessege.Dispose()
                fMessege.Lmessage.Text = ex.Message
                fMessege.ShowDialog()
            End Try
        End If
        accepted = False
    End Sub

    Private Sub OpenFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenFolderToolStripMenuItem.Click
        bExecute_Click(sender, e)
    End Sub


    ''' <summary>
    ''' Opens the selection: a file goes to its associated program, a folder is entered, "computer"
    ''' shows the drive view, and anything else is tried as a Shell command.
    ''' </summary>
    Private Sub bExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bExecute.Click
        Me.Cursor = Cursors.WaitCursor
        tmrDouble.Stop()
        ' The process working directory is moved to the selected folder, or to a file's parent
        ' folder, before anything is launched.
        If My.Computer.FileSystem.DirectoryExists(selectedItem) Then
            My.Computer.FileSystem.CurrentDirectory = selectedItem
        Else
            If My.Computer.FileSystem.FileExists(selectedItem) Then
                My.Computer.FileSystem.CurrentDirectory = My.Computer.FileSystem.GetParentPath(selectedItem)
            End If
        End If
        If My.Computer.FileSystem.FileExists(selectedItem) Then
            Try
                Process.Start(selectedItem)
            Catch ex As Exception
                ' If the file cannot be started, for example when nothing is associated with it,
                ' fOpenWith is shown with the path.
                fOpenWith.Dispose()
                fOpenWith.path = selectedItem
                fOpenWith.ShowDialog()
            End Try
        Else
            If My.Computer.FileSystem.DirectoryExists(selectedItem) Then
                ' Entering a folder clears forward history and pushes the current path at the
                ' front of ListBack, e.g. from "D:\Work" into "D:\Work\Src" leaves "D:\Work" as
                ' ListBack item 0 before bFolder_Click lists the new folder.
                ListForward.Items.Clear()
                BForward.Enabled = False
                ListBack.Items.Insert(0, cmbAdd.Tag.ToString)
                cmbAdd.Tag = selectedItem
                bFolder_Click(sender, e)
                tmrFocus.Start()
            Else
                ' The "computer" entry is matched without regard to case and gets the same history
                ' handling before BCom_Click.
                If selectedItem.ToString.ToLower = "computer" Then
                    ListForward.Items.Clear()
                    BForward.Enabled = False
                    ListBack.Items.Insert(0, cmbAdd.Tag.ToString)
                    BCom_Click(sender, e)
                    tmrFocus.Start()
                Else
                    Try
                        Shell(selectedItem)
                    Catch ex As Exception
                        ' When Shell fails, the string is treated as a folder path and listed,
                        ' with no history update in this branch.
                        cmbAdd.Tag = selectedItem
                        bFolder_Click(sender, e)
                    End Try
                End If
            End If
        End If
        Me.Cursor = Cursors.Arrow
        entered = False
    End Sub

    ''' <summary>
    ''' With several items selected this defers to bCut_Click. Otherwise it puts the single selected
    ''' path on the clipboard and writes "move" into FS.sni to mark the operation as a cut.
    ''' </summary>
    Private Sub CutToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem1.Click
        If MultiSelected = True Then
            bCut_Click(sender, e)
        Else
            Dim files As System.Collections.Specialized.StringCollection
            files = New System.Collections.Specialized.StringCollection()
            If MultiSelected = False Then
                files.Add(selectedItem)
            Else
                files.Add(selectedItem)
            End If
            My.Computer.Clipboard.SetFileDropList(files)
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Alrotro\FS.sni", "move", False)
        End If
    End Sub

    ''' <summary>
    ''' Same as the cut item, but writes "copy" into FS.sni, or defers to bCopy_Click for a
    ''' multi-selection.
    ''' </summary>
    Private Sub CopyToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem1.Click
        If MultiSelected = True Then
            bCopy_Click(sender, e)
        Else
            Dim files As System.Collections.Specialized.StringCollection
            files = New System.Collections.Specialized.StringCollection()
            If MultiSelected = False Then
                files.Add(selectedItem)
            Else
                files.Add(selectedItem)
            End If
            My.Computer.Clipboard.SetFileDropList(files)
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Alrotro\FS.sni", "copy", False)
        End If
    End Sub

    ''' <summary>
    ''' These menu items check the matching toolbar button's Enabled state first, so a menu can't
    ''' run an action the button currently refuses.
    ''' </summary>
    Private Sub CutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CutToolStripMenuItem.Click
        If bCut.Enabled = False Then Exit Sub
        bCut_Click(sender, e)
    End Sub

    Private Sub CopyToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CopyToolStripMenuItem.Click
        If bCopy.Enabled = False Then Exit Sub
        bCopy_Click(sender, e)
    End Sub

    Private Sub PasteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteToolStripMenuItem.Click
        If bPaste.Enabled = False Then Exit Sub
        bPaste_Click(sender, e)
    End Sub

    Private Sub PasteAfterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PasteAfterToolStripMenuItem.Click
        If bPasteAfter.Enabled = False Then Exit Sub
        bPasteAfter_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        bExecute_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Duplicate of the cut item above for another menu.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem5.Click
        If MultiSelected = True Then
            bCut_Click(sender, e)
        Else
            Dim files As System.Collections.Specialized.StringCollection
            files = New System.Collections.Specialized.StringCollection()
            If MultiSelected = False Then
                files.Add(selectedItem)
            Else
                files.Add(selectedItem)
            End If
            My.Computer.Clipboard.SetFileDropList(files)
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Alrotro\FS.sni", "move", False)
        End If
    End Sub

    ''' <summary>
    ''' Duplicate of the copy item above for another menu.
    ''' </summary>
    Private Sub ToolStripMenuItem6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem6.Click
        If MultiSelected = True Then
            bCopy_Click(sender, e)
        Else
            Dim files As System.Collections.Specialized.StringCollection
            files = New System.Collections.Specialized.StringCollection()
            If MultiSelected = False Then
                files.Add(selectedItem)
            Else
                files.Add(selectedItem)
            End If
            My.Computer.Clipboard.SetFileDropList(files)
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Alrotro\FS.sni", "copy", False)
        End If
    End Sub

    ''' <summary>
    ''' Renames a file while the user edits only its base name, and the extension is reattached
    ''' afterwards.
    ''' </summary>
    Private Sub RenameFileToolStripMenuItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenameFileToolStripMenuItem10.Click
        accepted = False
        fNewFolder.Dispose()
        Dim path As String = My.Computer.FileSystem.GetParentPath(selectedItem)
        Dim extension As String = My.Computer.FileSystem.GetFileInfo(selectedItem).Extension
        Dim name As String = My.Computer.FileSystem.GetFileInfo(selectedItem).Name
        ' Strips the extension from the shown name, e.g. "report.txt" with extension ".txt" gives
        ' Remove(6, 4) = "report". A file with no extension has an empty Extension and keeps its
        ' whole name.
        name = name.Remove(name.Length - extension.Length, extension.Length)
        fNewFolder.LCaption.Text = "Rename a file"
        fNewFolder.tItemname.Text = name
        ' The file's associated icon is drawn into the dialog. ToBitmap makes a separate bitmap,
        ' so the icon can be disposed straight away.
        Dim fileIcon As System.Drawing.Icon = System.Drawing.Icon.ExtractAssociatedIcon(selectedItem)
        fNewFolder.PicIcon.BackgroundImage = fileIcon.ToBitmap
        fileIcon.Dispose()
        fNewFolder.ShowDialog()
        If accepted = True Then
            Try
                If My.Computer.FileSystem.FileExists(path + "\" + item + extension) = True Then
                    ' Joined as in the folder rename; an unchanged name exits without touching
                    ' the file.
                    If My.Computer.FileSystem.CombinePath(path, item + extension) = selectedItem Then
                        Exit Sub
                    End If
                    ' A clash with another file reprompts by recursion, with a MsgBox here instead
                    ' of fMessege.
                    MsgBox("The file is already existing.")
                    RenameFileToolStripMenuItem10_Click(sender, e)
                    Exit Sub
                End If
                My.Computer.FileSystem.RenameFile(selectedItem, Me.item + extension)
            Catch ex As Exception
                fMessege.Dispose()
                fMessege.Lmessage.Text = ex.Message
                fMessege.ShowDialog()
            End Try
        End If
        accepted = False
    End Sub

    ''' <summary>
    ''' Dispatches rename only for a single selection that is longer than three characters, which
    ''' rules out roots such as "C:\", and that is not the current folder itself.
    ''' </summary>
    Private Sub RenameAllToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RenameToolStripMenuItem1.Click
        If MultiSelected = False And selectedItem.Length > 3 And selectedItem <> cmbAdd.Tag.ToString Then
            If My.Computer.FileSystem.DirectoryExists(selectedItem) Then
                RenameToolStripMenuItem_Click(sender, e)
            Else
                If My.Computer.FileSystem.FileExists(selectedItem) Then
                    RenameFileToolStripMenuItem10_Click(sender, e)
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' The local selectedItem collection shadows the field, and Me.selectedItem reaches the field.
    ''' In multi mode it gathers the Tag paths of the DarkGray buttons; otherwise it takes just the
    ''' single selection.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem.Click
        accepted = False
        Dim selectedItem As New Specialized.StringCollection
        fConfirm.Dispose()
        If MultiSelected = True Then
            For Each control As Button In PanelFolder.Controls
                If control.BackColor = Color.DarkGray Then
                    selectedItem.Add(control.Tag.ToString)
                End If
            Next
            fConfirm.LCaption.Text = "Are you sure you want to delete " & selectedItem.Count & " items?"
        Else
            selectedItem.Add(Me.selectedItem)
            fConfirm.LCaption.Text = "Are you sure you want to delete " + My.Computer.FileSystem.GetFileInfo(Me.selectedItem).Name + "?"
        End If
        fConfirm.ShowDialog()
        If accepted = True Then
            For Each item As String In selectedItem
                Try
                    If My.Computer.FileSystem.DirectoryExists(item) = True Then
                        Cursor = Cursors.WaitCursor
                        [Refresh]()
                        ' Deletion is permanent, bypassing the recycle bin, and only error dialogs
                        ' are shown. Refresh repaints the wait cursor before the blocking call.
                        My.Computer.FileSystem.DeleteDirectory(item, UIOption.OnlyErrorDialogs, RecycleOption.DeletePermanently, UICancelOption.DoNothing)
                        Cursor = Cursors.Arrow
                    End If
                    If My.Computer.FileSystem.FileExists(item) = True Then
                        Cursor = Cursors.WaitCursor
                        [Refresh]()
                        My.Computer.FileSystem.DeleteFile(item, UIOption.OnlyErrorDialogs, RecycleOption.DeletePermanently, UICancelOption.DoNothing)
                        Cursor = Cursors.Arrow
                    End If
                Catch ex As Exception
                    ' On failure, accepted is cleared first. With more than one item the user is
                    ' asked whether to skip; with exactly one item no question is asked, so the
                    ' loop always stops. For example, if the second of three items fails and the
                    ' user confirms, the third is still deleted.
                    accepted = False
                    If selectedItem.Count <> 1 Then
                        fConfirm.LCaption.Text = ex.Message + ". Do ypu want to skip this item and continue deleting?"
                        fConfirm.ShowDialog()
                    End If
                    If accepted = False Then
                        Exit Sub
                    End If
                End Try
            Next
        End If
    End Sub

    Private Sub ToolStripMenuItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem9.Click
        DeleteToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same single-item guard as the rename dispatcher before running delete.
    ''' </summary>
    Private Sub DeleteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeleteToolStripMenuItem1.Click
        If MultiSelected = False And selectedItem.Length > 3 And selectedItem <> cmbAdd.Tag.ToString Then
            DeleteToolStripMenuItem_Click(sender, e)
        End If
    End Sub

    Private Sub DriveExToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DriveExToolStripMenuItem12.Click
        bExecute_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Opens a new window on the selected folder, or on the containing folder when a file is
    ''' selected.
    ''' </summary>
    Private Sub ToolStripMenuItem13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem13.Click
        Dim selectedItem As String = Me.selectedItem
        If My.Computer.FileSystem.FileExists(selectedItem) Then
            selectedItem = My.Computer.FileSystem.GetParentPath(selectedItem)
        End If
        System.Diagnostics.Process.Start(Application.ExecutablePath, Chr(34) + selectedItem + Chr(34))
    End Sub

    ''' <summary>
    ''' Opens a new window with the selected path passed unchanged.
    ''' </summary>
    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        System.Diagnostics.Process.Start(Application.ExecutablePath, Chr(34) + selectedItem + Chr(34))
    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        bExecute_Click(sender, e)
    End Sub

    ''' <summary>
    ''' The remaining items only forward to the handler called in their body, so they share its
    ''' behaviour and its checks.
    ''' </summary>
    Private Sub CreateAFolderToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CreateAFolderToolStripMenuItem.Click
        NewFolderToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub AddToFavoritesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AddToFavoritesToolStripMenuItem.Click
        bAddFavo_Click(sender, e)
    End Sub

    Private Sub GoBackToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoBackToolStripMenuItem.Click
        GoBackwardToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub GoForwardToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoForwardToolStripMenuItem1.Click
        GoForwardToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub GoUpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GoUpToolStripMenuItem1.Click
        GoUpToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub RefreshToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RefreshToolStripMenuItem1.Click
        BRefresh_Click(sender, e)
    End Sub

    Private Sub ComputerToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComputerToolStripMenuItem1.Click
        BCom_Click(sender, e)
    End Sub

    Private Sub DocumentsToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentsToolStripMenuItem1.Click
        BDoc_Click(sender, e)
    End Sub

    Private Sub SelectAllToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectAllToolStripMenuItem1.Click
        SelectAllToolStripMenuItem_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Reaches bSeleInverse_Click through two forwards, via SelectInverseToolStripMenuItem1_Click.
    ''' </summary>
    Private Sub SelectInverseToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SelectInverseToolStripMenuItem.Click
        SelectInverseToolStripMenuItem1_Click(sender, e)
    End Sub
End Class
