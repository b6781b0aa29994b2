' Shows and applies a properties dialog for one drive, file or folder, or for a group of items,
' chosen by the shared mode field (1 hard disk, 2 floppy, 3 optical, 4 file, 5 folder, 6 several
' items). On load the form keeps only the tab for that mode and calls its GetInfo handler, which
' reads the target named by path or the list in multi. Every byte count goes through the lSize
' label and bSize_Click, which rewrites that label in place, so a caller sets lSize.Text, calls
' it, and reads the label back. The file, folder and multi-item pages start a background worker
' that adds up sizes into shared counters; tmrSize copies those counters to the page, and tmrPop
' blinks the size label until the worker finishes. Edits set changed, and OK writes the volume
' label or the attributes only when it is True, then refreshes the main window and closes.
Imports System.IO

Partial Public Class fProperties
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets colours and icons, places the dialog, keeps one tab for the current mode and fills it.
    ''' Filling the page sets label text and check boxes, which raises the handlers that set
    ''' changed, so changed is cleared as the last step.
    ''' </summary>
    Private Sub fProperties_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.BackColor
        ToolTip.BackColor = My.Settings.BackColor
        '-----Insert icons-----
        Dim OK As New Icon(My.Resources.OK, 3, 3)
        ' The Icon constructor takes the version of the resource icon nearest to 3 by 3 pixels, so
        ' the smallest image it holds becomes the button bitmap.
        bOK.Image = OK.ToBitmap

        Dim help As New Icon(My.Resources.Help, 3, 3)
        bHelp.Image = help.ToBitmap

        '-----Position random-----
        Try
            ' Random.Next(min, max) picks a point so that the dialog's left and top edges fall
            ' over fMain. If the dialog is wider or taller than fMain, max is less than min and
            ' Next throws ArgumentOutOfRangeException. The empty Catch then leaves the form at its
            ' default place, or with only Left moved if the second call threw.
            Dim ran As New System.Random
            Dim posLeft As Integer = ran.Next(fMain.Left, fMain.Left + fMain.Width - Me.Width)
            Me.Left = posLeft
            Dim posTop As Integer = ran.Next(fMain.Top, fMain.Top + fMain.Height - Me.Height)
            Me.Top = posTop
        Catch ex As Exception

        End Try

        '-----Set tab.-----

        If mode = 1 Then
            ' Disposing a TabPage removes it from TabC, so only the page for this mode stays. The
            ' matching GetInfo handler is then called directly with the Load event's sender and
            ' args. Any mode outside 1 to 6 keeps every tab and fills none.
            TabFloppy.Dispose()
            TabCD.Dispose()
            TabFile.Dispose()
            TabFolder.Dispose()
            TabMany.Dispose()

            bHardGetInfo_Click(sender, e)
        ElseIf mode = 2 Then
            tabHard.Dispose()
            TabCD.Dispose()
            TabFile.Dispose()
            TabFolder.Dispose()
            TabMany.Dispose()

            bFloppyGetinfo_Click(sender, e)
        ElseIf mode = 3 Then
            tabHard.Dispose()
            TabFloppy.Dispose()
            TabFile.Dispose()
            TabFolder.Dispose()
            TabMany.Dispose()

            bCDGetIndo_Click(sender, e)
        ElseIf mode = 4 Then
            tabHard.Dispose()
            TabFloppy.Dispose()
            TabCD.Dispose()
            TabFolder.Dispose()
            TabMany.Dispose()

            bFileGetInfo_Click(sender, e)
        ElseIf mode = 5 Then
            tabHard.Dispose()
            TabFloppy.Dispose()
            TabCD.Dispose()
            TabFile.Dispose()
            TabMany.Dispose()

            bFolderGetInfo_Click(sender, e)
        ElseIf mode = 6 Then
            tabHard.Dispose()
            TabFloppy.Dispose()
            TabCD.Dispose()
            TabFile.Dispose()
            TabFolder.Dispose()

            bManyGetinfo_Click(sender, e)
        End If
        ' The tab left in the place of the disposed selected one is the selected tab, but Mono
        ' leaves it hidden until it is shown.
        TabC.SelectedTab.Show()

        ' The title takes the item name from the main window only while its info panel is showing;
        ' otherwise the designer title stays.
        If fMain.PanelInfo.Visible = True Then
            Me.Text = fMain.lblName.Text & " properties"
        End If

        ' Must stay after the GetInfo call, because that call's writes to HardLabel and the
        ' attribute boxes would otherwise leave changed True with no user edit.
        changed = False

    End Sub

    ''' <summary>
    ''' Formats the raw byte count in lSize.Text in place, using 1024-based steps, and cuts the
    ''' number's text to five characters before adding the unit. For example, 1536 becomes 1.5 and
    ''' shows "1.5 KB". 123456789 becomes 117.73756885528564 MB and is cut to "117.7 MB". Callers
    ''' rely on the label holding the result when the method returns.
    ''' </summary>
    Private Sub bSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSize.Click
        Dim D As Double = CDbl(lSize.Text)
        If D < (1024) Then
            lSize.Text = D.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " Bytes"
            Else : lSize.Text = lSize.Text & " Bytes"
            End If

        ElseIf D < (1024 * 1024) Then
            D = D / 1024
            lSize.Text = D.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " KB"
            Else : lSize.Text = lSize.Text & " KB"
            End If

        ElseIf D < (1024 * 1024 * 1024) Then
            D = D / (1024 * 1024)
            lSize.Text = D.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " MB"
            Else : lSize.Text = lSize.Text & " MB"
            End If

        Else
            D = D / (1024 * 1024 * 1024)
            lSize.Text = D.ToString
            If lSize.Text.Length > 5 Then
                ' In the GB branch a whole part longer than five digits is not cut. 123456.789 has
                ' its "." at index 6, so the text is cut at the point and shows "123456 GB".
                If lSize.Text.IndexOf(".") < 5 Then
                    lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " GB"
                Else : lSize.Text = lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) & " GB"
                End If
            Else : lSize.Text = lSize.Text & " GB"
            End If

        End If
    End Sub

#Region "Disk"

#Region "Hard"
    ''' <summary>
    ''' Fills the hard disk page from DriveInfo for path. If the drive is not ready, the whole tab
    ''' control is hidden instead, leaving an empty dialog.
    ''' </summary>
    Private Sub bHardGetInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHardGetInfo.Click
        If My.Computer.FileSystem.GetDriveInfo(path).IsReady Then
            HardPic.BackgroundImage = My.Resources.HardIcon.ToBitmap
            Dim Naam As String = My.Computer.FileSystem.GetDriveInfo(path).VolumeLabel
            ' Name is in the form "C:\", so removing the character at index 2 leaves "C:" for the
            ' caption.
            Dim letter As String = My.Computer.FileSystem.GetDriveInfo(path).Name.Remove(2, 1)
            HardTest.Text = Naam & " (" & letter & ")"

            HardLabel.Text = Naam
            hardType.Text = My.Computer.FileSystem.GetDriveInfo(path).DriveType.ToString
            hardFormat.Text = My.Computer.FileSystem.GetDriveInfo(path).DriveFormat.ToString

            Dim drive As System.IO.DriveInfo
            drive = My.Computer.FileSystem.GetDriveInfo(path)

            ' Scales the inner bar to the used share of the back bar, less 2 pixels of border.
            ' With a back width of 202 and a drive 75% full, the bar is 200 * 0.75 = 150 pixels
            ' wide. The bar counts AvailableFreeSpace, which depends on the current user's quota,
            ' while the percent below uses TotalFreeSpace.
            ProHard.Width = (ProHardBack.Width - 2) / drive.TotalSize * (drive.TotalSize - drive.AvailableFreeSpace)

            ' A 100 GB drive with 25 GB free gives 100 / 100e9 * 75e9 = 75, shown as "75%". The
            ' Double result is rounded when it is stored in the Long.
            Dim pre As Long = 100 / drive.TotalSize * (drive.TotalSize - drive.TotalFreeSpace)
            HardPreTest.Text = pre & "%"

            ' Above the user's RedValue setting the bar turns red; otherwise it is green.
            If pre > My.Settings.RedValue Then
                ProHard.BackColor = Color.Red
                ProHard.BackgroundImage = My.Resources.RedBack
            Else
                ProHard.BackColor = Color.GreenYellow
                ProHard.BackgroundImage = My.Resources.GreenBack
            End If

            ' Each size is written raw to lSize, formatted by bSize_Click, then copied to its own
            ' label. The order matters because lSize is reused for all three values.
            lSize.Text = drive.TotalSize
            bSize_Click(sender, e)
            hardlbl0Total.Text = lSize.Text

            lSize.Text = drive.TotalFreeSpace
            bSize_Click(sender, e)
            hardlbl0Free.Text = lSize.Text

            lSize.Text = drive.TotalSize - drive.TotalFreeSpace
            bSize_Click(sender, e)
            hardlbl0used.Text = lSize.Text
        Else
            ' Hiding TabC covers a drive that is not ready, such as an empty slot, where reading
            ' the drive's label, format or sizes would fail.
            TabC.Visible = False
        End If


    End Sub

    ''' <summary>
    ''' Also used by bOK_Click to close the dialog after applying changes.
    ''' </summary>
    Private Sub bCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCan.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' A change to the label text marks the dialog so that OK runs the label command.
    ''' </summary>
    Private Sub HardLabel_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles HardLabel.TextChanged
        changed = True
    End Sub

#End Region

#Region "Floppy"
    ''' <summary>
    ''' Fills the floppy page in the same steps as the hard disk page, but the caption is a fixed
    ''' "Floppy" with the drive letter and no volume label is read.
    ''' </summary>
    Private Sub bFloppyGetinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFloppyGetinfo.Click

        If My.Computer.FileSystem.GetDriveInfo(path).IsReady Then
            FlopPic.BackgroundImage = My.Resources.Floppy_Disk_Drive
            Dim letter As String = My.Computer.FileSystem.GetDriveInfo(path).Name.Remove(2, 1)
            FlopPic.Text = "Floppy" & " (" & letter & ")"

            FlopType.Text = My.Computer.FileSystem.GetDriveInfo(path).DriveType.ToString
            FlopFormat.Text = My.Computer.FileSystem.GetDriveInfo(path).DriveFormat.ToString


            Dim drive As System.IO.DriveInfo
            drive = My.Computer.FileSystem.GetDriveInfo(path)

            FlopPicUse.Width = (FlopPicFree.Width - 2) / drive.TotalSize * (drive.TotalSize - drive.AvailableFreeSpace)

            Dim pre As Long = 100 / drive.TotalSize * (drive.TotalSize - drive.TotalFreeSpace)
            FlopPreTest.Text = pre & "%"

            If pre > My.Settings.RedValue Then
                FlopPicUse.BackColor = Color.Red
                FlopPicUse.BackgroundImage = My.Resources.RedBack
            Else
                FlopPicUse.BackColor = Color.GreenYellow
                FlopPicUse.BackgroundImage = My.Resources.GreenBack
            End If

            lSize.Text = drive.TotalSize
            bSize_Click(sender, e)
            FlopTotal.Text = lSize.Text

            lSize.Text = drive.TotalFreeSpace
            bSize_Click(sender, e)
            FlopFree.Text = lSize.Text

            lSize.Text = drive.TotalSize - drive.TotalFreeSpace
            bSize_Click(sender, e)
            FlopUsed.Text = lSize.Text

        Else
            TabC.Visible = False
        End If

    End Sub

#End Region

#Region "Optic"
    ''' <summary>
    ''' Fills the optical page in the same steps as the hard disk page, using the disc's volume
    ''' label for the caption.
    ''' </summary>
    Private Sub bCDGetIndo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCDGetIndo.Click
        If My.Computer.FileSystem.GetDriveInfo(path).IsReady Then
            OptPic.BackgroundImage = My.Resources.DVD_Icon.ToBitmap
            Dim Naam As String = My.Computer.FileSystem.GetDriveInfo(path).VolumeLabel
            Dim letter As String = My.Computer.FileSystem.GetDriveInfo(path).Name.Remove(2, 1)
            OptTest.Text = Naam & " (" & letter & ")"

            OptLabel.Text = Naam
            OptType.Text = My.Computer.FileSystem.GetDriveInfo(path).DriveType.ToString
            OptFormat.Text = My.Computer.FileSystem.GetDriveInfo(path).DriveFormat.ToString


            Dim drive As System.IO.DriveInfo
            drive = My.Computer.FileSystem.GetDriveInfo(path)

            OptPicUse.Width = (OptPicFree.Width - 2) / drive.TotalSize * (drive.TotalSize - drive.AvailableFreeSpace)

            Dim pre As Long = 100 / drive.TotalSize * (drive.TotalSize - drive.TotalFreeSpace)
            OptPreText.Text = pre & "%"

            If pre > My.Settings.RedValue Then
                OptPicUse.BackColor = Color.Red
                OptPicUse.BackgroundImage = My.Resources.RedBack
            Else
                OptPicUse.BackColor = Color.GreenYellow
                OptPicUse.BackgroundImage = My.Resources.GreenBack
            End If

            lSize.Text = drive.TotalSize
            bSize_Click(sender, e)
            OptTotal.Text = lSize.Text

            lSize.Text = drive.TotalFreeSpace
            bSize_Click(sender, e)
            OptFree.Text = lSize.Text

            lSize.Text = drive.TotalSize - drive.TotalFreeSpace
            bSize_Click(sender, e)
            OptUsed.Text = lSize.Text

        Else
            TabC.Visible = False
        End If

    End Sub
#End Region

#End Region

#Region "Folder"
    ''' <summary>
    ''' Starts the size count first, so that counting runs while the dates and attributes below are
    ''' read. RunWorkerAsync throws InvalidOperationException if the worker is still busy, so this
    ''' must not run again before the count has finished.
    ''' </summary>
    Private Sub bFolderGetInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFolderGetInfo.Click


        '-----Background workere start-----
        FoldSize.ForeColor = Color.DarkGreen
        BackgroundSize.RunWorkerAsync()
        tmrSize.Start()
        tmrPop.Start()

        '-----Set info.-----
        FoldPic.BackgroundImage = fMain.PicIcon.BackgroundImage
        FoldText.Text = My.Computer.FileSystem.GetDirectoryInfo(path).Name
        FoldPath.Text = path
        FoldText.Text = My.Computer.FileSystem.GetDirectoryInfo(path).Name
        FoldCreated.Text = My.Computer.FileSystem.GetDirectoryInfo(path).CreationTime
        FoldAccesed.Text = My.Computer.FileSystem.GetDirectoryInfo(path).LastAccessTime
        FoldModified.Text = My.Computer.FileSystem.GetDirectoryInfo(path).LastWriteTime

        '-----Checks if attributes apply-----
        If File.GetAttributes(path) And FileAttributes.Hidden Then
            FoldHid.Checked = True
        End If
        If File.GetAttributes(path) And FileAttributes.ReadOnly Then
            FoldReadOnly.Checked = True
        End If
        If File.GetAttributes(path) And FileAttributes.System Then
            FoldSystem.Checked = True
        End If

    End Sub

    'Counts bytes.
    Private Sub BackgroundSize_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundSize.DoWork
        ' Runs on a worker thread and writes totsize, files and folders, which tmrSize reads on
        ' the UI thread while the count is still going. Setting ended to True from elsewhere stops
        ' the loops at the next file.
        totsize = 0
        files = 0
        accessed = True
        ended = False

        Try
            ' Each entry in multi that is an existing file is counted on its own. Any other entry
            ' is treated as a folder: its top-level files are counted, then the top-level files of
            ' every subfolder at any depth, so each file is counted once.
            For Each Item As String In multi
                If My.Computer.FileSystem.FileExists(Item) Then
                    totsize += My.Computer.FileSystem.GetFileInfo(Item).Length
                    files += 1

                    If ended Then
                        Exit Sub
                    End If
                Else

                    For Each File As String In My.Computer.FileSystem.GetFiles(Item, FileIO.SearchOption.SearchTopLevelOnly)
                        totsize += My.Computer.FileSystem.GetFileInfo(File).Length
                        files += 1

                        If ended Then
                            Exit Sub
                        End If
                    Next

                    For Each Map As String In My.Computer.FileSystem.GetDirectories(Item, FileIO.SearchOption.SearchAllSubDirectories)
                        folders += 1

                        For Each Entry As String In My.Computer.FileSystem.GetFiles(Map, FileIO.SearchOption.SearchTopLevelOnly)
                            totsize += My.Computer.FileSystem.GetFileInfo(Entry).Length
                            files += 1

                            If ended Then
                                Exit Sub
                            End If
                        Next
                    Next
                End If
            Next

        Catch ex As Exception
            ' Any exception ends the whole count, such as a folder the user may not read. The
            ' partial totals are kept, and RunWorkerCompleted shows "Access denied".
            accessed = False
        End Try

    End Sub

    ''' <summary>
    ''' Formats the running total through lSize and copies it to the size label of the current page.
    ''' Folder and item counts are shown only for the folder and multi-item pages.
    ''' </summary>
    Private Sub tmrSize_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSize.Tick
        lSize.Text = totsize
        bSize_Click(sender, e)

        If mode = 5 Then
            FoldSize.Text = lSize.Text
            FoldContent.Text = folders & " Folders, " & files & " Files"
        ElseIf mode = 4 Then
            FileSize.Text = lSize.Text
        ElseIf mode = 6 Then
            ManySize.Text = lSize.Text
            ManyContent.Text = folders & " Folders, " & files & " Files"
        End If

    End Sub

    ''' <summary>
    ''' Stops the refresh timer and sets the size labels back to black. tmrPop watches for the label
    ''' leaving DarkGreen, and that is what stops the blinking. The final tmrSize_Tick call writes
    ''' the finished totals to the page for the current mode.
    ''' </summary>
    Private Sub BackgroundSize_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundSize.RunWorkerCompleted
        tmrSize.Stop()
        lSize.Text = totsize
        bSize_Click(sender, e)

        FoldSize.Text = lSize.Text
        FoldSize.ForeColor = Color.Black
        FileSize.ForeColor = Color.Black
        ManySize.ForeColor = Color.Black

        tmrSize_Tick(sender, e)

        ' Only the folder page's label shows the access error; the file and multi-item pages keep
        ' the partial size.
        If accessed = False Then
            FoldSize.ForeColor = Color.DarkRed
            FoldSize.Text = "Access denied"
        End If

    End Sub
#End Region

#Region "File"

    ''' <summary>
    ''' Starts the same background size count as the folder page, using multi, then fills the name,
    ''' dates and attribute boxes for path. The attribute boxes raise their change handlers in the
    ''' same way.
    ''' </summary>
    Private Sub bFileGetInfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFileGetInfo.Click


        '-----Background workere start-----
        FileSize.ForeColor = Color.DarkGreen
        BackgroundSize.RunWorkerAsync()
        tmrSize.Start()
        tmrPop.Start()


        '-----Set info.-----
        FilePic.BackgroundImage = fMain.PicIcon.BackgroundImage
        FileText.Text = My.Computer.FileSystem.GetDirectoryInfo(path).Name
        FilePath.Text = path
        FileText.Text = My.Computer.FileSystem.GetDirectoryInfo(path).Name
        FileCreated.Text = My.Computer.FileSystem.GetDirectoryInfo(path).CreationTime
        FileAccesed.Text = My.Computer.FileSystem.GetDirectoryInfo(path).LastAccessTime
        FileModifd.Text = My.Computer.FileSystem.GetDirectoryInfo(path).LastWriteTime

        '-----Checks if attributes apply-----
        If File.GetAttributes(path) And FileAttributes.Hidden Then
            FileHiddn.Checked = True
        End If
        If File.GetAttributes(path) And FileAttributes.ReadOnly Then
            FileReadOnly.Checked = True
        End If
        If File.GetAttributes(path) And FileAttributes.System Then
            FileSystem.Checked = True
        End If

        '-----Checks file type-----
        Dim rKey As String = "Folder"
        ' Looks up the type name in two steps under HKEY_CLASSES_ROOT. The default value of the
        ' extension key, such as ".txt", names a class key, and the default value of that class
        ' key is the text shown. A path that is not an existing file uses the "Folder" key
        ' instead. A missing value falls back to "" through the GetValue default.
        If My.Computer.FileSystem.FileExists(path) Then
            rKey = My.Computer.FileSystem.GetFileInfo(path).Extension
        End If
        Dim fValue As String = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\" _
            & rKey, "", "") 'What .extension opens with

        fValue = My.Computer.Registry.GetValue("HKEY_CLASSES_ROOT\" & _
            fValue, "", "") 'What the above key is called

        FileType.Text = fValue

    End Sub

