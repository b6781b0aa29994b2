' Shows a location on disk as a panel of flat buttons for its subfolders and files, keeps back and
' forward history, and sets the window title and icon to match. cmbAdd.Tag holds the current
' location: the navigation handlers set it and then call bFolder_Click or bDrives_Click, which
' read it. ListBack and ListForward are stacks with the newest entry at index 0. Going somewhere
' new pushes the old Tag onto ListBack and clears ListForward. After a folder loads, tmrThumb can
' find image files, switch every button to thumbnail size and start tmrLoadThumb.
Imports System.IO
Imports Microsoft.Win32
Imports System.ComponentModel
Imports System.Security.Cryptography
Imports System.Math
Partial Public Class fMain
    Inherits System.Windows.Forms.Form


#Region "Subs&Events"

#Region "Button Clicks"
    ''' <summary>
    ''' Converts the number in lSize to Double and rewrites it in Bytes, KB, MB or GB, using the
    ''' largest unit whose threshold it reaches, and cuts the digits to their first five characters.
    ''' For example, 1536 becomes 1.5, shown as "1.5 KB", and 1500000 becomes 1.4305114746..., shown
    ''' as "1.430 MB".
    ''' </summary>
    Private Sub bSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSize.Click
        Dim tmpSize As Double = lSize.Text
        If tmpSize < 1024 Then
            lSize.Text = tmpSize.ToString()
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " Bytes"
            Else
                lSize.Text = lSize.Text & " Bytes"
            End If
        Else
            If tmpSize < 1024 * 1024 Then
                tmpSize = tmpSize / 1024
                lSize.Text = tmpSize.ToString()
                If lSize.Text.Length > 5 Then
                    lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " KB"
                Else
                    lSize.Text = lSize.Text & " KB"
                End If
            Else
                ' 1024 * 1024 * 1024 is 1073741824, which still fits in Integer.
                If tmpSize < 1024 * 1024 * 1024 Then
                    tmpSize = tmpSize / (1024 * 1024)
                    lSize.Text = tmpSize.ToString()
                    If lSize.Text.Length > 5 Then
                        lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " MB"
                    Else
                        lSize.Text = lSize.Text & " MB"
                    End If
                Else
                    tmpSize = tmpSize / (1024 * 1024 * 1024)
                    lSize.Text = tmpSize.ToString()
                    If lSize.Text.Length > 5 Then
                        ' A gigabyte count can have more than five digits before the point. When
                        ' the decimal point sits at index 5 or later, everything from the point
                        ' onward is dropped instead, so 123456.78 shows as "123456 GB".
                        If lSize.Text.IndexOf(".") < 5 Then
                            lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " GB"
                        Else
                            lSize.Text = lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) & " GB"
                        End If
                    Else
                        lSize.Text = lSize.Text & " GB"
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads the folder in cmbAdd.Tag into PanelFolder as one button per subfolder, then one per
    ''' file, each holding its full path in Tag. IO and access errors show a message and bring the
    ''' drive view back. Other errors are swallowed. In every case the panel is shown again, laid
    ''' out by bPerLine_Click and synced with the tree view.
    ''' </summary>
    Private Sub bFolder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFolder.Click

#Region "HideTextboxes"
        ' Every control on the search tab is set visible again.
        For Each txtBox As Object In TabPageSearch.Controls
            txtBox.visible = True
        Next
