' Handles the main browser window's form-level events and the buttons that stand for drives,
' folders and files. On load it creates a data folder, may run a registration helper once,
' restores window size and colour, and loads settings. It then shows the drive view, opens a path
' given on the command line, or hands the argument to explorer and exits. bDrives_Click rebuilds
' the drive view as buttons, each wired to the item handlers here. Those handlers, like the
' keyboard handler, read and write the fields selectedItem, selectedIndx and itemOwn. cmbAdd.Tag
' holding "Computer" makes both use PanelHard instead of PanelFolder.
#Region "Imports"
Imports System.IO
Imports Microsoft.VisualBasic.VBMath
Imports System.Diagnostics.FileVersionInfo
Imports System.Drawing.Drawing2D
Imports Microsoft.VisualBasic.FileIO
Imports System.Security
Imports System.Security.AccessControl
Imports System.Runtime.InteropServices
Imports System.Drawing.Text
Imports Microsoft.Win32

#End Region

Partial Public Class fMain
    Inherits System.Windows.Forms.Form

#Region "Item Events"

    ''' <summary>
    ''' Runs when a button gets focus, by click or by keyboard. It records the button's Tag as the
    ''' current item and sets itemOwn from the parent panel: 0 for drives, 1 for folder contents, 2
    ''' for favourites, 3 for recent. A button in any other panel leaves the previous itemOwn in
    ''' place.
    ''' </summary>
    Private Sub item_enter(sender As Object, e As System.EventArgs)
        ' The size total is cleared only while BackgroundSize is idle, so a running size count
        ' keeps its total.
        If BackgroundSize.IsBusy = False Then totsize = 0
        CType(sender, Button).FlatAppearance.BorderSize = 1
        selectedItem = CType(sender, Button).Tag.ToString()
        If CType(sender, Button).Parent.Name = "PanelHard" Or CType(sender, Button).Parent.Name = "PanelRem" Then itemOwn = 0
        If CType(sender, Button).Parent.Name = "PanelFolder" Then itemOwn = 1
        If CType(sender, Button).Parent.Name = "OPPanelFavo" Then itemOwn = 2
        If CType(sender, Button).Parent.Name = "OPPanelRecent" Then itemOwn = 3
        ' DarkGray marks a button that stays highlighted, so that colour is kept; any other button
        ' gets the hover grey.
        If CType(sender, Button).BackColor <> Color.DarkGray Then CType(sender, Button).BackColor = Color.LightGray
        bselected_Click(sender, e)
        ' The index is looked up in PanelHard in drive view, so a button from PanelRem gives -1
        ' there.
        If cmbAdd.Tag.ToString = "Computer" Then selectedIndx = PanelHard.Controls.IndexOf(CType(sender, Button)) Else selectedIndx = PanelFolder.Controls.IndexOf(CType(sender, Button))
        bGetinfo_Click(sender, e)
    End Sub

    Private Sub item_leave(sender As Object, e As System.EventArgs)
        ' A DarkGray button keeps its colour and border when focus leaves it.
        If CType(sender, Button).BackColor = Color.DarkGray Then Exit Sub
        CType(sender, Button).BackColor = Color.Transparent
        CType(sender, Button).FlatAppearance.BorderSize = 0
    End Sub

    Private Sub mouseFold_up(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        ' A right click focuses the button, stores its Tag on the menu as the target and opens the
        ' menu at the cursor. When several items are selected, that selection is kept and not
        ' replaced by the clicked item.
        If e.Button = MouseButtons.Right Then
            CType(sender, Button).Select()
            FolderRightClickMenu.Tag = CType(sender, Button).Tag.ToString
            FolderRightClickMenu.Show(New Drawing.Point(MousePosition.X, MousePosition.Y))
            If MultiSelected = False Then item_select(sender, e)
        End If
        ' BSelAll is enabled after any mouse button is released, not only after a right click.
        BSelAll.Enabled = True
    End Sub

    Private Sub mouseFile_up(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If e.Button = MouseButtons.Right Then
            CType(sender, Button).Select()
            FileRightClickMenu.Tag = CType(sender, Button).Tag.ToString
            FileRightClickMenu.Show(New Drawing.Point(MousePosition.X, MousePosition.Y))
            If MultiSelected = False Then item_select(sender, e)
        End If
    End Sub

    Private Sub mouseDrive_up(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If e.Button = MouseButtons.Right Then
            CType(sender, Button).Select()
            DriveRightClickMenu.Tag = CType(sender, Button).Tag.ToString
            DriveRightClickMenu.Show(New Drawing.Point(MousePosition.X, MousePosition.Y))
            ' For a CD with an autorun program, Name holds the drive root while Tag holds the
            ' program path, so the autoplay item gets the root.
            AutoplayToolStripMenuItem.Tag = CType(sender, Button).Name
            ' Drives are always selected on right click, because multi-selection doesn't apply to
            ' them.
            item_select(sender, e)
        End If
    End Sub

    Private Sub mouseItem_up(sender As Object, e As System.Windows.Forms.MouseEventArgs)
        If e.Button = MouseButtons.Right Then
            CType(sender, Button).Select()
            ItemRightCLickMenu.Tag = CType(sender, Button).Tag.ToString
            ItemRightCLickMenu.Show(New Drawing.Point(MousePosition.X, MousePosition.Y))
            If MultiSelected = False Then item_select(sender, e)
        End If
    End Sub

    Private Sub ImageComplete(sender As Object, e As EventArgs)

    End Sub

#End Region

#Region "FormEvents"

    Private Sub fMain_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Removing the location first and then inserting it at the front moves it to the top
        ' without making a duplicate.
        My.Settings.RecentList.Remove(cmbAdd.Tag.ToString)
        My.Settings.RecentList.Insert(0, cmbAdd.Tag.ToString)
        ' Keeps the list at six entries once the insert has made seven. With fewer entries,
        ' RemoveAt throws, and the exception is ignored.
        Try : My.Settings.RecentList.RemoveAt(6) : Catch ex As Exception : End Try
        ' The colon puts both statements in the Else branch, so the size is stored only when the
        ' window isn't maximized.
        If Me.WindowState = FormWindowState.Maximized Then My.Settings.Max = True Else My.Settings.Max = False : My.Settings.FormSize = Me.Size
        My.Settings.OPTabIndex = tabC.SelectedIndex
        My.Settings.Save()
        ' The optional auto-save runs after My.Settings.Save, so My.Settings is already on disk
        ' when it starts.
        If AutoSaveSettingsToolStripMenuItem.Checked = True Then SaveToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub fMain_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Dim IndxMove As Boolean = False
        ' lPerLine holds the number of buttons in one row of the grid. Its text converts to
        ' Integer here and throws if it isn't a number.
        Dim perline As Integer = lPerLine.Text
        Dim resultIndex As Integer
        ' Navigation keys work only while the backspace flag is set.
        If backspace = True Then
            ' The numpad keys move like a compass around the current index. With four buttons per
            ' row and index 5, NumPad2 gives 9, the button below, and NumPad7 gives 0.
            If e.KeyCode = Keys.NumPad2 Then resultIndex = selectedIndx + perline : IndxMove = True
            If e.KeyCode = Keys.NumPad8 Then resultIndex = selectedIndx - perline : IndxMove = True
            If e.KeyCode = Keys.NumPad6 Then resultIndex = selectedIndx + 1 : IndxMove = True
            If e.KeyCode = Keys.NumPad4 Then resultIndex = selectedIndx - 1 : IndxMove = True
            If e.KeyCode = Keys.NumPad3 Then resultIndex = selectedIndx + perline + 1 : IndxMove = True
            If e.KeyCode = Keys.NumPad1 Then resultIndex = selectedIndx + perline - 1 : IndxMove = True
            If e.KeyCode = Keys.NumPad7 Then resultIndex = selectedIndx - perline - 1 : IndxMove = True
            If e.KeyCode = Keys.NumPad9 Then resultIndex = selectedIndx - perline + 1 : IndxMove = True
            If IndxMove = True Then
                Try
                    ' Focusing the target raises its Enter event, and item_enter then updates the
                    ' selection. An index outside the panel throws, and the exception is ignored,
                    ' so focus stays where it is.
                    If cmbAdd.Tag.ToString = "Computer" Then PanelHard.Controls.Item(resultIndex).Focus() Else PanelFolder.Controls.Item(resultIndex).Focus()
                Catch ex As Exception
                End Try
            End If
            ' Backspace or NumPad0 goes up one level, but only while bUp is enabled.
            If e.KeyCode = Keys.Back Or e.KeyCode = Keys.NumPad0 Then If bUp.Enabled = True Then bUp_Click(sender, e)
            If (e.KeyCode = Keys.Space Or e.KeyCode = Keys.NumPad5) And selectedItem <> Nothing Then bExecute_Click(sender, e)
            If e.KeyCode = Keys.End Then
                Try
                    ' End jumps to the last button. An empty panel gives index -1, which throws
                    ' and is ignored.
                    If cmbAdd.Tag.ToString = "Computer" Then PanelHard.Controls.Item(PanelHard.Controls.Count - 1).Focus() Else PanelFolder.Controls.Item(PanelFolder.Controls.Count - 1).Focus()
                Catch ex As Exception
                End Try
            End If
        End If

        If e.KeyCode = Keys.F4 Then cmbAdd.Focus()

    End Sub


    ''' <summary>
    ''' Typed characters collect in lGoTo. Each key stops and restarts tmrType, so the timer's
    ''' interval is counted from the last keystroke.
    ''' </summary>
    Private Sub fMain_KeyPress(sender As Object, e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        tmrType.Stop()
        lGoTo.Enabled = True
        If backspace = True Then
            If lGoTo.Enabled = True Then
                lGoTo.Text = lGoTo.Text & e.KeyChar
            Else
                lGoTo.Text = e.KeyChar
            End If
            tmrType.Start()
        End If

    End Sub


#End Region

    Private Sub fMain_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        Dim args As String
        ' CreateDirectory does nothing if the folder already exists, so this runs safely on every
        ' start.
        My.Computer.FileSystem.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro")
        ' The clipboard's list type, read by the manage dialog before a copy or cut first writes it.
        If Not My.Computer.FileSystem.FileExists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni") Then My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "copy", False)

        'Files Assoc
        Try
            ' Deployment throws when the program wasn't installed through ClickOnce. The empty
            ' Catch then skips the helper, and loading goes on.
            If IsFirstRun() Then
                My.Computer.FileSystem.CurrentDirectory = Application.StartupPath
                ' The third argument makes Shell wait until the helper exits before the form goes
                ' on loading.
                Shell("""" & Application.StartupPath & "\FSRegX.exe"" """ & Application.StartupPath & """", AppWinStyle.NormalFocus, True)
            End If
        Catch ex As Exception : End Try

        Me.Size = My.Settings.FormSize
        If My.Settings.Max = True Then Me.WindowState = FormWindowState.Maximized

        lblStatus.Text = My.Application.Info.Copyright
        If My.Settings.RandomColours = True Then
            Dim rndColour As New Random()
            Dim intRnd As Integer = Nothing
            ' Next(1, 11) returns 1 to 10, and each value takes the colour of one of the ten
            ' sample buttons on the settings form.
            intRnd = rndColour.Next(1, 11)
            ' GoTo skips the remaining tests once a colour is picked. Every value from 1 to 10
            ' matches one line, so a colour is always set.
            If intRnd = 1 Then My.Settings.BackColor = fSettings.bc1.BackColor : GoTo final
            If intRnd = 2 Then My.Settings.BackColor = fSettings.bc2.BackColor : GoTo final
            If intRnd = 3 Then My.Settings.BackColor = fSettings.bc3.BackColor : GoTo final
            If intRnd = 4 Then My.Settings.BackColor = fSettings.bc4.BackColor : GoTo final
            If intRnd = 5 Then My.Settings.BackColor = fSettings.bc5.BackColor : GoTo final
            If intRnd = 6 Then My.Settings.BackColor = fSettings.bc6.BackColor : GoTo final
            If intRnd = 7 Then My.Settings.BackColor = fSettings.bc7.BackColor : GoTo final
            If intRnd = 8 Then My.Settings.BackColor = fSettings.bc8.BackColor : GoTo final
            If intRnd = 9 Then My.Settings.BackColor = fSettings.bc9.BackColor : GoTo final
            If intRnd = 10 Then My.Settings.BackColor = fSettings.bc10.BackColor : GoTo final

        End If

final:
        ' The settings, Show hidden files among them, are loaded before the folder is listed.
        bLoadSettings_Click(sender, e)
        'Commandline
        For Each result As String In My.Application.CommandLineArgs
            ' Each argument overwrites the one before, so only the last argument counts.
            args = result
            ' A three-character argument such as C:" becomes C:\, which turns a quoted drive root
            ' back into a path.
            If args.Length = 3 Then args = result.Replace(Chr(34), Chr(92))
        Next

        ' With no arguments, args is never assigned, so it is Nothing. An empty argument compares
        ' equal to Nothing as well.
        If args = Nothing Then
            If My.Settings.ShowTips = True Then
                fWhatsNew.Show()
            ElseIf My.Settings.ShowWhatsNew = True Then
                fWhatsNew.TabC.SelectedIndex = 1
                fWhatsNew.Show()
            End If
            bDrives_Click(sender, e)
            ' Count compared with Nothing is a test for zero, so a refresh runs when no hard drive
            ' button was made.
            If PanelHard.Controls.Count = Nothing Then BRefresh_Click(sender, e)
        Else
            ' The text "computer" in any letter case, or an existing folder or file, is opened in
            ' the window.
            If args.ToLower = "computer" Or My.Computer.FileSystem.DirectoryExists(args) Or My.Computer.FileSystem.FileExists(args) Then
                cmbAdd.Text = args
                bGo_Click(sender, e)
                cmbAdd_TextChanged(sender, e)
            ElseIf args = "::{20D04FE0-3AEA-1069-A2D8-08002B30309D}" Then
                bDrives_Click(sender, e)
                If PanelHard.Controls.Count = Nothing Then BRefresh_Click(sender, e)
            Else
                ' Any other argument is passed to explorer, and End closes this program straight
                ' away without closing the form.
                Shell("explorer " & args, AppWinStyle.NormalFocus)
                End
            End If
        End If
        tmrStartup.Start()
        tmrFocus.Start()

        'Controls
        BBack.Enabled = False
        ' This assumes the size list already has at least one item.
        cmbFileSize.SelectedIndex = 0

    End Sub

    ''' <summary>
    ''' Mono has no ClickOnce deployment type, and a method that names it fails as a whole before
    ''' any line of it runs; named here alone, the error comes at the call, inside fMain_Load's Try.
    ''' </summary>
    Private Function IsFirstRun() As Boolean
        Return My.Application.Deployment.IsFirstRun
    End Function

    Friend Sub bDrives_Click(sender As System.Object, e As System.EventArgs) Handles bDrives.Click
        ' Switching to the drive view also clears multi-selection and disables going up, because
        ' there is no parent level.
        tabInfo.SelectedIndex = 2
        MultiSelected = False
        bUp.Enabled = False
        tmrThumb.Stop()

        ' "Computer" in cmbAdd.Tag tells the item and keyboard handlers to use PanelHard, and the
        ' end of this method also puts it in the address box.
        cmbAdd.Tag = "Computer"

        ' Each control is late bound here, so Visible is set without a cast.
        For Each ctrl In TabPageSearch.Controls

            ctrl.visible = False

        Next

        SplitDrives.Visible = True
        PanelHard.Controls.Clear()
        PanelRem.Controls.Clear()
        PanelHard.Focus()

        'Floppy Drives
        For Each result As Char In My.Settings.FloppyList
            Dim Btn As New Button
            Dim FTitle As String
            Btn.Tag = result & ":\"
            Btn.Width = 250
            Btn.Height = 52
            Btn.Font = lFontsample.Font
            Btn.TextAlign = ContentAlignment.TopLeft
            Btn.Cursor = System.Windows.Forms.Cursors.Hand
            Btn.FlatStyle = FlatStyle.Flat
            Btn.FlatAppearance.BorderSize = 0
            Btn.FlatAppearance.MouseDownBackColor = Color.LightGray
            Btn.FlatAppearance.MouseDownBackColor = Color.Gray
            Btn.BackgroundImageLayout = ImageLayout.None
            ' The leading spaces push the text to the right of the icon, which is drawn at the top
            ' left. Letters other than A or B leave FTitle as Nothing, so their buttons have no
            ' text.
            If result.ToString = "A" Then
                FTitle = "                3.5 Floppy (A)"
                Btn.BackgroundImage = My.Resources.Floppy_Disk_Drive
            ElseIf result.ToString = "B" Then
                FTitle = "                5.25 Floppy (B)"
                Btn.BackgroundImage = My.Resources.Floppy_525_DiskDrive
            Else
            End If
            AddHandler Btn.Click, AddressOf item_select
            AddHandler Btn.Enter, AddressOf item_enter
            AddHandler Btn.Leave, AddressOf item_leave
            AddHandler Btn.MouseLeave, AddressOf mouse_leave
            AddHandler Btn.MouseEnter, AddressOf mouse_enter
            AddHandler Btn.MouseUp, AddressOf mouseDrive_up
            Btn.Text = FTitle
            Btn.Name = result & ":\"
            Btn.Tag = result & ":\"
            PanelRem.Controls.Add(Btn)
        Next

        'Drives
        cmbAdd.Items.Clear()
        For Each result As Char In My.Settings.DriveList
            Dim drive As DriveInfo = My.Computer.FileSystem.GetDriveInfo(result)
            Dim btn As New Button
            Dim Stitle As String
            Dim DriveTitle As String
            Dim Ftitle2 As String
            btn.Tag = drive.Name
            btn.Width = 250
            btn.Height = 52
            btn.Font = lFontsample.Font
            btn.TextAlign = ContentAlignment.TopLeft
            btn.FlatStyle = FlatStyle.Flat
            btn.FlatAppearance.BorderSize = 0
            btn.FlatAppearance.MouseDownBackColor = Color.LightGray
            btn.FlatAppearance.MouseDownBackColor = Color.Gray
            ' Remove(2, 1) drops the backslash from a name such as C:\, giving (C:) as the title.
            Stitle = "                (" & drive.Name.Remove(2, 1) & ")"
            btn.BackgroundImageLayout = ImageLayout.None
            ' Drives that aren't ready get only the letter title and no space bar.
            If drive.IsReady Then
                Dim DriveSpace As New PictureBox
                ' The bar's frame is 185 pixels wide, and the fill inside it has 183 pixels to
                ' use.
                DriveSpace.Width = btn.Width - 65
                DriveSpace.Height = 10
                DriveSpace.Left = 55
                DriveSpace.Top = 19
                DriveSpace.BackColor = Color.Black
                DriveSpace.BackColor = Color.DimGray
                DriveSpace.BorderStyle = BorderStyle.FixedSingle
                DriveSpace.Enabled = False
                Dim Drivebar As New PictureBox
                Drivebar.BackColor = Color.GreenYellow
                Drivebar.BackgroundImageLayout = ImageLayout.Stretch
                Drivebar.BackgroundImage = My.Resources.GreenBack
                Drivebar.BorderStyle = BorderStyle.FixedSingle
                Drivebar.Height = DriveSpace.Height - 4
                Drivebar.Top = 1
                Drivebar.Left = 1
                DriveSpace.Controls.Add(Drivebar)
                btn.Controls.Add(DriveSpace)
                Stitle = drive.Name.Remove(2, 1)
                Stitle = "                " & drive.VolumeLabel & " (" & Stitle & ")"
                ' The raw byte count goes into lSize before bSize_Click runs. The text is read
                ' back afterwards for the title, first the total and then the free space.
                lSize.Text = drive.TotalSize
                bSize_Click(sender, e)
                DriveTitle = "               Total : " & lSize.Text
                lSize.Text = drive.AvailableFreeSpace
                bSize_Click(sender, e)
                Try
                    ' The fill is the used part of the inner width. With 100 GB total and 25 GB
                    ' free, 183 / 100 × 75 gives 137.25, stored as a width of 137. A zero total
                    ' gives a value that can't become a width, so the bar is hidden.
                    Drivebar.Width = CInt(DriveSpace.Width - 2) / drive.TotalSize * (drive.TotalSize - drive.AvailableFreeSpace)
                Catch ex As Exception
                    DriveSpace.Visible = False
                End Try
                ' RedValue is a percentage of the inner width: at 90, a fill over 164.7 pixels
                ' turns red.
                If Drivebar.Width > (DriveSpace.Width - 2) * (My.Settings.RedValue / 100) Then Drivebar.BackColor = Color.Red : Drivebar.BackgroundImage = My.Resources.RedBack
                Ftitle2 = "Free : " & lSize.Text
                ' The title has three lines: name and letter, a blank line, then total and free
                ' space.
                Stitle = Stitle & vbCrLf & vbCrLf & DriveTitle & "          " & Ftitle2
                ' This second test uses a fixed 80 percent. So the bar turns red past whichever of
                ' RedValue and 80 percent is lower.
                If Drivebar.Width > (DriveSpace.Width - 2) * 0.8 Then Drivebar.BackColor = Color.Red : Drivebar.BackgroundImage = My.Resources.RedBack
            End If
            AddHandler btn.Click, AddressOf item_select
            AddHandler btn.Enter, AddressOf item_enter
            AddHandler btn.Leave, AddressOf item_leave
            AddHandler btn.MouseLeave, AddressOf mouse_leave
            AddHandler btn.MouseEnter, AddressOf mouse_enter
            AddHandler btn.MouseUp, AddressOf mouseDrive_up

            ' Fixed and network drives go to PanelHard, and CD and removable drives go to
            ' PanelRem. Other drive types get no button but are still added to the address list.
            If drive.DriveType = DriveType.Fixed Or drive.DriveType = DriveType.Network Then
                btn.Text = Stitle
                btn.Name = drive.Name
                btn.BackgroundImage = My.Resources.Hard_Drive
                PanelHard.Controls.Add(btn)
            ElseIf drive.DriveType = DriveType.CDRom Then
                Dim Stitle3 As String = "                CD/DVD Rom (" & drive.Name.Remove(2, 1) & ")"
                btn.Text = Stitle
                ' A CD drive with no disc shows a generic title in place of the volume label.
                If drive.IsReady = False Then btn.Text = Stitle3
                btn.Name = drive.Name
                btn.BackgroundImage = My.Resources.CD_DVD
                PanelRem.Controls.Add(btn)
                'CDROM Autorun
                Try
                    ' The autorun file is read line by line. The loop reads one line before it
                    ' first checks EndOfStream.
                    If drive.IsReady = True And My.Computer.FileSystem.FileExists(drive.Name & "autorun.inf") = True Then
                        btn.Text = Stitle
                        Using SR As New StreamReader(drive.Name & "autorun.inf")
                            Dim eof = False
                            Do Until eof = True
                                Dim odd = SR.ReadLine
                                Dim Sfile As String
                                ' A line containing "open" takes the text after "=" as the
                                ' program. For open=setup.exe on D:\, Name becomes D:\ and Tag
                                ' becomes D:\setup.exe, so running the item starts that program.
                                If odd.ToLower.Contains("open") Then
                                    Sfile = odd.Remove(0, odd.IndexOf("=") + 1)
                                    btn.Name = btn.Tag
                                    btn.Tag = drive.Name & Sfile
                                ElseIf odd.ToLower.Contains("icon") Then
                                    Sfile = odd.Remove(0, odd.IndexOf("=") + 1)
                                    Try
                                        ' For icon=app.ico,0 this keeps app.ico. Without a comma,
                                        ' IndexOf gives -1 and Remove throws, and the exception is
                                        ' ignored, so the whole value is kept.
                                        Sfile = Sfile.Remove(Sfile.IndexOf(","), Sfile.Length - Sfile.IndexOf(","))
                                    Catch ex As Exception
                                    End Try
                                    Dim df As New Icon(My.Resources.OK, 3, 3)
                                    df = Icon.ExtractAssociatedIcon(drive.Name & Sfile)
                                    btn.BackgroundImage = df.ToBitmap
                                End If
                                eof = SR.EndOfStream

                            Loop
                        End Using
                    End If
                Catch ex As Exception
                    ' Disposing the default instance first makes the next access create a new
                    ' dialog, which then shows the error text.
                    fMessege.Dispose()
                    fMessege.Lmessage.Text = ex.Message
                    fMessege.ShowDialog()
                End Try
            ElseIf drive.DriveType = DriveType.Removable Then
                btn.BackgroundImage = My.Resources.PenDrive
                btn.Text = Stitle
                btn.Name = drive.Name
                PanelRem.Controls.Add(btn)
            End If
            cmbAdd.Items.Add(drive.Name)
            ' The panel is repainted after each drive, so buttons appear one by one while slow
            ' drives are queried.
            SplitDrives.Refresh()

        Next
        'EndDrives
        cmbAdd.Text = cmbAdd.Tag.ToString
        SplitDrives.BringToFront()
        bPerLine_Click(sender, e)
        Me.Icon = My.Resources.Comicon
        tmrFocus.Start()
        tmrGetInfo.Stop()
    End Sub

End Class