#End Region

#Region "Many"

    ''' <summary>
    ''' Fills the multi-item page from multi. The three attribute boxes start grey, meaning each
    ''' item keeps its own flag, and setting them raises the CheckStateChanged handlers.
    ''' </summary>
    Private Sub bManyGetinfo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bManyGetinfo.Click


        '-----Background workere start-----
        ManySize.ForeColor = Color.DarkGreen
        BackgroundSize.RunWorkerAsync()
        tmrSize.Start()
        tmrPop.Start()

        '-----Get list whitn all files.-----

        ManyText.Text = multi.Count & " items"
        For Each item As String In multi
            ' Only the file name of each item is listed, so ManyList_DoubleClick rebuilds the full
            ' path from ManyPath.
            ManyList.Items.Add(My.Computer.FileSystem.GetFileInfo(item).Name)
        Next
        ' Tag of the main window's address box holds the folder the items were selected in; Tag
        ' must be set, or ToString fails.
        ManyPath.Text = fMain.cmbAdd.Tag.ToString

        '-----Set checkboxes.-----

        ManyHiddn.CheckState = CheckState.Indeterminate
        ManySystem.CheckState = CheckState.Indeterminate
        ManyReadOnly.CheckState = CheckState.Indeterminate

    End Sub

    ''' <summary>
    ''' Joins the folder and the selected name with "/". An existing file is opened with its
    ''' associated program. Anything else, such as a folder, starts this program again with the path
    ''' as its argument.
    ''' </summary>
    Private Sub ManyList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles ManyList.DoubleClick
        Dim test As String = ManyPath.Text & "/" + ManyList.SelectedItem
        If My.Computer.FileSystem.FileExists(test) Then
            Process.Start(test)
        Else
            Process.Start(Application.ExecutablePath, test)
        End If
    End Sub

    Private Sub ManyList_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ManyList.SelectedIndexChanged
    End Sub

#End Region

#Region "All"

    ''' <summary>
    ''' Applies edits only when changed is True, then always closes the dialog. Floppy and optical
    ''' modes have nothing to apply.
    ''' </summary>
    Private Sub bOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bOK.Click
        '-----Apply sett.-----

        If changed Then
            Dim ding As String
            If mode = 1 Then
                ' With a new name the label command runs hidden. With an empty name the window is
                ' shown, because the command then asks for the label on the console. Wait is True,
                ' so OK blocks until the command ends.
                If HardLabel.Text <> Nothing Then
                    Shell("label " & path.Remove(2, 1) & " " & HardLabel.Text, AppWinStyle.Hide, True)
                Else
                    Shell("label " & path.Remove(2, 1) & " " & HardLabel.Text, AppWinStyle.NormalFocus, True)
                End If

            ElseIf mode = 4 Then

                ' Attributes are reset to Normal first, because Normal is only valid on its own.
                ' Each checked box then ORs its flag back in, so an unchecked box clears that
                ' flag.
                System.IO.File.SetAttributes(path, FileAttributes.Normal)

                If FileReadOnly.Checked Then
                    System.IO.File.SetAttributes(path, File.GetAttributes(path) Or FileAttributes.ReadOnly)
                End If
                If FileHiddn.Checked Then
                    System.IO.File.SetAttributes(path, File.GetAttributes(path) Or FileAttributes.Hidden)
                End If
                If FileSystem.Checked Then
                    System.IO.File.SetAttributes(path, File.GetAttributes(path) Or FileAttributes.System)
                End If

            ElseIf mode = 5 Then

                System.IO.File.SetAttributes(path, FileAttributes.Normal)
                If FoldReadOnly.Checked Then
                    System.IO.File.SetAttributes(path, File.GetAttributes(path) Or FileAttributes.ReadOnly)
                End If
                If FoldHid.Checked Then
                    System.IO.File.SetAttributes(path, File.GetAttributes(path) Or FileAttributes.Hidden)
                End If
                If FoldSystem.Checked Then
                    System.IO.File.SetAttributes(path, File.GetAttributes(path) Or FileAttributes.System)
                End If

            ElseIf mode = 6 Then

                For Each ding In multi
                    ' Each item is reset to Normal and then rebuilt from the three boxes; a box
                    ' left grey keeps each item's own flag.
                    Dim own As FileAttributes = File.GetAttributes(ding)
                    System.IO.File.SetAttributes(ding, FileAttributes.Normal)


                    ' A checked box sets the flag on every item and an unchecked box clears it
                    ' from every item. For example, with Hidden grey, a hidden item stays hidden
                    ' and a visible one stays visible.
                    If ManyReadOnly.CheckState = CheckState.Checked Or (ManyReadOnly.CheckState = CheckState.Indeterminate And own.HasFlag(FileAttributes.ReadOnly)) Then
                        System.IO.File.SetAttributes(ding, File.GetAttributes(ding) Or FileAttributes.ReadOnly)
                    End If
                    If ManyHiddn.CheckState = CheckState.Checked Or (ManyHiddn.CheckState = CheckState.Indeterminate And own.HasFlag(FileAttributes.Hidden)) Then
                        System.IO.File.SetAttributes(ding, File.GetAttributes(ding) Or FileAttributes.Hidden)
                    End If
                    If ManySystem.CheckState = CheckState.Checked Or (ManySystem.CheckState = CheckState.Indeterminate And own.HasFlag(FileAttributes.System)) Then
                        System.IO.File.SetAttributes(ding, File.GetAttributes(ding) Or FileAttributes.System)
                    End If
                Next

            End If

            ' Reloads the main listing so that the new label or attributes show there.
            fMain.BRefresh_Click(sender, e)

        End If

        bCan_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Each attribute box marks the dialog as edited. These handlers also fire when the GetInfo
    ''' handlers fill the boxes, which is why Load clears changed afterwards.
    ''' </summary>
    Private Sub FoldHid_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoldHid.CheckedChanged
        changed = True
    End Sub

    Private Sub FoldReadOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoldReadOnly.CheckedChanged
        changed = True
    End Sub

    Private Sub FoldSystem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FoldSystem.CheckedChanged
        changed = True
    End Sub

    Private Sub FileHiddn_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileHiddn.CheckedChanged
        changed = True
    End Sub

    Private Sub FileReadOnly_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileReadOnly.CheckedChanged
        changed = True
    End Sub

    Private Sub FileSystem_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileSystem.CheckedChanged
        changed = True
    End Sub


    ''' <summary>
    ''' The multi-item boxes use CheckStateChanged because they have a third, grey state, and a move
    ''' between grey and checked does not raise CheckedChanged.
    ''' </summary>
    Private Sub ManyHiddn_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManyHiddn.CheckStateChanged
        changed = True
    End Sub

    Private Sub ManyReadOnly_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManyReadOnly.CheckStateChanged
        changed = True
    End Sub

    Private Sub ManySystem_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ManySystem.CheckStateChanged
        changed = True
    End Sub


#End Region

    ''' <summary>
    ''' Runs chkdsk with /f on the drive letter taken from path, in a maximized window, without
    ''' waiting for it to finish.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Shell("chkdsk " & path.Remove(2, 1) & " /f", AppWinStyle.MaximizedFocus, False)
    End Sub

    ''' <summary>
    ''' Runs defrag with -V on the drive letter taken from path, without waiting for it to finish.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Shell("defrag " & path.Remove(2, 1) & " -V ", AppWinStyle.MaximizedFocus, False)
    End Sub

    ''' <summary>
    ''' While the current page's size label is DarkGreen (counting), each tick flips its visibility
    ''' so that it blinks. Once RunWorkerCompleted changes the colour, the label is made visible and
    ''' the timer stops. Any other mode never stops this timer.
    ''' </summary>
    Private Sub tmrPop_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrPop.Tick
        If mode = 5 Then
            If FoldSize.ForeColor = Color.DarkGreen Then
                If FoldSize.Visible Then
                    FoldSize.Visible = False
                Else
                    FoldSize.Visible = True
                End If
            Else
                FoldSize.Visible = True
                tmrPop.Stop()
            End If
        ElseIf mode = 4 Then
            If FileSize.ForeColor = Color.DarkGreen Then
                If FileSize.Visible Then
                    FileSize.Visible = False
                Else
                    FileSize.Visible = True
                End If
            Else
                FileSize.Visible = True
                tmrPop.Stop()
            End If
        ElseIf mode = 6 Then
            If ManySize.ForeColor = Color.DarkGreen Then
                If ManySize.Visible Then
                    ManySize.Visible = False
                Else
                    ManySize.Visible = True
                End If
            Else
                ManySize.Visible = True
                tmrPop.Stop()
            End If
        End If
    End Sub

End Class
