Imports Xunit

''' <summary>TaldaTro's favourites, recent list and help, on its real main window.</summary>
Public Class TaldaTroListTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a fresh folder holding a.txt, which Open passes as the folder to show.
    ''' </summary>
    Private ReadOnly folder As String = Files.NewFolder("a.txt")
    Private ReadOnly log As String = Files.StubLog()
    ''' <summary>
    ''' Set only by Open, so Dispose closes a window only when one was started and is still open;
    ''' the recents test closes its first window itself.
    ''' </summary>
    Private window As TaldaTro.fMain

    Private Sub Open(ByVal ParamArray args As String())
        window = CType(Program.Start(GetType(TaldaTro.fMain).Assembly, args), TaldaTro.fMain)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The recents test may already have closed the window, which the IsDisposed check allows
        ' for.
        If window IsNot Nothing AndAlso Not window.IsDisposed Then Program.Close(window)
    End Sub

    Private Shared Function Names(ByVal panel As Control) As String()
        ' Favourite and recent entries are controls whose Text is the folder's name, not its path,
        ' so the asserts compare names.
        Return panel.Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray()
    End Function

    <Fact>
    Public Sub FavouritesAddOnceOpenRemoveAndClear()
        Open(folder)
        Program.Click(window, window.bAddFavo)
        ' Clicking twice checks the duplicate rule: the folder is listed once, at index 0.
        Program.Click(window, window.bAddFavo)
        ' The test keeps this settings collection and checks it again after each action; it also
        ' inserts into it directly to plant a missing favourite.
        Dim favourites = TaldaTro.My.MySettings.Default.FavoList
        Assert.Equal(folder, favourites(0))
        Assert.Equal(1, favourites.Cast(Of String).Count(Function(f) f = folder))
        Dim name = IO.Path.GetFileName(folder)
        Assert.Contains(name, Names(window.OPPanelFavo))
        ' A favourite that is gone is dropped, and those after it are still shown.
        Dim gone = IO.Path.Combine(folder, "gone")
        ' Insert and reload run in one UI-thread call, so bLoadFavo sees a path that does not
        ' exist ahead of the real favourite, must drop it and must still show the real one.
        Program.OnUI(window, Sub()
                                 favourites.Insert(0, gone)
                                 Program.Press(window.bLoadFavo)
                             End Sub)
        Assert.DoesNotContain(gone, favourites.Cast(Of String))
        Assert.Contains(name, Names(window.OPPanelFavo))

        ' BCom shows the computer view, so the favourite is opened from another place; after two
        ' clicks on its tile, cmbAdd's Tag holds the folder's full path.
        Program.Click(window, window.BCom)
        Dim tile = window.OPPanelFavo.Controls.Cast(Of Button).First(Function(b) b.Text = name)
        Program.Click(window, tile)
        Program.Click(window, tile)
        Assert.Equal(folder, window.cmbAdd.Tag.ToString())

        ' The first tab and the folder in the item menu's Tag point ToolStripMenuItem27 at this
        ' favourite, which it removes after fConfirm is accepted.
        Program.OnUI(window, Sub()
                                 window.tabC.SelectedIndex = 0
                                 window.ItemRightCLickMenu.Tag = folder
                             End Sub)
        Program.Trigger(window, Sub() Program.Press(window.ToolStripMenuItem27))
        Dim confirm = Program.Dialog("fConfirm")
        Program.OnUI(confirm, Sub() CType(confirm.Controls.Find("bOk", True)(0), Button).PerformClick())
        Threading.Thread.Sleep(300)
        Assert.DoesNotContain(folder, favourites.Cast(Of String))
        Assert.DoesNotContain(name, Names(window.OPPanelFavo))

        ' Clearing asks in a box titled My favorites; once it is answered, both the setting and
        ' the pane are empty.
        Program.Trigger(window, Sub() Program.Press(window.bClearFavo))
        Program.Answer("My favorites")
        Assert.Empty(favourites)
        Assert.Empty(Names(window.OPPanelFavo))
    End Sub

    <Fact>
    Public Sub ClosingPutsTheShownPlaceFirstAndKeepsSix()
        Dim recents = TaldaTro.My.MySettings.Default.RecentList
        ' Six other folders fill the list before the start; the shown folder is a seventh, so
        ' closing must put it first and drop one to keep six.
        recents.Clear()
        For i As Integer = 1 To 6
            recents.Add(Files.NewFolder())
        Next
        Open(folder)
        Program.Close(window)
        Assert.Equal(6, recents.Count)
        Assert.Equal(folder, recents(0))
        Open(folder)
        ' Reopening reads the saved list back, and the first recent tile is the shown folder's
        ' name.
        Assert.Equal(IO.Path.GetFileName(folder), Names(window.OPPanelRecent)(0))
        Program.Trigger(window, Sub() Program.Press(window.bClearRecents))
        Program.Answer("Recently browsed")
        Assert.Empty(Names(window.OPPanelRecent))
    End Sub

    <Fact>
    Public Sub HelpMenuStartsHelpDeskWithItsTopic()
        Open(folder)
        Program.OnUI(window, Sub() window.ContentsToolStripMenuItem.PerformClick())
        Program.OnUI(window, Sub() window.SearchToolStripMenuItem.PerformClick())
        For i As Integer = 1 To 50
            ' The two help clicks may log in either order, so the wait is for two lines and the
            ' assert sorts them, giving /Main before /Search.
            If IO.File.Exists(log) AndAlso IO.File.ReadAllLines(log).Length = 2 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal({"Help.exe /Main", "Help.exe /Search"}, IO.File.ReadAllLines(log).OrderBy(Function(line) line))
    End Sub

    Private Function Manage(ByVal menu As ToolStripMenuItem) As TaldaTro.fManage
        ' The menu item passed in decides which list fManage opens on; Trigger is used because the
        ' click opens a dialog.
        Program.Trigger(window, Sub() menu.PerformClick())
        Return CType(Program.Dialog("fManage"), TaldaTro.fManage)
    End Function

    Private Shared Function Listed(ByVal manage As TaldaTro.fManage) As String()
        Dim items As String() = Nothing
        ' ListB is read on the dialog's thread, and the items come out through the captured
        ' variable.
        Program.OnUI(manage, Sub() items = manage.ListB.Items.Cast(Of String).ToArray())
        Return items
    End Function

    <Fact>
    Public Sub ManageClipboardAddsRemovesSwitchesToMoveAndSavesBack()
        ' With FS.sni deleted, no copy or cut is recorded when the copy list first opens, and its
        ' title still ends in Copy list.
        Dim listType = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "Alrotro", "FS.sni")
        IO.File.Delete(listType)
        Open(folder)
        Dim manage = Me.Manage(window.ManageClipboardToolStripMenuItem)
        Assert.EndsWith("Copy list", manage.Text)
        Program.OnUI(manage, Sub() manage.bcan.PerformClick())
        ' The pause lets the cancelled dialog close before the window is used again.
        Threading.Thread.Sleep(1000)
        Dim second = IO.Path.Combine(folder, "b.txt")
        IO.File.WriteAllText(second, "b")
        Program.SelectTile(window, "a.txt")
        ' The copy puts a.txt on the clipboard, so the reopened list shows exactly that path.
        Program.Click(window, window.bCopy)
        manage = Me.Manage(window.ManageClipboardToolStripMenuItem)
        Assert.Equal({IO.Path.Combine(folder, "a.txt")}, Listed(manage))
        Assert.EndsWith("Copy list", manage.Text)
        Program.Trigger(manage, Sub() manage.bAddFile.PerformClick())
        ' bAddFile opens a file dialog titled Open; answering it with the second file adds that
        ' file after a.txt.
        Program.Answer("Open", second)
        Assert.Equal({IO.Path.Combine(folder, "a.txt"), second}, Listed(manage))
        ' With nothing selected, bDel shows fMessege with this text instead of removing anything.
        Program.Trigger(manage, Sub() manage.bDel.PerformClick())
        Dim message = CType(Program.Dialog("fMessege"), TaldaTro.fMessege)
        Program.OnUI(message, Sub()
                                  Assert.Equal("Please select an item to remove", message.Lmessage.Text)
                                  message.bOk.PerformClick()
                              End Sub)
        ' Removing index 0 takes out a.txt and leaves only the second file.
        Program.OnUI(manage, Sub()
                                 manage.ListB.SelectedIndex = 0
                                 manage.bDel.PerformClick()
                             End Sub)
        ' bChange asks in a Change type box; answering it writes move into FS.sni at once, before
        ' any save.
        Program.Trigger(manage, Sub() manage.bChange.PerformClick())
        Program.Answer("Change type")
        Assert.Equal("move", IO.File.ReadAllText(listType))
        ' Bsave writes the list back, so the clipboard's file drop list then holds only the second
        ' file.
        Program.OnUI(manage, Sub() manage.Bsave.PerformClick())
        Program.OnUI(window, Sub() Assert.Equal({second}, Clipboard.GetFileDropList().Cast(Of String)))
    End Sub

    <Fact>
    Public Sub ManageFavouritesAndRecentsSaveTheirListsAndTheWindowShowsThem()
        Dim other = Files.NewFolder()
        ' Favourites are seeded straight into the settings before the start, so Manage must list
        ' them in that order.
        TaldaTro.My.MySettings.Default.FavoList.Clear()
        TaldaTro.My.MySettings.Default.FavoList.AddRange({folder, other})
        Open(folder)
        Dim manage = Me.Manage(window.ManageFavouritesToolStripMenuItem)
        Assert.Equal({folder, other}, Listed(manage))
        Program.OnUI(manage, Sub()
                                 manage.ListB.SelectedIndex = 0
                                 manage.bDel.PerformClick()
                                 ' Delete and save run in one UI-thread call; save updates
                                 ' FavoList and OPPanelFavo, which are checked without reopening.
                                 manage.Bsave.PerformClick()
                             End Sub)
        Assert.Equal({other}, TaldaTro.My.MySettings.Default.FavoList.Cast(Of String))
        Assert.Equal({IO.Path.GetFileName(other)}, Names(window.OPPanelFavo))
        manage = Me.Manage(window.ManageRecentsToolStripMenuItem)
        ' BDelHis asks in a Clear list box; the recents are emptied only after Bsave.
        Program.Trigger(manage, Sub() manage.BDelHis.PerformClick())
        Program.Answer("Clear list")
        Program.OnUI(manage, Sub() manage.Bsave.PerformClick())
        Assert.Empty(TaldaTro.My.MySettings.Default.RecentList)
        Assert.Empty(Names(window.OPPanelRecent))
    End Sub
End Class
