' Handles mouse events on the tile buttons for drives, folders, files and shortcuts in the main
' window. A single click selects a tile, marking it with a DarkGray back colour and a one-pixel
' border; with the multi checkbox or Ctrl it adds to the selection instead. A second click while
' tmrDouble is still running, or while entered is set, opens the item. Opening a folder pushes the
' current path from cmbAdd.Tag onto ListBack, clears the forward history and reloads through
' bFolder_Click. Dragging the pointer out of a tile starts a file-drop copy of the selected paths.
Imports System.Runtime.InteropServices.Marshal
Imports System.Runtime.InteropServices
Imports System.IO
Imports System.IO.File
Imports Microsoft.Win32


Partial Public Class fMain
    Inherits System.Windows.Forms.Form

#Region "Panel hack"


    Private Sub mouse_leave(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' DarkGray marks a selected tile, so a selected tile keeps its border when the mouse
        ' leaves and only unselected tiles lose the hover border.
        If CType(sender, Button).BackColor = Color.DarkGray Then Exit Sub
        CType(sender, Button).FlatAppearance.BorderSize = 0
    End Sub

    Private Sub DirectoryTreeViewOnAfterSelect(ByVal obj As Object, ByVal tvea As TreeViewEventArgs)

        ListForward.Items.Clear()
        BForward.Enabled = False
        BBack.Enabled = True
        ' The current location goes to the front of the back history before cmbAdd.Tag is
        ' replaced.
        ListBack.Items.Insert(0, cmbAdd.Tag.ToString)
        ' A node text that already ends in a directory separator, joined with the tree's
        ' separator, gives a doubled separator. With "\" as the separator, "C:\" and "Windows"
        ' join as "C:\\Windows", and the Replace turns that into "C:\Windows".
        cmbAdd.Tag = tvea.Node.FullPath.Replace(Path.DirectorySeparatorChar & dtvwDirectory.PathSeparator, Path.DirectorySeparatorChar)
        bFolder_Click("", tvea)
    End Sub

    Private Sub Mnu_select(ByVal sender As System.Object, ByVal e As System.EventArgs)


        ' An empty Tag opens the Open With dialog for selectedItem. Otherwise the Tag is a command
        ' line, run with the selected path in double quotes.
        If CType(sender, Windows.Forms.ToolStripMenuItem).Tag.ToString = "" Then
            fOpenWith.Dispose()
            fOpenWith.path = selectedItem
            fOpenWith.ShowDialog()
        Else
            Shell(CType(sender, Windows.Forms.ToolStripMenuItem).Tag.ToString & " " & Chr(34) & selectedItem & Chr(34), AppWinStyle.NormalFocus)
        End If

    End Sub


    Private Sub item_select(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' totsize is reset only when BackgroundSize is not running, so a size calculation in
        ' progress keeps its running total.
        If BackgroundSize.IsBusy = False Then totsize = 0

        ' The first click starts tmrDouble, so a second click while it is still enabled counts as
        ' a double click.
        If tmrDouble.Enabled Or entered Then ''double click detected und so weiter
            If CType(sender, Button).BackColor = Color.DarkGray And Not MouseButtons = Windows.Forms.MouseButtons.Right Then
                Me.Cursor = Cursors.WaitCursor
                tmrDouble.Stop()

                ' The working directory becomes the folder itself, or the file's parent folder,
                ' before anything is launched.
                If My.Computer.FileSystem.DirectoryExists(CType(sender, Button).Tag) Then '' account for trying to  "open" unopenable files ie rar
                    My.Computer.FileSystem.CurrentDirectory = CType(sender, Button).Tag
                ElseIf My.Computer.FileSystem.FileExists(CType(sender, Button).Tag) Then
                    My.Computer.FileSystem.CurrentDirectory = My.Computer.FileSystem.GetParentPath(CType(sender, Button).Tag)
                End If

                If My.Computer.FileSystem.FileExists(CType(sender, Button).Tag) Then
                    Try
                        ' If starting the file through its association throws, the Open With
                        ' dialog is shown for that path instead.
                        Process.Start(CType(sender, Button).Tag)
                    Catch

                        fOpenWith.Dispose()
                        fOpenWith.path = CType(sender, Button).Tag
                        fOpenWith.ShowDialog()

                    End Try


                ElseIf My.Computer.FileSystem.DirectoryExists(CType(sender, Button).Tag) Then

                    ListForward.Items.Clear()
                    BForward.Enabled = False

                    ListBack.Items.Insert(0, cmbAdd.Tag.ToString)


                    cmbAdd.Tag = CType(sender, Button).Tag
                    bFolder_Click(sender, e)
                    tmrFocus.Start()
                ElseIf CType(sender, Button).Tag.ToString.ToLower = "computer" Then


                    ' The "computer" tag goes to the drives view through BCom_Click, with the same
                    ' history handling as a folder.
                    ListForward.Items.Clear()

                    BForward.Enabled = False

                    ListBack.Items.Insert(0, cmbAdd.Tag.ToString)

                    BCom_Click(sender, e)
                    tmrFocus.Start()
                Else

                    ' A Tag that is neither an existing path nor "computer" is tried as a command.
                    ' If Shell fails, it is loaded as a folder location.
                    Try
                        Shell(CType(sender, Button).Tag.ToString)
                    Catch

                        cmbAdd.Tag = CType(sender, Button).Tag
                        bFolder_Click(sender, e)
                    End Try


                End If
                Me.Cursor = Cursors.Arrow

                ' entered is cleared so that the next open needs a fresh double click.
                entered = False

            Else

                ' A double click on an unselected tile, or with the right button held, only clears
                ' the selection.
                bDeselect_Click(sender, e)

            End If
        Else
            tmrDouble.Start()

            '''''STATUS, 0 = item is hard drives
            '''''STATUS, 1 = item is folders
            '''''STATUS, 2 = item is shortcuts
            ''''' 3 = Is recent
            ''''' 4 = files
            If CType(sender, Button).Parent.Name = "PanelHard" Or CType(sender, Button).Parent.Name = "PanelRem" Then
                ' itemOwn records which panel the tile came from, using the codes listed above.
                ' Tiles in any other panel leave it unchanged.
                itemOwn = 0
            ElseIf CType(sender, Button).Parent.Name = "PanelFolder" Then
                itemOwn = 1
            ElseIf CType(sender, Button).Parent.Name = "OPPanelFavo" Then
                itemOwn = 2
            ElseIf CType(sender, Button).Parent.Name = "OPPanelRecent" Then
                itemOwn = 3
            End If


            ' In single-select mode the earlier selection is cleared and this tile becomes
            ' selectedItem. In multi mode only MultiSelected is set, and selectedItem keeps its
            ' old value.
            If chkMulty.Checked = False And My.Computer.Keyboard.CtrlKeyDown = False Then

                bDeselect_Click(sender, e)
                selectedItem = CType(sender, Button).Tag.ToString
            Else
                MultiSelected = True
            End If
            ' Clicking toggles the highlight, so clicking a selected tile in multi mode unselects
            ' it.
            If CType(sender, Button).BackColor = Color.DarkGray Then

                CType(sender, Button).BackColor = Color.Transparent
                CType(sender, Button).FlatAppearance.BorderSize = 0


            Else
                CType(sender, Button).BackColor = Color.DarkGray
                CType(sender, Button).FlatAppearance.BorderSize = 1
            End If
            bselected_Click(sender, e)

            ' IndexOf returns -1 when the tile is not in the panel searched.
            If cmbAdd.Tag.ToString = "Computer" Then
                selectedIndx = PanelHard.Controls.IndexOf(CType(sender, Button))

            Else

                selectedIndx = PanelFolder.Controls.IndexOf(CType(sender, Button))
            End If

            bGetinfo_Click(sender, e)

        End If

    End Sub

    Private Sub mouse_enter(ByVal sender As System.Object, ByVal e As System.EventArgs)
        CType(sender, Button).FlatAppearance.BorderSize = 1
        ' When the left button is held while entering, the tile is painted as selected, so
        ' sweeping across tiles selects them.
        If MouseButtons = Windows.Forms.MouseButtons.Left Then CType(sender, Button).BackColor = Color.DarkGray
    End Sub

    Private Sub mouse_move(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)

        If MultiSelected Then

            ' The drag begins only when the left button is held and the pointer has left the
            ' button's own rectangle.
            If e.Button = Windows.Forms.MouseButtons.Left And Not CType(sender, Button).DisplayRectangle.Contains(e.X, e.Y) Then


                Dim collection As New System.Collections.Specialized.StringCollection
                ' Multi-selection drags collect only highlighted tiles from PanelFolder.
                For Each b As Button In PanelFolder.Controls
                    If b.BackColor = Color.DarkGray Then
                        collection.Add(b.Tag.ToString)
                    End If
                Next
                ' Build a DataObject to contain the filenames.
                Dim data As New DataObject
                data.SetFileDropList(collection)

                ' Send off the dragging operation.

                Dim dragEffect As DragDropEffects = CType(sender, Button).DoDragDrop(data, DragDropEffects.Copy)


            End If
        Else
            If e.Button = Windows.Forms.MouseButtons.Left And Not CType(sender, Button).DisplayRectangle.Contains(e.X, e.Y) Then


                Dim collection As New System.Collections.Specialized.StringCollection
                collection.Add(CType(sender, Button).Tag.ToString)
                ' Build a DataObject to contain the filenames.
                Dim data As New DataObject
                data.SetFileDropList(collection)

                ' Send off the dragging operation.

                Dim dragEffect As DragDropEffects = CType(sender, Button).DoDragDrop(data, DragDropEffects.Copy)


            End If
        End If


        ' The screen position is stored on every move, including moves that start a drag.
        mousex = MousePosition.X
        mousey = MousePosition.Y

    End Sub


#End Region


End Class
