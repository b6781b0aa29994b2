Imports Xunit

''' <summary>TaldaTro's favourites, recent list and help, on its real main window.</summary>
Public Class TaldaTroListTests
    Implements IDisposable

    Private ReadOnly folder As String = Files.NewFolder("a.txt")
    Private ReadOnly log As String = IO.Path.Combine(Files.NewFolder(), "stubs.log")
    Private window As TaldaTro.fMain

    Public Sub New()
        Environment.SetEnvironmentVariable("TALDATRO_STUB_LOG", log)
    End Sub

    Private Sub Open(ByVal ParamArray args As String())
        window = CType(Program.Start(GetType(TaldaTro.fMain).Assembly, args), TaldaTro.fMain)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If window IsNot Nothing AndAlso Not window.IsDisposed Then Program.Close(window)
    End Sub

    Private Shared Function Names(ByVal panel As Control) As String()
        Return panel.Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray()
    End Function

    <Fact>
    Public Sub FavouritesAddOnceOpenRemoveAndClear()
        Open(folder)
        Program.Click(window, window.bAddFavo)
        Program.Click(window, window.bAddFavo)
        Dim favourites = TaldaTro.My.MySettings.Default.FavoList
        Assert.Equal(folder, favourites(0))
        Assert.Equal(1, favourites.Cast(Of String).Count(Function(f) f = folder))
        Dim name = IO.Path.GetFileName(folder)
        Assert.Contains(name, Names(window.OPPanelFavo))

        Program.Click(window, window.BCom)
        Dim tile = window.OPPanelFavo.Controls.Cast(Of Button).First(Function(b) b.Text = name)
        Program.Click(window, tile)
        Program.Click(window, tile)
        Assert.Equal(folder, window.cmbAdd.Tag.ToString())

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

        Program.Trigger(window, Sub() Program.Press(window.bClearFavo))
        Program.Answer("My favorites")
        Assert.Empty(favourites)
        Assert.Empty(Names(window.OPPanelFavo))
    End Sub

    <Fact>
    Public Sub ClosingPutsTheShownPlaceFirstAndKeepsSix()
        Dim recents = TaldaTro.My.MySettings.Default.RecentList
        recents.Clear()
        For i As Integer = 1 To 6
            recents.Add(Files.NewFolder())
        Next
        Open(folder)
        Program.Close(window)
        Assert.Equal(6, recents.Count)
        Assert.Equal(folder, recents(0))
        Open(folder)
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
            If IO.File.Exists(log) AndAlso IO.File.ReadAllLines(log).Length = 2 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal({"Help.exe /Main", "Help.exe /Search"}, IO.File.ReadAllLines(log))
    End Sub
End Class
