' Runs the file browser's toolbar, thumbnail loading, selection, favourite and recent lists, and
' startup icons. cmbAdd.Tag holds the current location, while ListBack and ListForward hold
' history paths with the newest at index 0; navigation changes these, then calls bDrives_Click or
' bFolder_Click to show the place. Thumbnails are made in a chain: tmrLoadThumb starts the worker,
' DoWork builds one image into the shared img and itemNo, and RunWorkerCompleted puts it on its
' tile, drops that index from ListItem and starts the worker again. Selection is marked by a
' DarkGray back colour with a 1-pixel border, which BSelAll_Click sets, bDeselect_Click clears and
' bCut_Click reads.
Imports System.IO
Imports Microsoft.VisualBasic.devices
Imports System.Collections.Specialized
Imports System.Drawing
Imports System.Security.Permissions
#Disable Warning BC42105 ' Function doesn't return a value on all code paths
Partial Public Class fMain
    Inherits System.Windows.Forms.Form

#Region " Toolbar Push Buttons "
    ''' <summary>
    ''' Moves one step forward: the current location goes to the front of the back list and the
    ''' first forward entry becomes current. ListForward must hold at least one entry, since Item(0)
    ''' is read before anything is checked.
    ''' </summary>
    Private Sub BForward_Click(sender As Object, e As System.EventArgs) Handles BForward.Click
        ListBack.Items.Insert(0, cmbAdd.Tag.ToString)
        cmbAdd.Tag = ListForward.Items.Item(0).ToString
        cmbAdd.Text = cmbAdd.Tag.ToString
        ListForward.Items.RemoveAt(0)
        ' The lowercase compare lets "Computer" and "computer" both open the drive view instead of
        ' a folder.
        If cmbAdd.Text.ToLower = "computer" Then
            bDrives_Click(sender, e)
        Else
            bFolder_Click(sender, e)
        End If
        ' The button is turned off once the forward list is empty, which keeps the Item(0) read
        ' above from running on an empty list.
        If ListForward.Items.Count = 0 Then
            BForward.Enabled = False
        End If
        tmrFocus.Start()
    End Sub

    ''' <summary>
    ''' A direct jump drops the forward history and records the current place for Back. cmbAdd.Tag
    ''' is not changed here before bDrives_Click runs.
    ''' </summary>
    Private Sub BCom_Click(sender As Object, e As System.EventArgs) Handles BCom.Click
        ListForward.Items.Clear()
        BForward.Enabled = False
        BBack.Enabled = True
        ListBack.Items.Insert(0, cmbAdd.Tag.ToString)
        bDrives_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Same history handling as BCom_Click, but cmbAdd.Tag is set to Documents before bFolder_Click
    ''' is called, the same order BForward_Click uses.
    ''' </summary>
    Private Sub BDoc_Click(sender As Object, e As System.EventArgs) Handles BDoc.Click
        ListForward.Items.Clear()
        BForward.Enabled = False
        BBack.Enabled = True
        ListBack.Items.Insert(0, cmbAdd.Tag.ToString)
        cmbAdd.Tag = My.Computer.FileSystem.SpecialDirectories.MyDocuments
        bFolder_Click(sender, e)
    End Sub
#End Region

#Region " Loading Thumbnails "
    ''' <summary>
    ''' Runs on the worker thread and handles only the first index in ListItem; removing that index
    ''' is left to RunWorkerCompleted, which then starts the next run.
    ''' </summary>
    Private Sub BackgroundWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker.DoWork
        Dim bt As Button
        Dim newH As Integer
        Dim newW As Integer
        Dim dummyCallback As Image.GetThumbnailImageAbort
        Try
            ' ListItem holds PanelFolder indexes, and the button's Tag holds the image path. Any
            ' failure below is swallowed, and img stays Nothing.
            img = Nothing
            bt = PanelFolder.Controls.Item(ListItem.Items.Item(0))
            itemNo = ListItem.Items.Item(0)
            ' The picture is read once and let go of, so its file is not kept open.
            Using picture As Image = Image.FromFile(bt.Tag)
                ''''''''''''''' calculate ratio of dim to reduce alot of code ''''''''''''''''
                newW = picture.Size.Width
                newH = picture.Size.Height
                ' The longer side is scaled to fill the thumbnail, keeping the aspect ratio. With
                ' ThumbSize 120x120, an 800x600 picture gives newH = 600 / (800 / 100) = 75 and
                ' newW = 110; a 600x800 picture gives newW = 600 / (800 / 80) = 60 and newH = 90.
                ' A square picture takes the second branch. The Double results are rounded when
                ' stored in the Integers.
                If newW > newH Then
                    newH = newH / (newW / (My.Settings.ThumbSize.Width - 20))
                    newW = My.Settings.ThumbSize.Width - 10
                Else
                    newW = newW / (newH / (My.Settings.ThumbSize.Height - 40))
                    newH = My.Settings.ThumbSize.Height - 30
                End If
                ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
                img = picture.GetThumbnailImage(newW, newH, dummyCallback, 1)
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after each DoWork. The image is only applied while the progress bar is
    ''' visible.
    ''' </summary>
    Private Sub BackgroundWorker_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker.RunWorkerCompleted
        Dim bThumb As Button
        Try
            If pPro.Visible = True Then
                bThumb = PanelFolder.Controls.Item(itemNo)
                ' A file that could not be read keeps its icon.
                If img IsNot Nothing Then bThumb.Image = img
            Else
                BackgroundWorker.CancelAsync()
            End If

            ' The index just handled is still in the list at this point, because it is only
            ' removed below. When it is the last one, the worker runs once more on an empty list.
            ' In that run DoWork fails at Item(0) and leaves img Nothing, so nothing changes, and
            ' the count of 0 then hides the progress bar. For 2 queued items the worker runs 3
            ' times and pPro.Value ends at 2, which matches its Maximum.
            If ListItem.Items.Count < 1 Then
                pPro.Visible = False
                ProText.Visible = False
            Else
                pPro.Value += 1
                pPro.Refresh()
                ProText.Visible = True
                ProText.Refresh()

                ' The index is removed before restarting, so the next DoWork reads the following
                ' tile's index at position 0.
                ListItem.Items.RemoveAt(0)
                BackgroundWorker.RunWorkerAsync()
            End If
        Catch ex As Exception
            ' An exception here stops the chain, because RunWorkerAsync is not reached.
            itemNo = 0
        End Try
    End Sub

    ''' <summary>
    ''' Waits while a previous load is still running, then stops itself so that one start of the
    ''' timer starts one loading chain. The progress maximum is the number of queued indexes.
    ''' </summary>
    Private Sub tmrLoadThumb_Tick(sender As Object, e As System.EventArgs) Handles tmrLoadThumb.Tick
        If BackgroundWorker.IsBusy = True Then Exit Sub
        tmrLoadThumb.Stop()
        ProText.Visible = True
        pPro.Visible = True
        ProText.Text = "Loading thumbnails..."
        ProText.Refresh()
        pPro.Value = 0
        pPro.Maximum = ListItem.Items.Count
        BackgroundWorker.RunWorkerAsync()
    End Sub
#End Region

#Region " Rightclick Option Button "
    ''' <summary>
    ''' Clears the selection look on every tile in all five panels. Every control in these panels
    ''' must be a Button, because the loop variable is typed as Button.
    ''' </summary>
    Private Sub bDeselect_Click(sender As Object, e As System.EventArgs) Handles bDeselect.Click
        Dim bItem As Button
        For Each bItem In PanelFolder.Controls
            bItem.BackColor = Color.Transparent
            bItem.FlatAppearance.BorderSize = 0
        Next
        For Each bItem In PanelHard.Controls
            bItem.BackColor = Color.Transparent
            bItem.FlatAppearance.BorderSize = 0
        Next
        For Each bItem In PanelRem.Controls
            bItem.BackColor = Color.Transparent
            bItem.FlatAppearance.BorderSize = 0
        Next
        For Each bItem In OPPanelFavo.Controls
            bItem.BackColor = Color.Transparent
            bItem.FlatAppearance.BorderSize = 0
        Next
        For Each bItem In OPPanelRecent.Controls
            bItem.BackColor = Color.Transparent
            bItem.FlatAppearance.BorderSize = 0
        Next

        If cmbAdd.Tag.ToString <> "Computer" Then selectedItem = cmbAdd.Tag.ToString
        PanelInfo.Visible = False
        selectedItem = 0
        MultiSelected = False
        bCut.Enabled = False
        bCopy.Enabled = False
        ' The paste buttons keep the state held in pasteTrue, since clearing the selection leaves
        ' the clipboard as it was.
        bPaste.Enabled = pasteTrue
        bPasteAfter.Enabled = pasteTrue
    End Sub

    ''' <summary>
    ''' Clears all marks first, then marks only visible folder tiles, so hidden tiles are not
    ''' selected. MultiSelected is set whenever the panel has any control, even if none of them is
    ''' visible.
    ''' </summary>
    Private Sub BSelAll_Click(sender As Object, e As System.EventArgs) Handles BSelAll.Click
        Dim bItem As Button
        bDeselect_Click(sender, e)
        For Each bItem In PanelFolder.Controls
            If bItem.Visible = True Then
                bItem.BackColor = Color.DarkGray
                bItem.FlatAppearance.BorderSize = 1
            End If
        Next
        If PanelFolder.Controls.Count > 0 Then MultiSelected = True
        ' The selected tiles are the folder panel's.
        itemOwn = 1
        bGetinfo_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Rebuilds the favourites panel from My.Settings.FavoList. Each entry is read as "computer",
    ''' as a three-character drive root such as "C:\", or else as a folder path.
    ''' </summary>
    Friend Sub bLoadFavo_Click(sender As Object, e As System.EventArgs) Handles bLoadFavo.Click
        OPPanelFavo.Controls.Clear()
        Dim isFolder As Boolean = False
        For Each sTag As String In My.Settings.FavoList.Cast(Of String).ToArray()
            Try
                isFolder = False
                Dim bFavo As New Button
                Dim stTagy, strtext As String
                If sTag.ToLower = "computer" Then
                    stTagy = "Computer"
                    strtext = "Computer"
                    bFavo.Image = My.Resources.Comicon.ToBitmap
                ElseIf sTag.Length = 3 Then
                    ' For a drive named "C:\" with volume label "Data", Remove(2, 1) drops the
                    ' backslash and the text becomes "Data (C:)". A drive that is not ready fails
                    ' when its label is read, and the outer Catch then skips the entry while
                    ' keeping it in the list.
                    stTagy = My.Computer.FileSystem.GetDriveInfo(sTag).Name
                    strtext = My.Computer.FileSystem.GetDriveInfo(sTag).VolumeLabel & " (" & stTagy.Remove(2, 1) & ")"
                    bFavo.Image = My.Resources.HardIcon.ToBitmap
                Else
                    ' A FileInfo built on a folder path still gives the full path and the last
                    ' path segment, which is used as the tile text.
                    stTagy = My.Computer.FileSystem.GetFileInfo(sTag).FullName
                    strtext = My.Computer.FileSystem.GetFileInfo(sTag).Name
                    bFavo.Image = My.Resources.Folder_stuffed.ToBitmap
                    isFolder = True
                End If
                bFavo.Tag = stTagy
                bFavo.Width = 100
                bFavo.Height = 40
                bFavo.Font = My.Settings.ItemFont
                bFavo.FlatStyle = FlatStyle.Flat
                bFavo.FlatAppearance.BorderSize = 0
                bFavo.FlatAppearance.BorderColor = Color.Black
                bFavo.FlatAppearance.MouseDownBackColor = Color.LightGray
                bFavo.FlatAppearance.MouseDownBackColor = Color.Gray
                bFavo.Text = strtext
                AddHandler bFavo.Click, AddressOf item_select
                AddHandler bFavo.Enter, AddressOf item_enter
                AddHandler bFavo.Leave, AddressOf item_leave
                AddHandler bFavo.MouseLeave, AddressOf mouse_leave
                AddHandler bFavo.MouseEnter, AddressOf mouse_enter
                AddHandler bFavo.MouseUp, AddressOf mouseItem_up
                bFavo.TextAlign = ContentAlignment.MiddleLeft
                bFavo.ImageAlign = ContentAlignment.TopLeft
                bFavo.TextImageRelation = TextImageRelation.ImageBeforeText
                Try
                    If isFolder = True Then
                        ' A hidden folder is added, in light grey, only when ShowHidden is on. A
                        ' folder that no longer exists makes GetAttributes throw, and the inner
                        ' Catch handles it.
                        If File.GetAttributes(sTag) And FileAttributes.Hidden Then
                            If My.Settings.ShowHidden = True Then
                                bFavo.ForeColor = Color.LightGray
                                OPPanelFavo.Controls.Add(bFavo)
                            End If
                        Else
                            OPPanelFavo.Controls.Add(bFavo)
                        End If
                    Else
                        OPPanelFavo.Controls.Add(bFavo)
                    End If

                Catch ex As Exception
                    ' A place that is gone from a drive that is there is dropped; one on a drive
                    ' that is not there now is kept. The loop runs over a copy of the list, so the
                    ' entries after it are still shown.
                    If My.Computer.FileSystem.GetDriveInfo(sTag).IsReady Then
                        My.Settings.FavoList.Remove(sTag)
                        My.Settings.Save()
                    End If
                End Try
            Catch ex As Exception
                Exit Try
            End Try
        Next
    End Sub

    Private Sub PanelHidden_Paint(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles PanelHidden.Paint

    End Sub

    ''' <summary>
    ''' Builds the recent panel from My.Settings.RecentList by the same rules as bLoadFavo_Click,
    ''' and iterates over a copy for the same reason.
    ''' </summary>
    Friend Sub bLoadRecent_Click(sender As Object, e As System.EventArgs) Handles bLoadRecent.Click
        OPPanelRecent.Controls.Clear()
        Dim isFolder As Boolean = False
        For Each sTag As String In My.Settings.RecentList.Cast(Of String).ToArray()
            Try
                isFolder = False
                Dim bRecent As New Button
                Dim stTagy, strtext As String
                If sTag.ToLower = "computer" Then
                    stTagy = "Computer"
                    strtext = "Computer"
                    bRecent.Image = My.Resources.Comicon.ToBitmap
                ElseIf sTag.Length = 3 Then
                    stTagy = My.Computer.FileSystem.GetDriveInfo(sTag).Name
                    strtext = My.Computer.FileSystem.GetDriveInfo(sTag).VolumeLabel & " (" & stTagy.Remove(2, 1) & ")"
                    bRecent.Image = My.Resources.HardIcon.ToBitmap
                Else
                    stTagy = My.Computer.FileSystem.GetFileInfo(sTag).FullName
                    strtext = My.Computer.FileSystem.GetFileInfo(sTag).Name
                    bRecent.Image = My.Resources.Folder_stuffed.ToBitmap
                    isFolder = True
                End If
                bRecent.Tag = stTagy
                bRecent.Width = 100
                bRecent.Height = 40
                bRecent.Font = My.Settings.ItemFont
                bRecent.FlatStyle = FlatStyle.Flat
                bRecent.FlatAppearance.BorderSize = 0
                bRecent.FlatAppearance.BorderColor = Color.Black
                bRecent.FlatAppearance.MouseDownBackColor = Color.LightGray
                bRecent.FlatAppearance.MouseDownBackColor = Color.Gray
                bRecent.Text = strtext
                AddHandler bRecent.Click, AddressOf item_select
                AddHandler bRecent.Enter, AddressOf item_enter
                AddHandler bRecent.Leave, AddressOf item_leave
                AddHandler bRecent.MouseLeave, AddressOf mouse_leave
                AddHandler bRecent.MouseEnter, AddressOf mouse_enter
                AddHandler bRecent.MouseUp, AddressOf mouseItem_up
                bRecent.TextAlign = ContentAlignment.MiddleLeft
                bRecent.ImageAlign = ContentAlignment.TopLeft
                bRecent.TextImageRelation = TextImageRelation.ImageBeforeText
                Try
                    If isFolder = True Then
                        If File.GetAttributes(sTag) And FileAttributes.Hidden Then
                            If My.Settings.ShowHidden = True Then
                                bRecent.ForeColor = Color.LightGray
                                OPPanelRecent.Controls.Add(bRecent)
                            End If
                        Else
                            OPPanelRecent.Controls.Add(bRecent)
                        End If
                    Else
                        OPPanelRecent.Controls.Add(bRecent)
                    End If

                Catch ex As Exception
                    ' Same rule as for favourites: the entry is dropped only if its drive is
                    ' ready, which means the place is really gone.
                    If My.Computer.FileSystem.GetDriveInfo(sTag).IsReady Then
                        My.Settings.RecentList.Remove(sTag)
                        My.Settings.Save()
                    End If
                End Try
            Catch ex As Exception
                Exit Try
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Removing the location before inserting it at index 0 moves an existing favourite to the top
    ''' instead of adding it a second time. The settings are saved before the panel is rebuilt from
    ''' them.
    ''' </summary>
    Private Sub bAddFavo_Click(sender As Object, e As System.EventArgs) Handles bAddFavo.Click
        My.Settings.FavoList.Remove(cmbAdd.Tag.ToString)
        My.Settings.FavoList.Insert(0, cmbAdd.Tag.ToString)
        My.Settings.Save()
        bLoadFavo_Click(sender, e)
    End Sub
#End Region

    ''' <summary>
    ''' One-shot timer: it stops on its first tick, then sets the toolbar and menu images and fills
    ''' the favourite and recent panels.
    ''' </summary>
    Private Sub tmrStartup_Tick(sender As Object, e As System.EventArgs) Handles tmrStartup.Tick
        tmrStartup.Stop()

        'Don't ask me why but Windows 7 Icons have to be resized to a size bigger than the ojects
        Dim bIcon As Icon = My.Resources.back
        BBack.Image = bIcon.ToBitmap
        GoBackwardToolStripMenuItem.Image = bIcon.ToBitmap
        bIcon = My.Resources.forward
        BForward.Image = bIcon.ToBitmap
        GoForwardToolStripMenuItem.Image = bIcon.ToBitmap
        bIcon = My.Resources.UpFolder
        bUp.Image = bIcon.ToBitmap
        GoUpToolStripMenuItem.Image = bIcon.ToBitmap
        bIcon = My.Resources.refresh
        BRefresh.Image = bIcon.ToBitmap
        RefreshToolStripMenuItem.Image = bIcon.ToBitmap
        bIcon = My.Resources.Comicon
        BCom.Image = bIcon.ToBitmap
        ComputerToolStripMenuItem.Image = bIcon.ToBitmap
        bIcon = My.Resources.DocIcon
        BDoc.Image = bIcon.ToBitmap
        DocumentsToolStripMenuItem.Image = bIcon.ToBitmap
        ' This Icon constructor picks the image in the icon closest to 8x8.
        bIcon = New Icon(My.Resources.go, 8, 8)
        bGo.Image = bIcon.ToBitmap
        bIcon = My.Resources.add
        bAddFavo.Image = bIcon.ToBitmap
        AddToFavoToolStripMenuItem.Image = bIcon.ToBitmap
        bIcon = My.Resources.cut
        bCut.Image = bIcon.ToBitmap
        bIcon = My.Resources.copy
        bCopy.Image = bIcon.ToBitmap
        bIcon = My.Resources.paste
        bPaste.Image = bIcon.ToBitmap
        bIcon = My.Resources.pasteAfter
        bPasteAfter.Image = bIcon.ToBitmap
        PasteAfterToolStripMenuItem.Image = bIcon.ToBitmap

        bIcon = My.Resources.HelpBook2
        ContentsToolStripMenuItem.Image = bIcon.ToBitmap
        bIcon = My.Resources.Search
        SearchToolStripMenuItem.Image = bIcon.ToBitmap
        bIcon = My.Resources.Comicon
        AboutToolStripMenuItem.Image = bIcon.ToBitmap


        bLoadFavo_Click(sender, e)
        bLoadRecent_Click(sender, e)
    End Sub

    Private Sub tabInfo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles tabInfo.SelectedIndexChanged

        If tabInfo.SelectedIndex = 1 And dtvwDirectory Is Nothing Then

            ' The tree view is built when the folders tab (index 1) is first selected, not at
            ' startup.
            dtvwDirectory = New DirectoryTreeView()
            dtvwDirectory.Anchor = AnchorStyles.Top Or AnchorStyles.Left
            dtvwDirectory.Dock = DockStyle.Fill


            Me.tabPageFolders.Controls.Add(Me.dtvwDirectory)
            ' The handler is added only once, because this block runs only while dtvwDirectory is
            ' still Nothing.
            AddHandler dtvwDirectory.AfterSelect, AddressOf DirectoryTreeViewOnAfterSelect
        End If


    End Sub

    ''' <summary>
    ''' Clicking empty panel space clears the selection only when multi-select is off; with
    ''' multi-select on, the selection stays.
    ''' </summary>
    Private Sub PanelFolder_Click(sender As Object, e As System.EventArgs) Handles PanelFolder.Click
        If My.Settings.MultiSelect = False Then
            PanelFolder.Focus()
            bDeselect_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Toolbar buttons show a 1-pixel border while the mouse is over them and none after it leaves;
    ''' the handlers below follow the same pattern.
    ''' </summary>
    Private Sub BBack_MouseEnter(sender As Object, e As System.EventArgs) Handles BBack.MouseEnter
        BBack.FlatAppearance.BorderSize = 1
    End Sub

    Private Sub BBack_MouseLeave(sender As Object, e As System.EventArgs) Handles BBack.MouseLeave
        BBack.FlatAppearance.BorderSize = 0
    End Sub

    Private Sub BForward_MouseEnter(sender As Object, e As System.EventArgs) Handles BForward.MouseEnter
        BForward.FlatAppearance.BorderSize = 1
    End Sub

    Private Sub BForward_MouseLeave(sender As Object, e As System.EventArgs) Handles BForward.MouseLeave
        BForward.FlatAppearance.BorderSize = 0
    End Sub

    Private Sub bUp_MouseEnter(sender As Object, e As System.EventArgs) Handles bUp.MouseEnter
        bUp.FlatAppearance.BorderSize = 1
    End Sub

    Private Sub bUp_MouseLeave(sender As Object, e As System.EventArgs) Handles bUp.MouseLeave
        bUp.FlatAppearance.BorderSize = 0
    End Sub

    Private Sub BRefresh_MouseEnter(sender As Object, e As System.EventArgs) Handles BRefresh.MouseEnter
        BRefresh.FlatAppearance.BorderSize = 1
    End Sub

    Private Sub BRefresh_MouseLeave(sender As Object, e As System.EventArgs) Handles BRefresh.MouseLeave
        BRefresh.FlatAppearance.BorderSize = 0
    End Sub

    ''' <summary>
    ''' Collects the paths to cut. A single selection uses selectedItem. A multi-selection takes the
    ''' DarkGray tiles from the drive panels when the view is Computer, or from the folder panel
    ''' otherwise. The Color compare and the backcolor and tag members are resolved at run time,
    ''' because the loop variables are Objects.
    ''' </summary>
    Private Sub bCut_Click(sender As Object, e As System.EventArgs) Handles bCut.Click
        Dim oCopy As New Specialized.StringCollection
        Dim cCopy, c As Object
        If MultiSelected = False Then
            oCopy.Add(selectedItem)
        Else
            If cmbAdd.Tag.ToString = "Computer" Then
                For Each c In PanelHard.Controls
                    If c.backcolor = Color.DarkGray Then oCopy.Add(c.tag.ToString)
                Next
                For Each c In PanelRem.Controls
                    If c.backcolor = Color.DarkGray Then oCopy.Add(c.tag.ToString)
                Next
            Else
                For Each cCopy In PanelFolder.Controls
                    If cCopy.backcolor = Color.DarkGray Then oCopy.Add(cCopy.tag.ToString)
                Next
            End If
        End If
        My.Computer.Clipboard.SetFileDropList(oCopy)
        ' Writes "move" into FS.sni, replacing any earlier content, so the file marks the file
        ' list just placed on the clipboard as a cut.
        My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni", "move", False)
    End Sub

    ''' <summary>
    ''' Same hover border as the other toolbar buttons.
    ''' </summary>
    Private Sub bCut_MouseEnter(sender As Object, e As System.EventArgs) Handles bCut.MouseEnter
        bCut.FlatAppearance.BorderSize = 1
    End Sub

    Private Sub bCut_MouseLeave(sender As Object, e As System.EventArgs) Handles bCut.MouseLeave
        bCut.FlatAppearance.BorderSize = 0
    End Sub

End Class
