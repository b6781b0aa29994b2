Imports Xunit
Imports IO = System.IO

''' <summary>
''' Tests the copier end to end. Each test builds a source tree and an empty target, runs the copier
''' with a command such as "/nc target" or "/am target", the items to hand over and a list of
''' scripted answers to its dialogs, then checks the files left behind. The counter file FSWait.sni
''' under home\Alrotro stands for transfers already running: tests set it above zero to hold a run
''' back and lower it to let the run go. A run that ends with the counter at "0" has given its place
''' back.
''' </summary>
Public Class CopierTests

    ''' <summary>
    ''' xUnit makes a new instance for each test, so these three folders are fresh for every test.
    ''' </summary>
    Private ReadOnly home As String = Files.NewFolder()
    ''' <summary>
    ''' The tests expect each file to hold its own relative name, so Copied can tell which file
    ''' landed where by reading it.
    ''' </summary>
    Private ReadOnly source As String = Files.NewFolder("a.txt", "b.txt", "fold/c.txt", "fold/inner/d.txt")
    Private ReadOnly target As String = Files.NewFolder()

    ''' <summary>
    ''' Turns names relative to source into full paths, so "fold" becomes source\fold.
    ''' </summary>
    Private Function Items(ByVal ParamArray names As String()) As String()
        Return names.Select(Function(n) IO.Path.Combine(source, n)).ToArray()
    End Function

    Private Function Copied(ByVal name As String) As String
        Return IO.File.ReadAllText(IO.Path.Combine(Me.target, name))
    End Function

    Private Function WaitFile() As String
        Return IO.Path.Combine(home, "Alrotro", "FSWait.sni")
    End Function

    <Fact>
    Public Sub CopyPutsFilesAndFoldersWithTheirContentIntoDestination()
        Files.RunCopier(home, {}, {"/nc " & target}, Items("a.txt", "b.txt", "fold"))
        Assert.Equal("a.txt", Copied("a.txt"))
        Assert.Equal("b.txt", Copied("b.txt"))
        Assert.Equal("fold/c.txt", Copied("fold/c.txt"))
        Assert.Equal("fold/inner/d.txt", Copied("fold/inner/d.txt"))
        Assert.True(IO.File.Exists(IO.Path.Combine(source, "a.txt")))
        ' The counter file was not there before this run, and it ends at "0" once the run has
        ' finished.
        Assert.Equal("0", IO.File.ReadAllText(WaitFile()))
    End Sub

    <Fact>
    Public Sub MoveTakesFilesAndRemovesSourceFolders()
        Files.RunCopier(home, {}, {"/nm " & target}, Items("a.txt", "fold"))
        Assert.Equal("a.txt", Copied("a.txt"))
        Assert.Equal("fold/inner/d.txt", Copied("fold/inner/d.txt"))
        Assert.False(IO.File.Exists(IO.Path.Combine(source, "a.txt")))
        ' The listed folder is gone as a whole, while b.txt, which was not listed, stays.
        Assert.False(IO.Directory.Exists(IO.Path.Combine(source, "fold")))
        Assert.True(IO.File.Exists(IO.Path.Combine(source, "b.txt")))
    End Sub

    <Fact>
    Public Sub MoveKeepsASourceFolderThatStillHoldsAFile()
        ' With the counter at "1", the /am run waits as if another transfer were in progress.
        IO.Directory.CreateDirectory(IO.Path.Combine(home, "Alrotro"))
        IO.File.WriteAllText(WaitFile(), "1")
        Dim run = Files.StartCopier(home, {}, {"/am " & target}, Items("fold"))
        ' The pause lets the run list fold's contents before new.txt appears.
        Threading.Thread.Sleep(4000)
        ' A file put into the folder after it was listed is not moved.
        IO.File.WriteAllText(IO.Path.Combine(source, "fold", "new.txt"), "new")
        IO.File.WriteAllText(WaitFile(), "0")
        Assert.True(run.WaitForExit(30000))
        Assert.Equal("fold/inner/d.txt", Copied("fold/inner/d.txt"))
        ' fold survives because new.txt is still in it, while its emptied subfolder inner is
        ' removed.
        Assert.True(IO.File.Exists(IO.Path.Combine(source, "fold", "new.txt")))
        Assert.False(IO.Directory.Exists(IO.Path.Combine(source, "fold", "inner")))
    End Sub

    <Fact>
    Public Sub CopiesAfterWaitWhileAnotherTransferIsRegisteredThenRunEachInTurn()
        IO.Directory.CreateDirectory(IO.Path.Combine(home, "Alrotro"))
        IO.File.WriteAllText(WaitFile(), "1")
        ' Each start has read its own items from the clipboard before the next puts its own there.
        Dim runs = {Items("a.txt", "b.txt"), Items("fold")}.Select(Function(items)
                                                                      Threading.Thread.Sleep(4000)
                                                                      Return Files.StartCopier(home, {}, {"/ac " & target}, items)
                                                                  End Function).ToArray()
        Threading.Thread.Sleep(4000)
        ' While the counter stays above zero, nothing reaches the target.
        Assert.Empty(IO.Directory.GetFileSystemEntries(target))
        ' A listed item that is gone by the time the transfer begins is passed over.
        IO.File.Delete(IO.Path.Combine(source, "a.txt"))
        ' The other transfer ends and gives its place back.
        IO.File.WriteAllText(WaitFile(), CStr(CInt(IO.File.ReadAllText(WaitFile()).Trim(ChrW(&HFEFF))) - 1))
        ' Both runs must end within 30 seconds. a.txt is not checked, since it was deleted before
        ' the transfer began.
        Assert.True(runs.All(Function(run) run.WaitForExit(30000)))
        Assert.Equal("b.txt", Copied("b.txt"))
        Assert.Equal("fold/inner/d.txt", Copied("fold/inner/d.txt"))
        ' U+FEFF is trimmed because the copier may write the counter with a byte order mark.
        Assert.Equal("0", IO.File.ReadAllText(WaitFile()).Trim(ChrW(&HFEFF)))
    End Sub

    <Theory>
    <InlineData("fConfirm.bReplace", "a.txt")>
    <InlineData("fConfirm.bSkip", "old")>
    <InlineData("fConfirm.close", "old")>
    Public Sub ExistingItemIsReplacedOnlyWhenTheDialogSaysSo(ByVal answer As String, ByVal expected As String)
        ' An "old" a.txt already in the target forces the confirm dialog. Only bReplace overwrites
        ' it, while skipping or closing keeps "old".
        IO.File.WriteAllText(IO.Path.Combine(target, "a.txt"), "old")
        Files.RunCopier(home, {answer}, {"/nc " & target}, Items("a.txt", "b.txt"))
        Assert.Equal(expected, Copied("a.txt"))
        Assert.Equal("b.txt", Copied("b.txt"))
    End Sub

    <Fact>
    Public Sub StopInTheDialogEndsTheProgram()
        IO.File.WriteAllText(IO.Path.Combine(target, "a.txt"), "old")
        Files.RunCopier(home, {"fConfirm.bStop"}, {"/nc " & target}, Items("a.txt", "b.txt"))
        Assert.Equal("old", Copied("a.txt"))
        ' Stopping at a.txt leaves b.txt uncopied, and the counter is still released.
        Assert.False(IO.File.Exists(IO.Path.Combine(target, "b.txt")))
        Assert.Equal("0", IO.File.ReadAllText(WaitFile()))
    End Sub

    <Fact>
    Public Sub ReplaceAllAnswersForTheRestWithoutAsking()
        IO.File.WriteAllText(IO.Path.Combine(target, "a.txt"), "old")
        IO.File.WriteAllText(IO.Path.Combine(target, "b.txt"), "old")
        ' Ticking chkReplace before bReplace settles b.txt as well, so only one answer is scripted
        ' for two conflicts.
        Files.RunCopier(home, {"fConfirm.chkReplace", "fConfirm.bReplace"}, {"/nc " & target}, Items("a.txt", "b.txt"))
        Assert.Equal("a.txt", Copied("a.txt"))
        Assert.Equal("b.txt", Copied("b.txt"))
    End Sub

    <Fact>
    Public Sub PauseHoldsAndStartGoesOn()
        ' 2000 files make the run last long enough for a pause to land in the middle of it.
        Dim many = Files.NewFolder(Enumerable.Range(1, 2000).Select(Function(i) "many/f" & i).ToArray())
        Dim output = Files.RunCopier(home, {"fMain.bPause", "wait:1500", "?fMain.bStart.Enabled", "fMain.bStart"}, {"/nc " & target}, IO.Path.Combine(many, "many"))
        ' A query answer starting with "?" is echoed in the output as name=value, which shows that
        ' Start was enabled while paused.
        Assert.Contains("fMain.bStart.Enabled=True", output)
        Assert.Equal(2000, IO.Directory.GetFiles(IO.Path.Combine(target, "many")).Length)
    End Sub

    <Theory>
    <InlineData("fMain.bStop")>
    <InlineData("fMain.close")>
    <InlineData("fMain.bPause wait:1500 fMain.close")>
    Public Sub StopAndClosingEndAfterTheCurrentItem(ByVal actions As String)
        Dim many = Files.NewFolder(Enumerable.Range(1, 2000).Select(Function(i) "many/f" & i).ToArray())
        Files.RunCopier(home, {"~fMain.bStop"}.Concat(actions.Split(" "c)).ToArray(), {"/nc " & target}, IO.Path.Combine(many, "many"))
        ' A count between 1 and 1999 shows the run stopped partway, after at least one item.
        Assert.InRange(IO.Directory.GetFiles(IO.Path.Combine(target, "many")).Length, 1, 1999)
        Assert.Equal("0", IO.File.ReadAllText(WaitFile()))
    End Sub

    <Fact>
    Public Sub DetailsStayExpandedForTheNextStartAndColourIsASwatch()
        IO.Directory.CreateDirectory(IO.Path.Combine(home, "Alrotro"))
        IO.File.WriteAllText(WaitFile(), "1")
        Dim swatches = Enumerable.Range(1, 10).Select(Function(i) "?fMain.bc" & i & ".BackColor")
        Dim first = Files.RunCopier(home, {"wait:1000", "?fMain.Height", "fMain.bExpand", "?fMain.Height", "?fMain.BackColor"}.Concat(swatches).Concat({"fMain.close"}).ToArray(), {"/ac " & target}, Items("a.txt"))
        IO.File.WriteAllText(WaitFile(), "1")
        Dim second = Files.RunCopier(home, {"wait:1000", "?fMain.Height", "fMain.close"}, {"/ac " & target}, Items("a.txt"))
        Assert.Equal({"fMain.Height=165", "fMain.Height=395"}, first.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries).Take(2).ToArray())
        ' 396 rather than the collapsed 165 shows the expanded state carried over to the next
        ' start.
        Assert.Contains("fMain.Height=396", second)
        Dim lines = first.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        ' The form's back colour must equal one of the ten swatch colours.
        Assert.Contains(lines(2).Split("="c)(1), lines.Skip(3).Select(Function(l) l.Split("="c)(1)))
    End Sub

    <Fact>
    Public Sub NothingToDoEndsWithoutTransfer()
        ' The runs cover three cases: no items, no command, and a destination equal to the source.
        Files.RunCopier(home, {}, {"/nc " & target})
        Files.RunCopier(home, {}, {}, Items("a.txt"))
        Files.RunCopier(home, {}, {"/nc " & source}, Items("a.txt"))
        Assert.Empty(IO.Directory.GetFileSystemEntries(target))
        Assert.Equal(3, IO.Directory.GetFileSystemEntries(source).Length)
        ' None of these runs created the counter file.
        Assert.False(IO.File.Exists(WaitFile()))
    End Sub
End Class
