''' <summary>
''' Edits one list of paths chosen by mode: the files on the clipboard, the saved favorites or the
''' saved recent list. Load calls bLoad_Click once to fill ListB from that source and to set the
''' title and status text. The add, edit, delete and clear buttons change only ListB. Bsave then
''' writes ListB back to the clipboard or to My.Settings and closes the form. For clipboard lists,
''' moveList and a marker file under My Documents record whether the files are to be moved or
''' copied, and bChange switches between the two.
''' </summary>
Public Class fManage
    ''' <summary>
    ''' Load, save and help all read this value, so it must be set before the form loads; Load fills
    ''' the list only once.
    ''' </summary>
    Friend mode As Integer = 0 '0:Clipboard 1:Favorites 2:Recent
    ''' <summary>
    ''' True only when the marker file holds exactly "move". bChange rewrites the file and this flag
    ''' together, so they stay in step.
    ''' </summary>
    Dim moveList As Boolean

    Private Sub bLoad_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bLoad.Click
        If mode = 0 Then
            ' Any other text, "copy" included, counts as a copy list. The text is appended, so the
            ' title set in the designer stays in front.
            If My.Computer.FileSystem.ReadAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\Alrotro\FS.sni") = "move" Then
                Me.Text &= " : Move list "
                moveList = True
            Else
                Me.Text &= " : Copy list"
                moveList = False
            End If
            ' When the clipboard holds no file drop list, the list stays empty.
            If My.Computer.Clipboard.ContainsFileDropList Then
                Dim temp As String
                For Each temp In My.Computer.Clipboard.GetFileDropList
                    ListB.Items.Add(temp)
                Next
            Else

            End If
        ElseIf mode = 1 Then
            lStatus.Text = "Here you can manage all favorite folders"
            Me.Text = "Manage favorites"
            bAddFile.Visible = False
            bChange.Visible = False
            Dim temp As String
            For Each temp In My.Settings.FavoList
                ListB.Items.Add(temp)
            Next
        ElseIf mode = 2 Then
            lStatus.Text = "Here you can change your actual recent list and replace it"
            Me.Text = "Manage recents"
            bAddFile.Visible = False
            bChange.Visible = False
            Dim temp As String
            For Each temp In My.Settings.RecentList
                ListB.Items.Add(temp)
            Next
        Else
            Me.Close()
        End If
    End Sub

    Private Sub fManage_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            bhelp_Click(sender, e)
        End If
    End Sub
    ''' <summary>
    ''' bLoad_Click runs first, so the list, title and button visibility are set before the icons
    ''' are applied.
    ''' </summary>
    Private Sub fClipboard_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        bLoad_Click(sender, e)
        ToolTip.BackColor = My.Settings.BackColor
        Me.BackColor = My.Settings.BackColor
        ' The Icon constructor picks the image in the resource whose size is nearest to 3 by 3.
        Dim D_Icon As New Icon(My.Resources.Save, 3, 3)
        Bsave.Image = D_Icon.ToBitmap
        Dim H_Icon As New Icon(My.Resources.Help, 3, 3)
        bhelp.Image = H_Icon.ToBitmap
        Dim A_Icon As New Icon(My.Resources.add, 3, 3)
        bAddFold.Image = A_Icon.ToBitmap
        bAddFile.Image = A_Icon.ToBitmap
        Dim E_Icon As New Icon(My.Resources.Edit, 3, 3)
        bEdit.Image = E_Icon.ToBitmap
        Dim R_Icon As New Icon(My.Resources.remove, 3, 3)
        bDel.Image = R_Icon.ToBitmap
        Dim PP_Icon As New Icon(My.Resources.forward, 3, 3)
        bExecute.Image = PP_Icon.ToBitmap
    End Sub
    Private Sub bcan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bcan.Click
        Me.Close()
    End Sub
    Private Sub Bsave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bsave.Click
        Me.Cursor = Cursors.Hand
        If mode = 0 Then
            Dim List As New Specialized.StringCollection
            Dim Temp As String
            ' Setting the clipboard replaces what it held. An empty list writes a single space as
            ' text, so the old file list is no longer on the clipboard.
            If ListB.Items.Count > 0 Then
                For Each Temp In ListB.Items
                    List.Add(Temp)
                Next
                My.Computer.Clipboard.SetFileDropList(List)
            Else
                My.Computer.Clipboard.SetText(" ")
            End If
        ElseIf mode = 1 Then
            ' The setting is cleared and refilled in ListB order, then the main form reloads its
            ' favorites. My.Settings.Save below makes the change persist.
            My.Settings.FavoList.Clear()
            Dim Temp As String
            For Each Temp In ListB.Items
                My.Settings.FavoList.Add(Temp)
            Next
            fMain.bLoadFavo_Click(sender, e)
        ElseIf mode = 2 Then
            My.Settings.RecentList.Clear()
            Dim Temp As String
            For Each Temp In ListB.Items
                My.Settings.RecentList.Add(Temp)
            Next
            fMain.bLoadRecent_Click(sender, e)
        Else
            Me.Close()
        End If
        My.Settings.Save()
        Me.Cursor = Cursors.Arrow
        Me.Close()
    End Sub

    Private Sub bDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDel.Click
        ' Removal is by index, so only the selected entry goes even if the same text appears
        ' twice.
        If ListB.SelectedItem <> Nothing Then
            Dim i As Integer = ListB.SelectedIndex
            ListB.Items.RemoveAt(i)
        Else
            ' The default fMessege instance is disposed first, so the next reference creates a
            ' fresh dialog that then gets this message.
            fMessege.Dispose()
            fMessege.Lmessage.Text = "Please select an item to remove"
            fMessege.ShowDialog()
        End If
    End Sub
    Private Sub bAddFold_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bAddFold.Click
        If FolderD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' A folder already in the list is not added again.
            If Not (ListB.Items.Contains(FolderD.SelectedPath)) Then
                ListB.Items.Add(FolderD.SelectedPath)
            End If
        End If
    End Sub

    Private Sub bAddFile_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bAddFile.Click
        FileD.Multiselect = True
        If FileD.ShowDialog = Windows.Forms.DialogResult.OK Then
            Dim temp As String
            For Each temp In FileD.FileNames
                Try
                    ' Each chosen file is removed first, and Remove does nothing when the item is
                    ' absent. AddRange then puts every chosen file at the end exactly once.
                    ListB.Items.Remove(temp)
                Catch ex As Exception

                End Try
            Next
            ListB.Items.AddRange(FileD.FileNames)
        End If
    End Sub

    Private Sub bEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bEdit.Click
        If ListB.SelectedItem = Nothing Then
            fMessege.Dispose()
            fMessege.Lmessage.Text = "Please select an item to edit"
            fMessege.ShowDialog()
            Exit Sub
        End If

        Dim i As Integer = ListB.SelectedIndex


        ' An entry that is neither an existing file nor an existing folder cannot be edited, and
        ' nothing happens.
        If My.Computer.FileSystem.FileExists(ListB.SelectedItem) Then
            FileD.Multiselect = False
            If FileD.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The old entry is removed before the check. If the new path is already elsewhere,
                ' the entry is dropped: with [A, B], editing A to B leaves [B].
                ListB.Items.RemoveAt(i)
                If Not ListB.Items.Contains(FileD.FileName) Then
                    ListB.Items.Insert(i, FileD.FileName)
                End If
            End If

        ElseIf My.Computer.FileSystem.DirectoryExists(ListB.SelectedItem) Then
            If FolderD.ShowDialog = Windows.Forms.DialogResult.OK Then
                ListB.Items.RemoveAt(i)
                If Not ListB.Items.Contains(FolderD.SelectedPath) Then
                    ListB.Items.Insert(i, FolderD.SelectedPath)
                End If
            End If
        End If
    End Sub

    Private Sub BDelHis_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BDelHis.Click
        If MsgBox("Are you sure you want to clear this list", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Clear list") = MsgBoxResult.Yes Then
            ListB.Items.Clear()
        End If
    End Sub

    Private Sub bExecute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bExecute.Click
        If ListB.SelectedItem = Nothing Then
            fMessege.Dispose()
            fMessege.Lmessage.Text = "Please select an item to execute, You can double click on an item to execute it"
            fMessege.ShowDialog()
        Else
            ' Starts a new process of this same program with the selected path wrapped in double
            ' quotes as its argument, so a path with spaces such as C:\my dir arrives as one
            ' argument.
            Process.Start(Application.ExecutablePath, """"c + ListB.SelectedItem + """"c)
        End If
    End Sub

    Private Sub bChange_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bChange.Click
        If moveList Then
            If MsgBox("Are you sure you want to change these items as copy list", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Change type") = MsgBoxResult.Yes Then
                ' The marker file is overwritten (append is False) with the new type, and the
                ' title is rebuilt to match.
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Alrotro\FS.sni", "copy", False)
                Me.Text = "Manage clipboard : Copy list"
                moveList = False
            End If
        Else
            If MsgBox("Are you sure you want to change these items as move list", MsgBoxStyle.YesNo + MsgBoxStyle.Exclamation, "Change type") = MsgBoxResult.Yes Then
                My.Computer.FileSystem.WriteAllText(My.Computer.FileSystem.SpecialDirectories.MyDocuments + "\Alrotro\FS.sni", "move", False)
                Me.Text = "Manage clipboard : Move list"
                moveList = True
            End If
        End If
    End Sub

    Private Sub ListB_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListB.DoubleClick
        ' A double click takes the same path as the Execute button, including the message when
        ' nothing is selected.
        bExecute_Click(sender, e)
    End Sub

    Private Sub ListB_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ListB.SelectedIndexChanged

    End Sub

    Private Sub bhelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles bhelp.Click
        Dim TopicName As String = Nothing
        ' A mode other than 0, 1 or 2 leaves TopicName Nothing, so the help program receives only
        ' "/".
        If mode = 0 Then
            TopicName = "Clipboard"
        ElseIf mode = 1 Then
            TopicName = "Favorites"
        ElseIf mode = 2 Then
            TopicName = "Recents"
        End If
        ' Help opens only if Help.exe is found in the Help Desk folder under the startup folder.
        ' Otherwise the click does nothing.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Help Desk\Help.exe") Then
            Shell("""" & Application.StartupPath + "\Help Desk\Help.exe"" /" & TopicName, AppWinStyle.NormalFocus)
        End If
    End Sub
End Class