#End Region

        ' Work still running on the previous listing is stopped first. ListItem, which
        ' tmrThumb_Tick fills with panel indexes, is cleared because those indexes pointed into
        ' the old panel.
        MultiSelected = False
        SplitDrives.Visible = False
        tmrGetInfo.Stop()
        tmrLoadThumb.Stop()
        tmrThumb.Stop()
        pPro.Visible = False
        pPro.Value = 0
        BackgroundWorker.CancelAsync()
        ListItem.Items.Clear()
        PanelFolder.Visible = False
        Me.UseWaitCursor = True
        Dim sFolder As String = Me.cmbAdd.Tag.ToString
        bUp.Enabled = True
        ' Back is enabled only when ListBack holds entries.
        If Not ListBack.Items.Count = 0 Then
            BBack.Enabled = True
        Else
            BBack.Enabled = False
        End If
        pPro.Visible = True
        pPro.Value = 0
        ProText.Text = "Loading folders..."
        ProText.Visible = True
        ProText.Refresh()
        ' Looks in the target's "Folder settings" subfolder: background.jpg is preferred over
        ' background.bmp and is handed to picTest by path. If neither exists, the panel background
        ' is cleared.
        If chkBackground.Checked Then
            If My.Computer.FileSystem.FileExists(cmbAdd.Tag.ToString & "\Folder settings\background.jpg") Then
                picTest.ImageLocation = cmbAdd.Tag.ToString & "\Folder settings\background.jpg"
            Else
                If My.Computer.FileSystem.FileExists(cmbAdd.Tag.ToString & "\Folder settings\background.bmp") Then
                    picTest.ImageLocation = cmbAdd.Tag.ToString & "\Folder settings\background.bmp"
                Else
                    PanelFolder.BackgroundImage = (Nothing)
                End If
            End If
        End If

        Try
            ' The maximum counts every subfolder and file, hidden ones included. Each loop pass
            ' below adds one to Value even when a hidden entry is not added, so Value ends exactly
            ' at Maximum. The same count picks the layout: above 50 entries, buttons are 180x25
            ' with small icons.
            pPro.Maximum = My.Computer.FileSystem.GetDirectories(sFolder).Count + My.Computer.FileSystem.GetFiles(sFolder).Count

            PanelFolder.Controls.Clear()
            Dim fDirectory As String
            For Each fDirectory In My.Computer.FileSystem.GetDirectories(sFolder)
                Dim newMenu As New Button
                Dim folderFullName As String = My.Computer.FileSystem.GetFileInfo(fDirectory).FullName
                Dim folderName As String = My.Computer.FileSystem.GetFileInfo(fDirectory).Name

                ' tmrThumb_Tick reads this full path back to test the extension.
                newMenu.Tag = folderFullName

                newMenu.Width = 150
                newMenu.Height = 52

                newMenu.Font = My.Settings.ItemFont

                newMenu.FlatStyle = FlatStyle.Flat
                newMenu.FlatAppearance.BorderSize = 0
                newMenu.FlatAppearance.BorderColor = Color.Black
                newMenu.FlatAppearance.MouseDownBackColor = Color.LightGray
                newMenu.FlatAppearance.MouseDownBackColor = Color.Gray
                newMenu.Text = folderName
                ' A name longer than 18 characters also gets a tooltip with the full name.
                If folderName.Length > 18 Then
                    ToolTip.SetToolTip(newMenu, folderName)
                End If

                AddHandler newMenu.Click, AddressOf item_select
                AddHandler newMenu.Enter, AddressOf item_enter
                AddHandler newMenu.Leave, AddressOf item_leave
                AddHandler newMenu.MouseLeave, AddressOf mouse_leave
                AddHandler newMenu.MouseEnter, AddressOf mouse_enter
                ' Folders get mouseFold_up and files get mouseFile_up; the other handlers are
                ' shared.
                AddHandler newMenu.MouseUp, AddressOf mouseFold_up
                AddHandler newMenu.MouseMove, AddressOf mouse_move

                newMenu.TextAlign = ContentAlignment.MiddleLeft
                newMenu.ImageAlign = ContentAlignment.TopLeft

                newMenu.TextImageRelation = TextImageRelation.ImageBeforeText

                ' A custom icon.ico in "Folder settings" wins. Otherwise Desktop.ini is scanned.
                ' "/none" stays when no icon line is found, and any icon path that fails to load
                ' falls back to a built-in image below.
                Dim sIcon As String = "/none"
                If My.Computer.FileSystem.FileExists(fDirectory & "\Folder settings\icon.ico") Then

                    sIcon = fDirectory & "\Folder settings\icon.ico"
                Else
                    If My.Computer.FileSystem.FileExists(fDirectory & "\Desktop.ini") Then
                        Try
                            ' In each line, a case-insensitive "iconindex" prefix keeps the text
                            ' after the tenth character, past "iconindex=". An "iconresource"
                            ' prefix keeps the text after the first comma, and later matches
                            ' overwrite earlier ones. Remove throws on a line too short for the
                            ' prefix being tested (under 9 characters, or under 12 when the line
                            ' is not iconindex) and on the Nothing from an empty file. The empty
                            ' Catch then ends the scan with whatever sIcon already held.
                            Using sr As New StreamReader(fDirectory & "\Desktop.ini")
                                Dim eof As Boolean = False
                                Do While eof = False
                                    Dim lastLine As String = sr.ReadLine
                                    If lastLine.Remove(9, lastLine.Length - 9).ToLower = "iconindex" Then
                                        sIcon = lastLine.Remove(0, 10)
                                    ElseIf lastLine.Remove(12, lastLine.Length - 12).ToLower = "iconresource" Then
                                        Dim k As Integer = lastLine.IndexOf(",")
                                        sIcon = lastLine.Remove(0, k + 1)
                                    End If
                                    eof = sr.EndOfStream
                                Loop
                            End Using

                        Catch ex As Exception
                        End Try
                        ' The value becomes a file name in the application's icons folder. For
                        ' example, "IconResource=shell32.dll,4" gives "4", then ...\icons\4.ico.
                        ' This runs whenever Desktop.ini exists, even when no line matched.
                        sIcon = My.Application.Info.DirectoryPath & "\icons\" & sIcon & ".ico"
                    End If
                End If
                ' More than 50 entries selects the compact list with 16x16 icons; otherwise
                ' buttons keep their 48x48 icons and the 150x52 size.
                If Me.pPro.Maximum > 50 Then
                    Try
                        newMenu.Image = (New Icon(sIcon, 16, 16)).ToBitmap
                    Catch ex As Exception
                        newMenu.Image = (My.Resources.Folder2)
                    End Try
                    newMenu.Width = 180
                    newMenu.Height = 25
                Else
                    Try
                        newMenu.Image = (New Icon(sIcon, 48, 48)).ToBitmap
                    Catch ex As Exception
                        newMenu.Image = (My.Resources.Folder_stuffed.ToBitmap)
                    End Try
                End If
                ' Hidden entries are added, drawn in light gray, only while the show-hidden-files
                ' menu item is checked.
                If (IO.File.GetAttributes(fDirectory) And FileAttributes.Hidden) = FileAttributes.Hidden Then
                    If ShowHiddenFilesToolStripMenuItem.Checked = True Then
                        newMenu.ForeColor = Color.LightGray
                        Me.PanelFolder.Controls.Add(newMenu)
                    End If
                Else
                    Me.PanelFolder.Controls.Add(newMenu)
                End If
                pPro.Value = pPro.Value + 1
                pPro.Refresh()
                PanelFolder.Refresh()

            Next
            ProText.Text = "Loading files..."
            ProText.Refresh()
            For Each fFile As String In My.Computer.FileSystem.GetFiles(sFolder)
                Dim newMenu As New Button
                Dim fileFullName As String = My.Computer.FileSystem.GetFileInfo(fFile).FullName
                Dim fileName As String = My.Computer.FileSystem.GetFileInfo(fFile).Name
                newMenu.Tag = fileFullName

                newMenu.Width = 150
                newMenu.Height = 52

                newMenu.Font = My.Settings.ItemFont

                newMenu.FlatStyle = FlatStyle.Flat
                newMenu.FlatAppearance.BorderSize = 0
                newMenu.FlatAppearance.BorderColor = Color.Black
                newMenu.FlatAppearance.MouseDownBackColor = Color.LightGray
                newMenu.FlatAppearance.MouseDownBackColor = Color.Gray
                If fileName.Length > 18 Then
                    ToolTip.SetToolTip(newMenu, fileName)
                End If
                newMenu.Text = fileName

                AddHandler newMenu.Click, AddressOf item_select
                AddHandler newMenu.Enter, AddressOf item_enter
                AddHandler newMenu.Leave, AddressOf item_leave
                AddHandler newMenu.MouseLeave, AddressOf mouse_leave
                AddHandler newMenu.MouseEnter, AddressOf mouse_enter
                AddHandler newMenu.MouseUp, AddressOf mouseFile_up
                AddHandler newMenu.MouseMove, AddressOf mouse_move

                newMenu.TextAlign = ContentAlignment.MiddleLeft
                newMenu.ImageAlign = ContentAlignment.TopLeft

                newMenu.TextImageRelation = TextImageRelation.ImageBeforeText
                Dim ico As Icon = New Icon(My.Resources.OK, 3, 3)
                ' ExtractAssociatedIcon returns the shell icon for the file's type. ToBitmap makes
                ' a separate bitmap, which stays usable after the Icon is disposed.
                ico = System.Drawing.Icon.ExtractAssociatedIcon(fFile)
                Dim bit As Image = ico.ToBitmap()
                ico.Dispose()

                If Me.pPro.Maximum > 50 Then
                    newMenu.Width = 180
                    newMenu.Height = 25
                    ' In compact mode the icon is scaled to 18x18.
                    bit = bit.GetThumbnailImage(18, 18, Nothing, New IntPtr(1))
                End If
                newMenu.Image = bit

                If (IO.File.GetAttributes(fFile) And FileAttributes.Hidden) = FileAttributes.Hidden Then
                    If ShowHiddenFilesToolStripMenuItem.Checked = True Then
                        newMenu.ForeColor = Color.LightGray
                        Me.PanelFolder.Controls.Add(newMenu)

                    End If
                Else
                    Me.PanelFolder.Controls.Add(newMenu)

                End If

                PanelFolder.Refresh()
                pPro.Value = pPro.Value + 1
                pPro.Refresh()
            Next
            ' The box text is synced to the loaded path only on success. After an exception it
            ' keeps what was typed.
            cmbAdd.Text = Me.cmbAdd.Tag.ToString
            PanelFolder.BringToFront()

            ' tot counts the buttons actually added, so hidden entries are left out while they are
            ' not shown.
            tot = PanelFolder.Controls.Count
            passed = 0
            ' thumb is cleared so that tmrThumb_Tick sets it only if it finds an image.
            If chkThumb.Checked = True Then
                thumb = False
                tmrThumb.Start()
            End If

        Catch ex As Exception When TypeOf ex Is System.IO.IOException Or TypeOf ex Is UnauthorizedAccessException
            ' Disposing the default instance first makes the next reference to fMessege create a
            ' fresh form for the dialog.
            fMessege.Dispose()
            fMessege.Lmessage.Text = ex.Message
            fMessege.ShowDialog()
            ' SplitDrives was hidden at the start and is shown again after a failed listing.
            SplitDrives.Visible = True
        Catch ex As Exception
        End Try
        PanelFolder.Visible = True
        Me.UseWaitCursor = False
        Me.pPro.Visible = False
        ProText.Visible = False
        Me.bPerLine_Click(sender, e)
        ' On the tree tab (index 1), root nodes whose FullPath equals the folder are scrolled into
        ' view and expanded. Only the top level of dtvwDirectory.Nodes is compared.
        If tabInfo.SelectedIndex = 1 Then
            Dim folderPath As String = Me.cmbAdd.Tag.ToString
            For Each oNode As TreeNode In dtvwDirectory.Nodes

                Dim tmpStr As String = oNode.FullPath

                Try
                    tmpStr = tmpStr.Remove(3, 0)
                Catch ex As Exception

                End Try
                If tmpStr = folderPath Then
                    oNode.EnsureVisible()
                    oNode.Expand()
                End If
            Next
        End If
        Me.selectedItem = Me.cmbAdd.Tag.ToString
        PanelInfo.Visible = False
    End Sub

    ''' <summary>
    ''' Acts as a one-shot: the timer stops on its first tick after each Start.
    ''' </summary>
    Private Sub tmrDouble_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrDouble.Tick
        tmrDouble.Stop()
    End Sub

    ''' <summary>
    ''' Navigates to the typed text. Forward history is cleared and the current location is pushed
    ''' onto ListBack before Tag takes the new text. "computer" in any case opens the drive view. An
    ''' existing file loads its parent folder and then opens the file through its shell association.
    ''' Anything else is loaded as a folder.
    ''' </summary>
    Private Sub bGo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bGo.Click
        Try
            Me.ListForward.Items.Clear()
            Me.BForward.Enabled = False
            Me.ListBack.Items.Insert(0, Me.cmbAdd.Tag.ToString)
            Me.cmbAdd.Tag = Me.cmbAdd.Text
            If cmbAdd.Text.ToLower = "computer" Then
                bDrives_Click(sender, e)
            ElseIf My.Computer.FileSystem.FileExists(Me.cmbAdd.Tag.ToString) Then
                ' The file path is saved before Tag is replaced by its parent. For example,
                ' C:\Docs\a.txt loads C:\Docs and then opens a.txt.
                Dim selectedFileName As String = Me.cmbAdd.Tag.ToString
                Me.cmbAdd.Tag = My.Computer.FileSystem.GetParentPath(Me.cmbAdd.Tag.ToString)
                bFolder_Click(sender, e)
                Process.Start(selectedFileName)
            Else
                bFolder_Click(sender, e)
            End If
            ' The title follows the new Tag; the box's TextChanged ran with the old one.
            cmbAdd_TextChanged(sender, e)
            tmrFocus.Start()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' While the box has focus, Enter triggers bGo through AcceptButton. Losing focus removes it,
    ''' so Enter elsewhere does not navigate. backspace is False only while the box is focused.
    ''' </summary>
    Private Sub cmbAdd_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAdd.GotFocus
        Me.AcceptButton = bGo
        backspace = False
    End Sub

    Private Sub cmbAdd_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmbAdd.LostFocus
        Me.AcceptButton = Nothing
        backspace = True
    End Sub

#End Region

    ''' <summary>
    ''' A dropdown pick navigates to the chosen entry. History is written only while the box has
    ''' focus, so selection changes made while it is unfocused reload without adding a back entry.
    ''' Unlike bGo_Click, the text is never checked for being a file.
    ''' </summary>
    Private Sub cmbAdd_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAdd.SelectedIndexChanged
        Try
            If cmbAdd.Focused Then
                ListForward.Items.Clear()
                BForward.Enabled = False
                ListBack.Items.Insert(0, cmbAdd.Tag.ToString)
            End If
            cmbAdd.Tag = cmbAdd.Text
            If cmbAdd.Text.ToLower = "computer" Then
                bDrives_Click(sender, e)
            Else
                bFolder_Click(sender, e)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Goes to the parent of the current location after pushing it onto ListBack. A three-character
    ''' Tag such as "C:\" counts as a drive root, so Up from a root opens the drive view instead.
    ''' Forward history is cleared in both branches.
    ''' </summary>
    Private Sub bUp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bUp.Click
        Me.ListBack.Items.Insert(0, cmbAdd.Tag.ToString)
        If Me.cmbAdd.Tag.ToString.Length = 3 Then
            Me.ListForward.Items.Clear()
            bDrives_Click(sender, e)
            Me.SplitDrives.Focus()
        Else
            Try
                ' For example, GetParentPath("C:\Docs\Work") gives "C:\Docs".
                Dim newPath As String = My.Computer.FileSystem.GetParentPath(Me.cmbAdd.Tag.ToString)

                Me.cmbAdd.Tag = newPath
                Me.ListForward.Items.Clear()
                bFolder_Click(sender, e)

                Me.PanelFolder.Focus()

            Catch ex As Exception

            End Try
        End If
        Me.tmrFocus.Start()
    End Sub

    ''' <summary>
    ''' Runs once per start because it stops itself. A button whose Tag ends in jpg, jpeg, bmp, png,
    ''' gif, emf, tiff or wmf (any case) has its panel index queued in ListItem and sets thumb. If
    ''' at least one matched, tmrLoadThumb is started and every button, image or not, is resized to
    ''' ThumbSize with the image centred above the text. The panel is then laid out again.
    ''' </summary>
    Private Sub tmrThumb_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrThumb.Tick
        tmrThumb.Stop()
        Dim i As Integer = 0
        For Each oItem As Object In Me.PanelFolder.Controls
            If My.Computer.FileSystem.GetFileInfo(oItem.Tag.ToString).Extension.ToLower = ".jpg" Or My.Computer.FileSystem.GetFileInfo(oItem.Tag.ToString).Extension.ToLower = ".bmp" Or My.Computer.FileSystem.GetFileInfo(oItem.Tag.ToString).Extension.ToLower = ".jpeg" Or My.Computer.FileSystem.GetFileInfo(oItem.Tag.ToString).Extension.ToLower = ".png" Or My.Computer.FileSystem.GetFileInfo(oItem.Tag.ToString).Extension.ToLower = ".gif" Or My.Computer.FileSystem.GetFileInfo(oItem.Tag.ToString).Extension.ToLower = ".emf" Or My.Computer.FileSystem.GetFileInfo(oItem.Tag.ToString).Extension.ToLower = ".tiff" Or My.Computer.FileSystem.GetFileInfo(oItem.Tag.ToString).Extension.ToLower = ".wmf" Then
                thumb = True
                ListItem.Items.Add(Me.PanelFolder.Controls.IndexOf(oItem))
            End If
            i = i + 1
        Next
        If thumb = True Then
            tmrLoadThumb.Start()
            pPro.Value = 0
            pPro.Visible = True
            ProText.Visible = True
            ProText.Text = "Resizing items..."
            ProText.Refresh()
            ' The cast to Button holds because bFolder_Click adds only Buttons to PanelFolder.
            ' pPro.Maximum still holds the entry count set by bFolder_Click, which is at least the
            ' button count, so Value stays within range.
            For Each oItem As Button In Me.PanelFolder.Controls

                oItem.BackgroundImageLayout = ImageLayout.Zoom
                oItem.TextAlign = ContentAlignment.BottomCenter
                oItem.FlatAppearance.BorderColor = Color.Black
                oItem.ImageAlign = ContentAlignment.TopCenter
                oItem.TextImageRelation = TextImageRelation.ImageAboveText
                oItem.ImageAlign = ContentAlignment.MiddleCenter
                oItem.Size = My.Settings.ThumbSize

                PanelFolder.Refresh()
                pPro.Value = pPro.Value + 1
                pPro.Refresh()
            Next
            bPerLine_Click(sender, e)
            pPro.Visible = False
            ProText.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Sets the title and icon from Tag, not from the typed Text. An exact "Computer" shows the
    ''' computer icon. A Tag of up to three characters is treated as a drive, and a drive that is
    ''' not ready leaves the title and icon unchanged. Longer paths show their last segment with the
    ''' folder icon. Any exception falls back to the computer title and keeps the current icon.
    ''' </summary>
    Private Sub cmbAdd_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbAdd.TextChanged
        Try
            If Me.cmbAdd.Tag.ToString = "Computer" Then
                Me.Icon = My.Resources.Comicon
                Me.Text = "Computer : Alrotro FileScout"
            Else
                If Me.cmbAdd.Tag.ToString.Length <= 3 Then
                    If My.Computer.FileSystem.GetDriveInfo(Me.cmbAdd.Tag.ToString).IsReady Then
                        ' Remove(2, 1) drops the backslash, so "C:\" is shown as "(C:)" after the
                        ' volume label.
                        Me.Text = My.Computer.FileSystem.GetDriveInfo(Me.cmbAdd.Tag.ToString).VolumeLabel & " (" & Me.cmbAdd.Tag.ToString.Remove(2, 1) & ") : Alrotro FileScout"
                        Me.Icon = My.Resources.HardIcon
                        If My.Computer.FileSystem.GetDriveInfo(Me.cmbAdd.Tag.ToString).DriveType = DriveType.CDRom Then
                            Me.Icon = My.Resources.DVD_Icon
                        End If
                    End If
                Else
                    Me.Text = My.Computer.FileSystem.GetFileInfo(Me.cmbAdd.Tag).Name & " : Alrotro FileScout"
                    Me.Icon = My.Resources.Folder_stuffed
                End If
            End If
        Catch
            Me.Text = "Computer : Alrotro FileScout"
        End Try
    End Sub

    ''' <summary>
    ''' Pops the newest ListBack entry and pushes the current location onto ListForward. It needs
    ''' ListBack to be non-empty; bFolder_Click and the check below disable BBack when it is empty.
    ''' </summary>
    Private Sub BBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BBack.Click
        Me.ListForward.Items.Insert(0, Me.cmbAdd.Tag.ToString)
        ' Tag is set before Text, so the TextChanged handler that fires on the Text assignment
        ' already sees the new location.
        Me.cmbAdd.Tag = Me.ListBack.Items.Item(0).ToString
        Me.cmbAdd.Text = Me.cmbAdd.Tag.ToString
        Me.ListBack.Items.RemoveAt(0)
        If Me.cmbAdd.Text.ToLower = "computer" Then
            bDrives_Click(sender, e)
        Else
            bFolder_Click(sender, e)
        End If
        Me.BForward.Enabled = True
        If Me.ListBack.Items.Count = 0 Then
            Me.BBack.Enabled = False
        End If
        tmrFocus.Start()
    End Sub

    ''' <summary>
    ''' In the computer view, re-reads the drives into settings first. It then reloads through
    ''' bGo_Click and removes the history entry that bGo_Click pushes.
    ''' </summary>
    Friend Overloads Sub BRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BRefresh.Click
        If cmbAdd.Tag.ToString.ToLower = "computer" Then
            Dim nr As String = ""
            Dim fl As String = ""
            ' Letters follow GetDrives order. For example, C fixed, D CD-ROM, E removable and
            ' ready, and F removable but not ready give DriveList "CDE". A and B always go into
            ' FloppyList, whatever their type or readiness, and also into DriveList when their
            ' type matches.
            For Each DrI As DriveInfo In DriveInfo.GetDrives
                ' Only drives named by a letter, such as C:\, are listed; a mount point such as /
                ' has none.
                If Not Char.IsLetter(DrI.Name(0)) Then Continue For
                If DrI.Name(0) = "A" Then
                    fl = fl & "A"
                End If
                If DrI.Name(0) = "B" Then
                    fl = fl & "B"
                End If
                If DrI.DriveType = DriveType.Fixed Or DrI.DriveType = DriveType.Network Then
                    nr = nr & DrI.Name(0)
                End If
                If DrI.DriveType = DriveType.CDRom Then
                    nr = nr & DrI.Name(0)
                End If

                If DrI.DriveType = DriveType.Removable And DrI.IsReady Then
                    nr = nr & DrI.Name(0)
                End If
            Next
            My.Settings.DriveList = nr
            My.Settings.FloppyList = fl
            My.Settings.Save()
        End If

        ' Text is reset to Tag so that bGo_Click reloads the current location rather than whatever
        ' was typed. bGo_Click also clears ListForward, so a refresh drops forward history.
        cmbAdd.Text = cmbAdd.Tag.ToString
        bGo_Click(sender, e)
        Try
            ' Removes the copy of the current location that bGo_Click just pushed, so a refresh
            ' adds no back entry. The Try covers an empty list.
            ListBack.Items.RemoveAt(0)
        Catch ex As Exception

        End Try
        If ListBack.Items.Count = 0 Then BBack.Enabled = False


    End Sub

#End Region

End Class
