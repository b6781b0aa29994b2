' Fills the information pane for the selected drives or folder items, and counts the size of a
' selected folder or file on a background worker; the file also holds handlers for the drive, file
' and list context menus. bGetinfo_Click finds the selection by button border widths in the drive
' and folder panels, and for one folder item starts BackgroundSize on sizeitem. DoWork adds file
' lengths into the shared totsize, tmrSize shows the running total, and RunWorkerCompleted either
' shows the final total or reruns bGetinfo_Click when the count was cancelled or the selection
' moved. Byte counts reach the labels by writing them into lSize, calling bSize_Click and reading
' lSize back. Copy and paste share a marker file under My Documents whose text, copy or move,
' picks the flag passed to Copier.exe.
Imports System.Runtime.InteropServices

Partial Public Class fMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Functions runs the information retrieval of selected item
    ''' </summary>
    Private Sub bGetinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bGetinfo.Click
        ' These locals stay Nothing unless a selected button sets them, and whatever they hold at
        ' the end is written to the labels, so when several buttons match, the last one in panel
        ' order wins.
        Dim driveFormat As String
        Dim fsize_Free As String
        Dim img As Image
        Dim lab As String
        Dim fsize_Total As String
        Dim drivetype As String
        ' The refresh timer is stopped while the pane is rebuilt and started again only at the end
        ' of a run that throws nothing, so a failure anywhere leaves it stopped.
        tmrGetInfo.Stop()
        ' The total is left alone while a count runs: the count is stopped below and counted again.
        If BackgroundSize.IsBusy = False Then totsize = 0
        PanelInfo.Visible = False
        Try
            If BackgroundSize.IsBusy = False Then totsize = 0
            ' Any running count is asked to stop before the selection is read; for a folder item
            ' the request is repeated below, and RunWorkerCompleted restarts counting for the
            ' current item.
            BackgroundSize.CancelAsync()
            Dim mcount As Integer = 0
            grFolders.Visible = False
            grDrives.Visible = False
            ' itemOwn picks the source: 0 reads the drive panels, 1 the folder panel, and 2 or 3
            ' set nothing, leaving the labels empty, or showing 0 items selected when
            ' multiselected.
            If itemOwn = 0 Then
                If MultiSelected = True Then
                    ' A button counts as selected when its flat border width is 1; hard and
                    ' removable drives are added into one multiselection total.
                    For Each btn As Button In PanelHard.Controls
                        If btn.FlatAppearance.BorderSize = 1 Then
                            mcount = mcount + 1
                        End If
                    Next
                    For Each btn As Button In PanelRem.Controls
                        If btn.FlatAppearance.BorderSize = 1 Then
                            mcount = mcount + 1
                        End If
                    Next
                Else
                    grDrives.Visible = True
                    For Each btn As Button In PanelHard.Controls
                        If btn.FlatAppearance.BorderSize = 1 Then
                            img = btn.BackgroundImage
                            ' Drive names are roots such as C:\, so Remove(2, 1) drops the
                            ' backslash, and a volume labelled Data on C:\ shows as Data (C:).
                            lab = My.Computer.FileSystem.GetDriveInfo(btn.Tag).VolumeLabel & " (" & My.Computer.FileSystem.GetDriveInfo(btn.Tag).Name.Remove(2, 1) & ")"
                            drivetype = My.Computer.FileSystem.GetDriveInfo(btn.Tag).DriveType.ToString
                            driveFormat = My.Computer.FileSystem.GetDriveInfo(btn.Tag).DriveFormat.ToString
                            ' Each size goes through lSize: the byte count is written there,
                            ' bSize_Click is called, and the text it leaves is kept, once for the
                            ' total and once for the free space.
                            lSize.Text = My.Computer.FileSystem.GetDriveInfo(btn.Tag).TotalSize
                            bSize_Click(sender, e)
                            fsize_Total = lSize.Text
                            lSize.Text = My.Computer.FileSystem.GetDriveInfo(btn.Tag).AvailableFreeSpace
                            bSize_Click(sender, e)
                            fsize_Free = lSize.Text
                        End If
                    Next
                    For Each btn As Button In PanelRem.Controls
                        If btn.FlatAppearance.BorderSize = 1 Then
                            img = btn.BackgroundImage
                            ' Removable drives show only the letter, without a volume label;
                            ' format and sizes are read inside a Try because DriveInfo throws when
                            ' no media is present, and those fields then keep whatever an earlier
                            ' match set, or Nothing.
                            lab = "(" & My.Computer.FileSystem.GetDriveInfo(btn.Tag).Name.Remove(2, 1) & ")"
                            drivetype = My.Computer.FileSystem.GetDriveInfo(btn.Tag).DriveType.ToString
                            Try
                                driveFormat = My.Computer.FileSystem.GetDriveInfo(btn.Tag).DriveFormat.ToString
                                lSize.Text = My.Computer.FileSystem.GetDriveInfo(btn.Tag).TotalSize
                                bSize_Click(sender, e)
                                fsize_Total = lSize.Text
                                lSize.Text = My.Computer.FileSystem.GetDriveInfo(btn.Tag).AvailableFreeSpace
                                bSize_Click(sender, e)
                                fsize_Free = lSize.Text
                            Catch ex As Exception

                            End Try
                        End If
                    Next
                End If

            ElseIf itemOwn = 1 Then
                If MultiSelected = True Then
                    For Each btn As Button In PanelFolder.Controls
                        If btn.FlatAppearance.BorderSize = 1 Then
                            mcount = mcount + 1
                        End If
                    Next
                Else
                    grFolders.Visible = True

                    For Each btn As Button In PanelFolder.Controls
                        If btn.FlatAppearance.BorderSize = 1 Then
                            ' Folder items keep their picture in Image rather than
                            ' BackgroundImage, and the name shown is the button text.
                            img = btn.Image
                            lab = btn.Text
                            BackgroundSize.CancelAsync()
                            ' CancelAsync only requests cancellation: DoWork stops at its next
                            ' check, so the worker can still be busy here. In that case this
                            ' call starts no new scan, and the stopped one starts it again.
                            If BackgroundSize.IsBusy = False Then
                                totsize = 0
                                ended = False
                                lblFoldSize.Visible = True
                                ' sizeitem fixes which path the worker counts, so
                                ' RunWorkerCompleted can tell whether the selection changed during
                                ' the count.
                                sizeitem = selectedItem
                                lblFoldSize.ForeColor = Color.DarkGreen
                                BackgroundSize.RunWorkerAsync()
                                ' tmrSize shows the running total while the count runs;
                                ' RunWorkerCompleted stops it.
                                tmrSize.Start()
                                tmrPop.Start()
                            Else
                                BackgroundSize.CancelAsync()
                                lblFoldSize.Text = "..."
                            End If
                            ' The registry key is the file's extension, or Folder for a path that
                            ' is not a file; two lookups follow default values from the extension
                            ' to its class name and then to that class's description, so an
                            ' extension like .txt ends up as readable type text.
                            Dim typeKey As String = "Folder"
                            If My.Computer.FileSystem.FileExists(selectedItem) Then
                                typeKey = My.Computer.FileSystem.GetFileInfo(selectedItem).Extension
                            End If

                            Dim sHive As String = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\" & typeKey, "", "")
                            sHive = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\" & sHive, "", "")
                            drivetype = sHive

                            ' vbCr puts each time on its own line under its caption.
                            lblCreated.Text = "Created:" & vbCr & My.Computer.FileSystem.GetFileInfo(selectedItem).CreationTime
                            lblAcesses.Text = "Accessed:" & vbCr & My.Computer.FileSystem.GetFileInfo(selectedItem).LastAccessTime
                            lblModifies.Text = "Modified:" & vbCr & My.Computer.FileSystem.GetFileInfo(selectedItem).LastWriteTime
                        End If
                    Next

                End If
            ElseIf itemOwn = 2 Or itemOwn = 3 Then
                If MultiSelected = True Then
                Else

                End If
            End If


            Try
                ' img is Nothing when no selected button was found, and the caught error leaves
                ' the icon box at its current height while the image below is cleared.
                PicIcon.Height = img.Height + 10
            Catch ex As Exception

            End Try
            PicIcon.BackgroundImage = img
            lblName.Text = lab
            ' With a multiselection the name is replaced by the count, e.g. three bordered buttons
            ' give 3 items selected; type, format and sizes stay empty because the loops that set
            ' them are skipped.
            If MultiSelected = True Then
                lblName.Text = mcount.ToString & " items selected"
            End If


            lblType.Text = drivetype
            lblDriveFormat.Text = driveFormat
            lblDriveTotal.Text = fsize_Total
            lblDriveFree.Text = fsize_Free
            tmrGetInfo.Start()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the worker thread and adds into totsize, which the UI timer reads as it grows; it
    ''' never zeroes totsize, so the caller must clear it before starting. A file adds its own
    ''' length; a folder adds its own files and then each subfolder's own files, so every file at
    ''' any depth is counted once.
    ''' </summary>
    Private Sub BackgroundSize_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundSize.DoWork
        ' accessed starts true and turns false only when something throws, such as a folder that
        ' cannot be read; the total reached by then is kept.
        accessed = True
        ended = False
        Try
            If My.Computer.FileSystem.FileExists(sizeitem) Then
                totsize = totsize + My.Computer.FileSystem.GetFileInfo(sizeitem).Length
                ' Cancellation and the ended flag are checked after each file and before each
                ' subfolder, so a stop takes effect within one file.
                If ended = True Or BackgroundSize.CancellationPending Then
                    Exit Sub
                End If
            Else
                For Each ffItem As String In My.Computer.FileSystem.GetFiles(sizeitem, FileIO.SearchOption.SearchTopLevelOnly)
                    totsize = totsize + My.Computer.FileSystem.GetFileInfo(ffItem).Length
                    If ended = True Or BackgroundSize.CancellationPending Then
                        Exit Sub
                    End If
                Next
                For Each FolderItem As String In My.Computer.FileSystem.GetDirectories(sizeitem, FileIO.SearchOption.SearchAllSubDirectories)
                    If ended = True Or BackgroundSize.CancellationPending Then
                        Exit Sub
                    End If
                    For Each ffItem As String In My.Computer.FileSystem.GetFiles(FolderItem, FileIO.SearchOption.SearchTopLevelOnly)
                        totsize = totsize + My.Computer.FileSystem.GetFileInfo(ffItem).Length
                        If ended = True Or BackgroundSize.CancellationPending Then
                            Exit Sub
                        End If
                    Next
                Next
            End If
        Catch ex As Exception
            accessed = False
        Finally
            ' Copying the pending request into e.Cancel is what makes e.Cancelled true in
            ' RunWorkerCompleted; without it a stopped count would look complete and its partial
            ' total would be shown.
            e.Cancel = BackgroundSize.CancellationPending
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread while a count is in progress, showing the partial total through the
    ''' same lSize and bSize_Click round trip.
    ''' </summary>
    Private Sub tmrSize_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSize.Tick
        lSize.Text = totsize
        bSize_Click(sender, e)
        lblFoldSize.Text = lSize.Text
    End Sub

    Private Sub BackgroundSize_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundSize.RunWorkerCompleted
        tmrSize.Stop()
        ' A scan stopped by a newer info refresh, asked to stop once it was done, or made for an
        ' item no longer selected, is counted again for the item now selected.
        If e.Cancelled Or BackgroundSize.CancellationPending Or sizeitem <> selectedItem Then
            ' IsBusy is already false when this event is raised, so for a selected folder item the
            ' call reaches RunWorkerAsync with sizeitem set to the current selection.
            bGetinfo_Click(sender, e)
            Exit Sub
        End If
        lSize.Text = totsize
        bSize_Click(sender, e)
        lblFoldSize.Text = lSize.Text
        lblFoldSize.ForeColor = Color.Black
        ' A count that hit an error shows Access denied in red instead of its partial total.
        If accessed = False Then
            lblFoldSize.ForeColor = Color.DarkRed
            lblFoldSize.Text = "Access denied"
        End If
    End Sub

    ''' <summary>
    ''' Renames every file in a fixed folder by inserting a dash after its first two characters,
    ''' e.g. 01Song.mp3 becomes 01 -Song.mp3; lSize only carries the two-character prefix between
    ''' the steps.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim count As Integer = 1
        Me.ListItem.Items.Clear()

        For Each iFile As String In My.Computer.FileSystem.GetFiles("E:\Music\Example Artist\Example Album")
            ListItem.Items.Add(iFile)
        Next
        For Each item In Me.ListItem.Items
            Dim filename As String = My.Computer.FileSystem.GetFileInfo(item).Name
            lSize.Text = filename.Remove(2, filename.Length - 2)
            filename = filename.Remove(0, 2)
            My.Computer.FileSystem.RenameFile(item, lSize.Text & " -" & filename)
            count = count + 1
        Next
    End Sub

    Private Sub picTest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles picTest.Click
    End Sub

    Private Sub picTest_LoadCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles picTest.LoadCompleted
        ' Once picTest finishes loading its image asynchronously, the same image becomes the
        ' folder panel background.
        PanelFolder.BackgroundImage = picTest.Image
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' Disposing the default form instance first makes the next reference create a new form, so
        ' each opening starts fresh; the fConfirm, fMessege and fOpenWith handlers below rely on
        ' the same pattern.
        fAbout.Dispose()
        fAbout.ShowDialog()
    End Sub

    ''' <summary>
    ''' Chooses a fProperties mode from the selection and shows the form only when the mode is not
    ''' 0: 1 for fixed or any other drive, 2 for removable drives named A or B, 3 for optical
    ''' drives, 4 for a file, 5 for a folder, 6 for several folder items.
    ''' </summary>
    Private Sub PropertiesToolStripMenuItemMain_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PropertiesToolStripMenuItem1.Click
        Dim frmProps As New fProperties
        frmProps.mode = 0
        ' A selection of three characters, such as C:\, is treated as a drive even outside the
        ' Computer view.
        If cmbAdd.Tag.ToString = "Computer" Or selectedItem.Length = 3 Then
            ' Only a lettered drive such as C:\ has drive properties, as only those are listed.
            If Not selectedItem Like "[A-Za-z]:\" Then Exit Sub
            If My.Computer.FileSystem.GetDriveInfo(selectedItem).DriveType = IO.DriveType.Fixed Then
                frmProps.mode = 1
            ElseIf My.Computer.FileSystem.GetDriveInfo(selectedItem).DriveType = IO.DriveType.Removable And _
            (My.Computer.FileSystem.GetDriveInfo(selectedItem).Name.StartsWith("A") Or My.Computer.FileSystem.GetDriveInfo(selectedItem).Name.StartsWith("B")) Then
                frmProps.mode = 2
            ElseIf My.Computer.FileSystem.GetDriveInfo(selectedItem).DriveType = IO.DriveType.CDRom Then
                frmProps.mode = 3
            Else
                frmProps.mode = 1
            End If
        Else
            If MultiSelected = True Then
                frmProps.mode = 6
                ' Here the selected folder buttons are the ones painted DarkGray, and each one's
                ' Tag path is passed on.
                For Each btn As Button In PanelFolder.Controls
                    If btn.BackColor = Color.DarkGray Then
                        frmProps.multi.Add(btn.Tag.ToString)
                    End If
                Next
            Else
                ' A path that is neither folder nor file leaves mode at 0, so the form is not
                ' shown, though the path is still added to multi.
                If My.Computer.FileSystem.DirectoryExists(selectedItem) Then
                    frmProps.mode = 5
                ElseIf My.Computer.FileSystem.FileExists(selectedItem) Then
                    frmProps.mode = 4
                End If
                frmProps.multi.Add(selectedItem)
            End If
        End If
        frmProps.path = selectedItem
        If Not frmProps.mode = 0 Then
            frmProps.Show(Me)
        End If
    End Sub

    Private Sub DriveRightClickMenu_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles DriveRightClickMenu.Opening
        ' The menu's Tag holds the drive root; disk tools appear only for ready fixed or removable
        ' drives, and an optical drive with autorun.inf at its root turns Open into Autoplay and
        ' keeps the root in the Autoplay item's Tag.
        Dim drv As System.IO.DriveInfo = New System.IO.DriveInfo(DriveRightClickMenu.Tag.ToString)
        DriveExToolStripMenuItem12.Text = "Open"
        AutoplayToolStripMenuItem.Visible = False
        Dim showDiskTools As Boolean = False
        If (drv.DriveType = IO.DriveType.Fixed Or drv.DriveType = IO.DriveType.Removable) And drv.IsReady = True Then
            showDiskTools = True
        ElseIf drv.DriveType = IO.DriveType.CDRom And My.Computer.FileSystem.FileExists(drv.Name & "autorun.inf") Then
            DriveExToolStripMenuItem12.Text = "Autoplay"
            AutoplayToolStripMenuItem.Visible = True
            AutoplayToolStripMenuItem.Tag = drv.Name
        End If
        ReLabelToolStripMenuItem.Visible = showDiskTools
        DefragToolStripMenuItem.Visible = showDiskTools
        CheckDiskToolStripMenuItem.Visible = showDiskTools
        ' Both paste entries are enabled exactly when pasteTrue is set.
        DrivePasteAfterToolStripMenuItem8.Enabled = pasteTrue
        DrivePasteToolStripMenuItem7.Enabled = pasteTrue
    End Sub

    Private Sub AutoplayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoplayToolStripMenuItem.Click
        ' Navigates to the drive root like any folder change: the current path goes to the front
        ' of the back history, the forward history is cleared, and bFolder_Click loads the new
        ' cmbAdd.Tag.
        Try
            Dim oldInfo As String = My.Computer.FileSystem.GetParentPath(cmbAdd.Tag.ToString)
            ListForward.Items.Clear()
            ListBack.Items.Insert(0, cmbAdd.Tag.ToString)
            cmbAdd.Tag = AutoplayToolStripMenuItem.Tag
            bFolder_Click(sender, e)
            PanelFolder.Focus()
        Catch ex As Exception

        End Try
        ' tmrFocus starts whether or not the navigation threw.
        tmrFocus.Start()
    End Sub

    Private Sub ToolStripMenuItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem15.Click
        ' Copies either the autoplay drive root or the selected item as a file drop list; the Open
        ' entry's text tells which, since DriveRightClickMenu_Opening relabels it for autorun
        ' discs. Writing copy to the marker file makes a later paste copy rather than move.
        Dim file As New System.Collections.Specialized.StringCollection()
        If Not DriveExToolStripMenuItem12.Text = "Open" Then
            file.Add(AutoplayToolStripMenuItem.Tag.ToString)
        Else
            file.Add(selectedItem)
        End If
        My.Computer.Clipboard.SetFileDropList(file)
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "copy", False)
    End Sub

    Private Sub PropertiesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PropertiesToolStripMenuItem.Click
        ' The drive, folder and list menus all reuse the main properties handler, which works from
        ' selectedItem and not from the sender.
        PropertiesToolStripMenuItemMain_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        PropertiesToolStripMenuItemMain_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        PropertiesToolStripMenuItemMain_Click(sender, e)
    End Sub

    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        PropertiesToolStripMenuItemMain_Click(sender, e)
    End Sub

    Private Sub InformationToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InformationToolStripMenuItem.Click
        ' Expands the side panel and selects the information tab; the next handlers do the same
        ' for the folder tab, or show tabC on favourites, recent or filter.
        SplitMain.Panel1Collapsed = False
        tabInfo.SelectedIndex = 0
    End Sub

    Private Sub FoldersToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoldersToolStripMenuItem.Click
        SplitMain.Panel1Collapsed = False
        tabInfo.SelectedIndex = 1
    End Sub

    Private Sub RecentlyBrowsesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RecentlyBrowsesToolStripMenuItem.Click
        tabC.Show()
        tabC.SelectedIndex = 1
    End Sub

    Private Sub MyFavoritesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyFavoritesToolStripMenuItem.Click
        tabC.Show()
        tabC.SelectedIndex = 0
    End Sub

    Private Sub FilterToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FilterToolStripMenuItem.Click
        tabC.Show()
        tabC.SelectedIndex = 2
    End Sub

    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        ' accepted is cleared before the dialog, so only a confirmation given in this dialog lets
        ' the removal run.
        accepted = False
        fConfirm.Dispose()
        fConfirm.lTopic.Text = "Remove item"
        Try
            ' The file name is shown when the Tag is a path; if GetFileInfo rejects the Tag, the
            ' whole Tag text is used.
            fConfirm.LCaption.Text = "Are you sure you want remove " & My.Computer.FileSystem.GetFileInfo(ItemRightCLickMenu.Tag.ToString).Name & " from this list?"
        Catch ex As Exception
            fConfirm.LCaption.Text = "Are you sure you want remove " & ItemRightCLickMenu.Tag.ToString & " from this list?"
        End Try
        fConfirm.ShowDialog()
        If accepted = True Then
            Try
                ' tabC index 0 is the favourites list and 1 the recent list; the entry is removed
                ' only if present, then the settings are saved and that list is reloaded.
                If tabC.SelectedIndex = 0 Then
                    If My.Settings.FavoList.Contains(ItemRightCLickMenu.Tag.ToString) Then
                        My.Settings.FavoList.Remove(ItemRightCLickMenu.Tag.ToString)
                        My.Settings.Save()
                        bLoadFavo_Click(sender, e)
                    End If
                End If
                If tabC.SelectedIndex = 1 Then
                    If My.Settings.RecentList.Contains(ItemRightCLickMenu.Tag.ToString) Then
                        My.Settings.RecentList.Remove(ItemRightCLickMenu.Tag.ToString)
                        My.Settings.Save()
                        bLoadRecent_Click(sender, e)
                    End If
                End If
            Catch ex As Exception
                ' Any failure is reported in a fresh fMessege dialog with the exception text.
                accepted = False
                fMessege.Dispose()
                fMessege.Lmessage.Text = ex.Message
                fMessege.ShowDialog()
            End Try
        End If
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

    Private Sub FileRightClickMenu_Opening(ByVal sender As System.Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles FileRightClickMenu.Opening
        ' The Open With submenu is rebuilt on every opening and hidden for .exe and .bat files;
        ' clearing first keeps entries from piling up across openings.
        Dim extension As String = My.Computer.FileSystem.GetFileInfo(FileRightClickMenu.Tag.ToString).Extension.ToLower
        If extension = ".exe" Or extension = ".bat" Then
            OpenWithMenus.Visible = False
        Else
            OpenWithMenus.DropDownItems.Clear()
            OpenWithMenus.Visible = True
            For Each manApp As String In My.Settings.MypRograms
                ' Saved programs whose file no longer exists are skipped; each remaining one gets
                ' its icon, its file name without .exe or .EXE, its path in Tag, and the
                ' Mnu_select handler shared by all entries.
                If My.Computer.FileSystem.FileExists(manApp) Then
                    Dim pIcon As Icon = System.Drawing.Icon.ExtractAssociatedIcon(manApp)
                    Dim appName As String = My.Computer.FileSystem.GetFileInfo(manApp).Name
                    appName = appName.Replace(".exe", "")
                    appName = appName.Replace(".EXE", "")

                    Dim mnu As New ToolStripMenuItem
                    mnu.BackColor = My.Settings.BackColor
                    mnu.Image = pIcon.ToBitmap
                    mnu.Text = appName
                    mnu.Tag = manApp
                    AddHandler mnu.Click, AddressOf Mnu_select
                    OpenWithMenus.DropDownItems.Add(mnu)
                End If
            Next
            Dim mnuSp As New ToolStripSeparator
            OpenWithMenus.DropDownItems.Add(mnuSp)
            Dim mnu2 As New ToolStripMenuItem
            mnu2.BackColor = My.Settings.BackColor
            mnu2.Text = "More programs..."
            ' The trailing More programs entry takes its picture from fOpenWith's image list and
            ' carries an empty Tag where program entries carry a path.
            mnu2.Image = fOpenWith.MainImages.Images(1)
            mnu2.Tag = ""
            AddHandler mnu2.Click, AddressOf Mnu_select
            OpenWithMenus.DropDownItems.Add(mnu2)

        End If
    End Sub

    Private Sub OpenWithToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' fOpenWith is recreated and given the right-clicked file before showing;
        ' MyProgramsToolStripMenuItem_Click opens it without a path.
        fOpenWith.Dispose()
        fOpenWith.path = FileRightClickMenu.Tag.ToString
        fOpenWith.ShowDialog()
    End Sub

    Private Sub MyProgramsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyProgramsToolStripMenuItem.Click
        fOpenWith.Dispose()
        fOpenWith.ShowDialog()
    End Sub

    Private Sub FoldPasteToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoldPasteToolStripMenuItem1.Click
        ' The marker file picks the mode: move sends /nm and anything else /nc, each with
        ' selectedItem, to Copier.exe in the program folder, whose path is quoted so spaces
        ' survive. Resetting the marker to copy afterwards makes a move apply to one paste only.
        Dim copierPath As String = """" & Application.StartupPath & "\Copier.exe"""
        If My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni") = "move" Then
            Shell(copierPath & " " & Chr(34) & "/nm " & selectedItem, vbNormalFocus)
        Else
            Shell(copierPath & " " & Chr(34) & "/nc " & selectedItem, vbNormalFocus)
        End If
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "copy", False)
    End Sub
End Class
