Imports Xunit

''' <summary>TaldaTro's copy, cut, paste, new folder, rename and delete, on its real main window.</summary>
Public Class TaldaTroFileTests
    Inherits TaldaTroWindow

    ''' <summary>
    ''' Files.Started reads back from this log the command each paste or drop started, so every
    ''' assert below checks the command caused by the action just before it.
    ''' </summary>
    Private ReadOnly log As String = Files.StubLog()

    Public Sub New()
        ' Three items: two files and a folder sub holding one file, so each test can pick a file
        ' tile or a folder tile, and sub is not empty when it is deleted.
        MyBase.New("a.txt", "b.txt", "sub/inner.txt")
    End Sub

    Private Shared Function Marker() As String
        ' FS.sni sits in an Alrotro folder under the user's documents; the tests compare its whole
        ' text with "copy" or "move" to see which mode the last copy or cut recorded.
        Return IO.File.ReadAllText(IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Alrotro", "FS.sni"))
    End Function

    ''' <summary>Answers the name dialog (fNewFolder) with a name and OK.</summary>
    Private Shared Sub Answer(ByVal name As String)
        ' The new-folder and rename actions are both answered through this same dialog; the 300 ms
        ' pause gives the window time to act on OK before the next step looks for a dialog or a
        ' file.
        Dim ask = CType(Program.Dialog("fNewFolder"), TaldaTro.fNewFolder)
        Program.OnUI(ask, Sub()
                              ask.tItemname.Text = name
                              ask.bOk.PerformClick()
                          End Sub)
        Threading.Thread.Sleep(300)
    End Sub

    Private Shared Sub Confirm(ByVal name As String)
        Dim dialog = Program.Dialog(name)
        ' The dialog is found only by its form name, so its OK button is looked up by name with a
        ' search through nested controls, and the first match is clicked.
        Program.OnUI(dialog, Sub() CType(dialog.Controls.Find("bOk", True)(0), Button).PerformClick())
        Threading.Thread.Sleep(300)
    End Sub

    <Fact>
    Public Sub CopyAndCutPutTheSelectionOnTheClipboard()
        Program.SelectTile(window, "a.txt")
        Program.Click(window, window.bCopy)
        Dim files As String() = Nothing
        ' Clipboard calls need the window's STA thread, so the read runs there and hands the paths
        ' out through the captured variable.
        Program.OnUI(window, Sub() files = Clipboard.GetFileDropList().Cast(Of String).ToArray())
        Assert.Equal({Item("a.txt")}, files)
        Assert.Equal("copy", Marker())
        ' The cut menu item acts on the same selection and turns the marker from copy to move.
        Program.OnUI(window, Sub() window.CutToolStripMenuItem.PerformClick())
        Assert.Equal("move", Marker())
    End Sub

    <Fact>
    Public Sub PasteStartsCopierWithSwitchAndTarget()
        Program.SelectTile(window, "a.txt")
        Program.Click(window, window.bCopy)
        ' Deselecting leaves no tile selected, so paste targets the shown folder; the last check
        ' shows that a selected folder tile becomes the target of paste-after.
        Program.Click(window, window.bDeselect)
        Program.Click(window, window.bPaste)
        ' The switch follows the marker: after a copy paste starts Copier with /nc, after a cut
        ' with /nm, and paste-after uses /ac.
        Assert.Equal("Copier.exe /nc " & folder, Files.Started(log))
        Program.SelectTile(window, "a.txt")
        Program.Click(window, window.bCut)
        Program.Click(window, window.bDeselect)
        Program.Click(window, window.bPaste)
        Assert.Equal("Copier.exe /nm " & folder, Files.Started(log))
        ' Pasting a cut sets the marker back to copy, which is why the following paste-after is
        ' checked against /ac.
        Assert.Equal("copy", Marker())
        Program.Click(window, window.bPasteAfter)
        Assert.Equal("Copier.exe /ac " & folder, Files.Started(log))
        Program.SelectTile(window, "sub")
        Program.Click(window, window.bPasteAfter)
        Assert.Equal("Copier.exe /ac " & Item("sub"), Files.Started(log))
    End Sub

    <Fact>
    Public Sub DroppingFilesStartsCopierOnTheShownFolder()
        Dim other = Files.NewFolder("dropped.txt")
        Dim data As New DataObject(DataFormats.FileDrop, {IO.Path.Combine(other, "dropped.txt")})
        ' OnDragDrop is protected, so it is invoked by reflection on PanelFolder with Copy as both
        ' the allowed and the chosen effect; the file comes from another folder, and the target is
        ' the shown one.
        Program.OnUI(window, Sub() GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(window.PanelFolder, {New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)}))
        Assert.Equal("Copier.exe /nc " & folder, Files.Started(log))
    End Sub

    <Fact>
    Public Sub NewFolderAsksANameAgainWhenItExists()
        ' The first answer names the existing folder sub, which brings up fMessege; once it is
        ' dismissed the name dialog comes back and takes a free name.
        Program.Trigger(window, Sub() window.NewFolderToolStripMenuItem.PerformClick())
        Answer("sub")
        Confirm("fMessege")
        Answer("made")
        Assert.True(IO.Directory.Exists(Item("made")))
    End Sub

    <Fact>
    Public Sub RenameKeepsTheFileExtensionAndAsksAgainOnAClash()
        Program.SelectTile(window, "a.txt")
        Program.Trigger(window, Sub() window.RenameToolStripMenuItem1.PerformClick())
        Answer("renamed")
        ' The answer has no extension, and the file ends up as renamed.txt, so the .txt of a.txt
        ' is kept.
        Assert.True(IO.File.Exists(Item("renamed.txt")))

        Program.SelectTile(window, "sub")
        Program.Trigger(window, Sub() window.RenameToolStripMenuItem1.PerformClick())
        ' Renaming sub to its own name raises no message to confirm, and the folder stays where it
        ' was.
        Answer("sub")
        Assert.True(IO.Directory.Exists(Item("sub")))
        IO.Directory.CreateDirectory(Item("taken"))
        ' The pause lets the window take in the folder made outside it before sub is selected
        ' again.
        Threading.Thread.Sleep(1500)
        Program.SelectTile(window, "sub")
        Program.Trigger(window, Sub() window.RenameToolStripMenuItem1.PerformClick())
        Answer("taken")
        Confirm("fMessege")
        Answer("moved")
        Assert.True(IO.Directory.Exists(Item("moved")))
        ' moved exists and sub is gone, so after the clash the second answer renamed the folder.
        Assert.False(IO.Directory.Exists(Item("sub")))
    End Sub

    <Fact>
    Public Sub DeleteRemovesSelectedItemsAfterConfirming()
        Program.SelectTile(window, "a.txt")
        Program.Trigger(window, Sub() window.DeleteToolStripMenuItem1.PerformClick())
        Confirm("fConfirm")
        Assert.False(IO.File.Exists(Item("a.txt")))

        Threading.Thread.Sleep(1500)
        ' With chkMulty on, the second SelectTile adds to the selection instead of replacing it,
        ' so one confirm deletes both b.txt and sub; this also runs the other delete menu item.
        Program.OnUI(window, Sub() window.chkMulty.Checked = True)
        Program.SelectTile(window, "b.txt")
        Program.SelectTile(window, "sub")
        Program.Trigger(window, Sub() window.DeleteToolStripMenuItem.PerformClick())
        Confirm("fConfirm")
        Assert.False(IO.File.Exists(Item("b.txt")))
        Assert.False(IO.Directory.Exists(Item("sub")))
    End Sub
End Class
