' Shows the logical drives and their folders as a tree, loaded one level ahead of what is open.
' RefreshTree rebuilds the drive roots and their first level of folders. Expanding a node fills
' each of its children, so every visible node already shows whether it can expand. AddDirectories
' alone reads the disk and filters out hidden folders.
Imports System.IO

Friend Class DirectoryTreeView
    Inherits System.Windows.Forms.TreeView

    Public Sub New()
        Width = Width * 2
        Font = New Font("Calibri", 10, FontStyle.Regular)
        Me.HideSelection = False
        Me.PathSeparator = "\"
        ' Image indexes used below: 0 for a drive, 1 for a folder, 2 for a selected folder.
        Me.ImageList = New ImageList()
        With Me.ImageList.Images
            .Add(My.Resources.Hard_Drive)
            .Add(My.Resources.Folder_stuffed)
            .Add(My.Resources.Folder_stuffed)
        End With

        RefreshTree()
    End Sub

    Protected Overrides Sub OnBeforeExpand( _
        ByVal tvcea As System.Windows.Forms.TreeViewCancelEventArgs)

        MyBase.OnBeforeExpand(tvcea)
        Me.BeginUpdate()

        ' Each child is refilled on every expand, so folders added or removed on disk appear.
        For Each tn As TreeNode In tvcea.Node.Nodes
            AddDirectories(tn)
        Next

        Me.EndUpdate()
    End Sub

    Public Sub AddDirectories(ByVal tn As TreeNode)
        tn.Nodes.Clear()

        ' A root that ends in a separator, such as "/", is joined to its children by one more; the
        ' doubled separator is dropped.
        Dim fullPath As String = tn.FullPath.Replace(Path.DirectorySeparatorChar & PathSeparator, Path.DirectorySeparatorChar)
        Dim dir As New System.IO.DirectoryInfo(fullPath)

        Dim dirs() As System.IO.DirectoryInfo
        ' On any failure, such as denied access, the node stays empty because it was cleared
        ' above.
        Try
            ' Get and populate the directory list
            dirs = dir.GetDirectories()
        Catch ex As Exception
            ' Denied directory access
            Exit Sub
        End Try

        Dim tnDir As TreeNode

        For Each subdir As System.IO.DirectoryInfo In dirs

            tnDir = New TreeNode(subdir.Name, 1, 2)
            tn.Nodes.Add(tnDir)

            'hidden file
            If (File.GetAttributes(subdir.FullName) And FileAttributes.Hidden) = FileAttributes.Hidden Then
                If Not fMain.ShowHiddenFilesToolStripMenuItem.Checked Then
                    tnDir.Remove()
                End If
            End If
        Next
    End Sub

    Public Sub RefreshTree()
        Me.BeginUpdate()
        Me.Nodes.Clear()

        ' Add Drives
        Dim strDrives() As String = _
            System.IO.Directory.GetLogicalDrives()

        Dim tn As TreeNode
        For Each Drive As String In strDrives
            tn = New TreeNode(Drive, 0, 0)
            Me.Nodes.Add(tn)
            AddDirectories(tn)
            ' If no drive is exactly "C:\", no node is selected.
            If Drive = "C:\" Then
                Me.SelectedNode = tn
                tn.Expand()
            End If
        Next

        Me.EndUpdate()
    End Sub

End Class
