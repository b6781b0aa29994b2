''' <summary>
''' Copies or moves the files and folders in the clipboard's file drop list into a destination
''' folder named on the command line. Load turns the drop list into two parallel lists: ListS holds
''' each source path and listD holds the same item's path relative to the destination. ListDir
''' separately collects the source folders. Load then either starts at once or waits its turn
''' through a shared counter file. The BackgroundWorker handles one item per run at index val, and
''' RunWorkerCompleted restarts it for the next item unless a pause or stop was asked for, so both
''' take effect between items.
''' </summary>
Public Class fMain
    Friend accepted As Boolean = False
    ''' <summary>
    ''' Destination folder, taken from the last command-line argument; each item goes to path &amp;
    ''' "\" &amp; its listD entry.
    ''' </summary>
    Dim path As String
    ''' <summary>
    ''' True while this instance waits for other transfers to finish; tmrEnd reads it to decide
    ''' whether this instance holds a place in the counter file.
    ''' </summary>
    Dim fafter As Boolean = False
    Dim fmove As Boolean = False
    Dim max As Long = 0
    ''' <summary>
    ''' Index of the next item in ListS and listD. The worker advances it after every item, whether
    ''' that item succeeded, failed or was gone, so it doubles as the progress count.
    ''' </summary>
    Friend val As Long = 0
    Dim status As String
    ''' <summary>
    ''' oldval and count let tmrVirtual notice how many ticks val has stayed the same.
    ''' </summary>
    Dim oldval As Long = 0
    Dim count As Integer = 0
    ''' <summary>
    ''' paused and ended are only read by RunWorkerCompleted between items. ended starts True, so a
    ''' completion before bStart has run leads to exit.
    ''' </summary>
    Dim paused As Boolean = False
    Dim ended As Boolean = True
    Dim transfers As Integer
    Dim valuesEarly As Integer

    Private Sub fMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If BackgroundCopy.IsBusy = False Then
            tmrEnd.Start()
        Else
            ' While an item is in progress, stopping lets the worker finish that item.
            bStop_Click(sender, e)
        End If
        ' Closing is refused: tmrEnd gives the count back and exits.
        e.Cancel = True
    End Sub

    Private Sub fMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Without a file drop list there is nothing to transfer, and End stops the program at
        ' once.
        If My.Computer.Clipboard.ContainsFileDropList = True Then
            My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro")
        Else
            End
        End If

        bColours_Click(sender, e)
        proMove.Top = 0
        proMove.Width = 300
        proMove.Height = proBar.Height
        proMove.Left = proBack.Width - proBar.Width

        If My.Settings.Expanded = True Then
            Me.Height = 396
        Else
            Me.Height = 165
        End If

        proBar.Width = 0
        lDesti.Text = ""
        lFileName.Text = ""
        lTotal.Text = ""

        ' Characters 1 and 2 are flags and the rest after the fourth is the destination. For
        ' example, "-nm:D:\Out" gives fafter False, fmove True and path "D:\Out". Each argument
        ' must have at least four characters, and a later argument overwrites an earlier one.
        For Each argument In My.Application.CommandLineArgs
            If argument.ToLower.Chars(1) = "n"c Then
                fafter = False
            Else
                fafter = True
            End If

            If argument.ToLower.Chars(2) = "m"c Then
                fmove = True
            Else
                fmove = False
            End If
            path = argument.Remove(0, 4)
            lDesti.Text = path
        Next

        ' With no argument, path stays Nothing and the program ends before any counting in
        ' FSWait.sni.
        If path = Nothing Then
            End
        Else
            Me.Visible = True
            Me.Refresh()
        End If

        Dim directory As String
        For Each directory In My.Computer.Clipboard.GetFileDropList
            ' A length of 3 means a drive root such as "C:\"; its items keep their full path minus
            ' the colon under the destination.
            If directory.Length = 3 Then
                ListS.Items.Add(directory)
                ' For example, "C:\Docs\a.txt" becomes "C\Docs\a.txt", so the destination gets a
                ' folder named after the drive letter.
                listD.Items.Add(directory.Replace(":", ""))
                If My.Computer.FileSystem.DirectoryExists(directory) = True Then
                    ListDir.Items.Add(directory)
                    Dim file As String
                    Dim dir As String
                    For Each file In My.Computer.FileSystem.GetFiles(directory, FileIO.SearchOption.SearchTopLevelOnly)
                        ListS.Items.Add(file)
                        listD.Items.Add(file.Replace(":", ""))
                    Next
                    ' For each top-level folder, every nested subfolder and its files are listed
                    ' first, then the folder itself. If enumeration throws, for example on a
                    ' folder that cannot be read, the Catch skips the rest of that folder, but
                    ' items added before the error stay in the lists.
                    For Each dir In My.Computer.FileSystem.GetDirectories(directory, FileIO.SearchOption.SearchTopLevelOnly)
                        Try
                            Dim dir2 As String
                            Dim file2 As String
                            For Each dir2 In My.Computer.FileSystem.GetDirectories(dir, FileIO.SearchOption.SearchAllSubDirectories)
                                ListS.Items.Add(dir2)
                                ListDir.Items.Add(dir2)
                                listD.Items.Add(dir2.Replace(":", ""))
                                For Each file2 In My.Computer.FileSystem.GetFiles(dir2, FileIO.SearchOption.SearchTopLevelOnly)
                                    ListS.Items.Add(file2)
                                    listD.Items.Add(file2.Replace(":", ""))
                                Next

                            Next
                            ListS.Items.Add(dir)
                            listD.Items.Add(dir.Replace(":", ""))
                            For Each file2 In My.Computer.FileSystem.GetFiles(dir, FileIO.SearchOption.SearchTopLevelOnly)
                                ListS.Items.Add(file2)
                                listD.Items.Add(file2.Replace(":", ""))
                            Next

                        Catch ex As Exception

                        End Try
                    Next
                End If

            Else
                ' A selected file or folder that is not a root is placed relative to its parent.
                ' For example, "D:\Data\Photos\x.jpg" with parent "D:\Data" becomes
                ' "\Photos\x.jpg".
                ListS.Items.Add(directory)
                Dim initial As String
                initial = My.Computer.FileSystem.GetParentPath(directory)
                listD.Items.Add(directory.Replace(initial, ""))
                ' A source whose parent is the destination itself would be transferred onto
                ' itself, so the program ends.
                If initial = path Then
                    End
                End If
                If My.Computer.FileSystem.DirectoryExists(directory) = True Then
                    ListDir.Items.Add(directory)
                    Dim dir As String
                    For Each dir In My.Computer.FileSystem.GetFiles(directory, FileIO.SearchOption.SearchTopLevelOnly)
                        ListS.Items.Add(dir)
                        initial = My.Computer.FileSystem.GetParentPath(directory)
                        listD.Items.Add(dir.Replace(initial, ""))
                    Next

                    ' Every nested subfolder and its top-level files keep the same index pairing
                    ' between ListS and listD, with names cut relative to the selected item's
                    ' parent.
                    For Each dir3 As String In My.Computer.FileSystem.GetDirectories(directory, FileIO.SearchOption.SearchAllSubDirectories)
                        ListS.Items.Add(dir3)
                        ListDir.Items.Add(dir3)
                        initial = My.Computer.FileSystem.GetParentPath(directory)
                        listD.Items.Add(dir3.Replace(initial, ""))
                        For Each dir2 As String In My.Computer.FileSystem.GetFiles(dir3, FileIO.SearchOption.SearchTopLevelOnly)
                            ListS.Items.Add(dir2)
                            initial = My.Computer.FileSystem.GetParentPath(directory)
                            listD.Items.Add(dir2.Replace(initial, ""))
                        Next
                    Next
                End If
            End If
        Next
        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FSWait.sni") = True Then
            ' FSWait.sni counts the running transfers. Each one adds itself here, once there is
            ' something to transfer, and removes itself in Release; one that waits gives its place
            ' back at once and takes it again in tmrWait_Tick when no other transfer is left.
            transfers = CInt(My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FSWait.sni"))
            transfers = transfers + 1
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FSWait.sni", CStr(transfers), False)
        Else
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FSWait.sni", "1", False)
        End If
        ' One item per row of listD, folders included; val reaching this value means the transfer
        ' is done.
        max = listD.Items.Count
        lTotal.Text = "Totla files : " & max.ToString
        ' With the wait flag set, the place just taken is given back at once, and tmrWait polls
        ' until the counter shows no other transfer.
        If fafter = False Then
            bStart_Click(sender, e)
        Else
            Release()
            tmrWait.Start()
            If fmove = True Then
                Me.Text = "Waiting for moving"
            Else
                Me.Text = "Waiting for copying"
            End If
        End If
    End Sub

    Private Sub bColours_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bColours.Click
        Dim RandGen As New Random
        Dim RandNum As Integer = 0
        ' The upper bound of Next is exclusive, so RandNum is 1 through 10, one for each swatch
        ' button.
        RandNum = RandGen.Next(1, 11)

        If RandNum = 1 Then
            My.Settings.BackColor = bc1.BackColor
        ElseIf RandNum = 2 Then
            My.Settings.BackColor = bc2.BackColor
        ElseIf RandNum = 3 Then
            My.Settings.BackColor = bc3.BackColor
        ElseIf RandNum = 4 Then
            My.Settings.BackColor = bc4.BackColor
        ElseIf RandNum = 5 Then
            My.Settings.BackColor = bc5.BackColor
        ElseIf RandNum = 6 Then
            My.Settings.BackColor = bc6.BackColor
        ElseIf RandNum = 7 Then
            My.Settings.BackColor = bc7.BackColor
        ElseIf RandNum = 8 Then
            My.Settings.BackColor = bc8.BackColor
        ElseIf RandNum = 9 Then
            My.Settings.BackColor = bc9.BackColor
        ElseIf RandNum = 10 Then
            My.Settings.BackColor = bc10.BackColor
        End If
        Me.BackColor = My.Settings.BackColor

    End Sub

    Private Sub tmrAnimate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrAnimate.Tick
        ' Slides the marquee bar right by 5 pixels per tick and wraps it back to just off the left
        ' edge once it passes proBar's width.
        If proMove.Left > proBar.Width Then
            proMove.Left = 0 - proMove.Width
        Else
            proMove.Left += 5
        End If
    End Sub

    Private Sub bExpand_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bExpand.Click
        ' Toggles between the collapsed height of 165 and an expanded height and remembers the
        ' choice in the saved settings.
        If Me.Height > 165 Then
            Me.Height = 165
            My.Settings.Expanded = False
        Else
            Me.Height = 395
            My.Settings.Expanded = True
        End If
        My.Settings.Save()
    End Sub

#Region "Background"

    ''' <summary>
    ''' Processes exactly the one item at index val; RunWorkerCompleted starts the next run, so
    ''' items are handled strictly in list order.
    ''' </summary>
    Private Sub BackgroundCopy_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundCopy.DoWork
        Dim file, name As String
        file = CStr(ListS.Items(CInt(val)))
        name = CStr(listD.Items(CInt(val)))
        If fmove = True Then
            If My.Computer.FileSystem.FileExists(file) = True Then
                status = My.Computer.FileSystem.GetFileInfo(file).Name
                Try
                    ' When the target exists, AllReplace answers for every item; otherwise
                    ' fConfirm is shown modally and the answer is read from My.Settings.Replace
                    ' afterwards.
                    If My.Computer.FileSystem.FileExists(path & "\" & name) = True Then
                        If My.Settings.AllReplace = True Then
                            My.Settings.Replace = True
                        Else
                            fConfirm.lblCurrFile.Text = path & "\" & name
                            fConfirm.ShowDialog()
                        End If
                        If My.Settings.Replace = True Then
                            My.Computer.FileSystem.MoveFile(file, path & "\" & name, True)
                        End If
                    Else
                        My.Computer.FileSystem.MoveFile(file, path & "\" & name)
                    End If
                Catch ex As Exception
                    ' A failure is only reported; val is still advanced below, so the item is not
                    ' retried.
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "BraviZa")
                End Try
                val += 1
            ElseIf My.Computer.FileSystem.DirectoryExists(file) = True Then
                Try
                    status = My.Computer.FileSystem.GetFileInfo(file).Name
                Catch ex As Exception

                End Try

                Try
                    If My.Computer.FileSystem.DirectoryExists(path & "\" & name) = True Then
                        If My.Settings.AllReplace = True Then
                            My.Settings.Replace = True
                        Else
                            fConfirm.lblCurrFile.Text = path & "\" & name
                            fConfirm.ShowDialog()
                        End If
                        If My.Settings.Replace = True Then
                            ' CreateDirectory leaves an existing folder as it is, so replacing a
                            ' folder only makes sure it exists.
                            My.Computer.FileSystem.CreateDirectory(path & "\" & name)
                        End If
                    Else
                        My.Computer.FileSystem.CreateDirectory(path & "\" & name)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "BraviZa")
                End Try
                val += 1
            Else
                ' An item that is gone by now is passed over.
                val += 1
            End If
        Else
            ' Copying follows the same steps as moving, using CopyFile, and leaves every source in
            ' place.
            If My.Computer.FileSystem.FileExists(file) = True Then
                status = My.Computer.FileSystem.GetFileInfo(file).Name
                Try
                    If My.Computer.FileSystem.FileExists(path & "\" & name) = True Then
                        If My.Settings.AllReplace = True Then
                            My.Settings.Replace = True
                        Else
                            fConfirm.lblCurrFile.Text = path & "\" & name
                            fConfirm.ShowDialog()
                        End If
                        If My.Settings.Replace = True Then
                            My.Computer.FileSystem.CopyFile(file, path & "\" & name, True)
                        End If
                    Else
                        My.Computer.FileSystem.CopyFile(file, path & "\" & name)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "BraviZa")
                End Try
                val += 1
            ElseIf My.Computer.FileSystem.DirectoryExists(file) = True Then
                Try
                    status = My.Computer.FileSystem.GetFileInfo(file).Name
                Catch ex As Exception

                End Try
                Try
                    If My.Computer.FileSystem.DirectoryExists(path & "\" & name) = True Then
                        If My.Settings.AllReplace = True Then
                            My.Settings.Replace = True
                        Else
                            fConfirm.lblCurrFile.Text = path & "\" & name
                            fConfirm.ShowDialog()
                        End If
                        If My.Settings.Replace = True Then
                            My.Computer.FileSystem.CreateDirectory(path & "\" & name)
                        End If
                    Else
                        My.Computer.FileSystem.CreateDirectory(path & "\" & name)
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Exclamation, "BraviZa")
                End Try
                val += 1
            Else
                ' An item that is gone by now is passed over.
                val += 1
            End If
        End If
    End Sub

    Private Sub BackgroundCopy_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundCopy.RunWorkerCompleted
        ' Reached only after the last item; a stop or a pause leaves val below max and goes to the
        ' next branch instead.
        If val = max Then
            If fmove = True Then
                Dim delete As String
                ' ListDir lists parent folders before their subfolders, so deleting a parent also
                ' removes its empty subfolders, and the later attempts on those throw and are
                ' skipped by the Catch.
                For Each delete In ListDir.Items
                    Try
                        ' Folders are deleted permanently, not to the Recycle Bin, once no file is
                        ' left in them; one that cannot be deleted is skipped.
                        If My.Computer.FileSystem.GetFiles(delete, FileIO.SearchOption.SearchAllSubDirectories).Count = 0 Then
                            My.Computer.FileSystem.DeleteDirectory(delete, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
                        End If
                    Catch ex As Exception

                    End Try

                Next
            End If
            tmrVirtual.Stop()
            proBar.Width = proBack.Width
            tmrEnd.Start()
        ElseIf val < max Then
            If ended = True Then
                tmrEnd.Start()
            ElseIf paused = True Then
                bStart.Enabled = True
            Else
                ' Highlights the row of the item about to be processed.
                listD.SelectedIndex = CInt(val)
                BackgroundCopy.RunWorkerAsync()
            End If
        End If
    End Sub

    Private Sub tmrStatus_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrStatus.Tick
        ' For example, val 3 of max 12 with proBack 400 pixels wide gives a bar 100 pixels wide.
        proBar.Width = CInt((val / max) * proBack.Width)
        lFileName.Text = status
    End Sub

    ''' <summary>
    ''' Used for the first start, for resuming after a pause and for starting after waiting; each
    ''' time the worker continues from the current val.
    ''' </summary>
    Private Sub bStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bStart.Click
        tmrWait.Stop()
        bStart.Enabled = False
        paused = False
        ended = False
        BackgroundCopy.RunWorkerAsync()
        tmrStatus.Start()
        tmrAnimate.Start()
        tmrVirtual.Start()
        bPause.Enabled = True
        bStop.Enabled = True
        If fmove = True Then
            Me.Text = "Moving..."
        Else
            Me.Text = "Copying..."
        End If

    End Sub

    ''' <summary>
    ''' The worker is not interrupted; the item in progress finishes, and RunWorkerCompleted then
    ''' sees ended and starts tmrEnd.
    ''' </summary>
    Private Sub bStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bStop.Click
        tmrVirtual.Stop()
        Me.Text = "cancelling..."
        ended = True
    End Sub

    ''' <summary>
    ''' Takes effect after the current item. Stop is disabled as well, so only bStart can act until
    ''' the transfer resumes.
    ''' </summary>
    Private Sub bPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bPause.Click
        paused = True
        bPause.Enabled = False
        bStop.Enabled = False
        tmrVirtual.Stop()
    End Sub


    ''' <summary>
    ''' Keeps the bar moving while one large item takes long: after val stays the same for more than
    ''' 20 ticks, tmrStatus is stopped and the bar creeps 5 pixels. count then restarts at 0, so a
    ''' further step comes every 22 ticks.
    ''' </summary>
    Private Sub tmrVirtual_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrVirtual.Tick
        lFileName.Text = status

        If count > 20 And oldval = val Then
            count = 0
            tmrStatus.Stop()
            ' The creep stops at the end of the current item's share. For example, 10 items,
            ' proBack 400 pixels wide and val 3 give a limit of 160 pixels.
            If proBar.Width < (val + 1) * (proBack.Width / listD.Items.Count) Then
                proBar.Width += 5
            End If
        ElseIf oldval = val Then
            count += 1
        Else
            ' val moved, so tmrStatus resumes exact progress; count is not reset here.
            tmrStatus.Start()
            oldval = val
        End If
    End Sub
#End Region

    ''' <summary>
    ''' Polls until the worker is idle, so the program never ends in the middle of an item.
    ''' </summary>
    Private Sub tmrEnd_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrEnd.Tick
        If BackgroundCopy.IsBusy = False Then
            ' One that still waits holds no place.
            If fafter = False Then Release()
            End
        End If
    End Sub

    ''' <summary>
    ''' Gives this instance's place in FSWait.sni back.
    ''' </summary>
    Friend Sub Release()
        transfers = CInt(My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FSWait.sni"))
        transfers = transfers - 1
        ' The count is kept from going below zero if more releases than places reach the file.
        If transfers < 0 Then transfers = 0
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FSWait.sni", CStr(transfers), False)
    End Sub

    ''' <summary>
    ''' Polls the shared counter while this instance waits; on each tick while others are running,
    ''' the title alternates between empty and the waiting text, making it blink.
    ''' </summary>
    Private Sub tmrWait_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrWait.Tick
        transfers = CInt(My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FSWait.sni"))
        ' A count of 0 means no other transfer is running, so this one takes its place and begins.
        If transfers < 1 Then
            My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FSWait.sni", "1", False)
            fafter = False
            tmrWait.Stop()
            bStart_Click(sender, e)
        Else

            If Me.Text = "" Then
                If fmove = True Then
                    Me.Text = "Waiting for moving..."
                Else
                    Me.Text = "Waiting for copying..."
                End If
            Else
                Me.Text = ""
            End If
        End If
    End Sub
End Class
