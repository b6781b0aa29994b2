Imports Xunit

''' <summary>TaldaTro's start, folder view, navigation and selection, on its real main window.</summary>
Public Class TaldaTroViewTests
    Implements IDisposable

    ''' <summary>
    ''' Stays Nothing until a test calls Open.
    ''' </summary>
    Private window As TaldaTro.fMain

    ''' <summary>
    ''' Passes the arguments through Program.Start as start-up arguments of the application's
    ''' assembly. The form it returns is kept for the test and for Dispose.
    ''' </summary>
    Private Sub Open(ByVal ParamArray args As String())
        window = CType(Program.Start(GetType(TaldaTro.fMain).Assembly, args), TaldaTro.fMain)
    End Sub

    ''' <summary>
    ''' xUnit calls this after each test. The guard covers a test that never reached a started
    ''' window.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        If window IsNot Nothing Then Program.Close(window)
    End Sub

    ''' <summary>
    ''' Copies the tiles to an array inside the UI call, so callers can enumerate them on the test
    ''' thread without touching the live Controls collection.
    ''' </summary>
    Private Function Tiles() As Button()
        Dim found As Button() = Nothing
        Program.OnUI(window, Sub() found = window.PanelFolder.Controls.Cast(Of Button).ToArray())
        Return found
    End Function

    ''' <summary>
    ''' The tests treat the combo's Tag as the location on show: a folder path or "Computer".
    ''' </summary>
    Private Function Shown() As String
        Return window.cmbAdd.Tag.ToString()
    End Function

    ''' <summary>
    ''' LINQ First throws when no tile has that text, which fails the test at that point.
    ''' </summary>
    Private Function Tile(ByVal name As String) As Button
        Return Tiles().First(Function(b) b.Text = name)
    End Function

    <Fact>
    Public Sub StartOnFileOpensItsFolder()
        Dim folder = Files.NewFolder("note.txt")
        Open(IO.Path.Combine(folder, "note.txt"))
        ' Starting on a file's path shows the folder that holds it, with the file as its only
        ' tile.
        Assert.Equal(folder, Shown())
        Assert.Equal({"note.txt"}, Tiles().Select(Function(b) b.Text))
    End Sub

    <Fact>
    Public Sub StartOnComputerShowsComputerView()
        Open("computer")
        Assert.Equal("Computer", Shown())
        Assert.True(window.SplitDrives.Visible)
    End Sub

    <Fact>
    Public Sub HiddenItemsShowOnlyWithShowHiddenFilesInLightGrey()
        ' The dot-named item is left out of the first listing. It appears, drawn in light grey,
        ' only after the Show Hidden Files menu item is clicked.
        Dim folder = Files.NewFolder("seen.txt", ".hidden")
        Open(folder)
        Assert.Equal({"seen.txt"}, Tiles().Select(Function(b) b.Text))
        Program.OnUI(window, Sub() window.ShowHiddenFilesToolStripMenuItem.PerformClick())
        Assert.Equal(Color.LightGray, Tile(".hidden").ForeColor)
        Assert.Equal(2, Tiles().Length)
    End Sub

    <Fact>
    Public Sub MoreThanFiftyItemsUseTheCompactLayout()
        ' 51 items is one more than fifty, and every tile must then take the 180 by 25 size.
        Open(Files.NewFolder(Enumerable.Range(1, 51).Select(Function(i) "f" & i & ".txt").ToArray()))
        Assert.Equal(51, Tiles().Length)
        Assert.All(Tiles(), Sub(b) Assert.Equal(New Size(180, 25), b.Size))
    End Sub

    <Fact>
    Public Sub NavigationButtonsKeepBackAndForwardLists()
        Dim folder = Files.NewFolder("sub/inner.txt")
        Dim subfolder = IO.Path.Combine(folder, "sub")
        Open(folder)
        ' The path is typed into the combo and confirmed with bGo, as a user would. Both steps
        ' share one UI call.
        Program.OnUI(window, Sub()
                                 window.cmbAdd.Text = subfolder
                                 window.bGo.PerformClick()
                             End Sub)
        Assert.Equal(subfolder, Shown())
        Assert.Equal("sub : Alrotro FileScout", window.Text)
        Assert.Equal({"inner.txt"}, Tiles().Select(Function(b) b.Text))
        ' Trace of the lists: folder, then sub by bGo. Back returns to folder, and Forward returns
        ' to sub. Up gives folder again, then Computer, then Documents. The final Back lands on
        ' Computer, so Back follows the latest visits rather than the earlier Back/Forward steps.
        Program.Click(window, window.BBack)
        Assert.Equal(folder, Shown())
        Program.OnUI(window, Sub() window.GoForwardToolStripMenuItem.PerformClick())
        Assert.Equal(subfolder, Shown())
        Program.Click(window, window.bUp)
        Assert.Equal(folder, Shown())
        Program.Click(window, window.BCom)
        Assert.Equal("Computer", Shown())
        Program.Click(window, window.BDoc)
        Assert.Equal(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), Shown())
        Program.Click(window, window.BBack)
        Assert.Equal("Computer", Shown())
    End Sub

    <Fact>
    Public Sub DoubleClickOnFolderTileOpensIt()
        Dim folder = Files.NewFolder("sub/inner.txt")
        Open(folder)
        ' Two separate clicks on the same tile stand in for a double click.
        Program.Click(window, Tile("sub"))
        Program.Click(window, Tile("sub"))
        Assert.Equal(IO.Path.Combine(folder, "sub"), Shown())
    End Sub

    <Fact>
    Public Sub DoubleClickOnDocumentOpensOpenWith()
        Dim folder = Files.NewFolder("note.txt")
        Open(folder)
        Program.Click(window, Tile("note.txt"))
        Dim click = Tile("note.txt")
        ' The second click raises the protected OnClick through reflection. It is posted with
        ' BeginInvoke and not waited on, so the test thread is free to look for the Open With form
        ' while the handler runs.
        window.BeginInvoke(New Action(Sub() click.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(click, {EventArgs.Empty})))
        Dim openWith As Form = Nothing
        ' Looks for a visible form named fOpenWith up to 100 times, 100 ms apart.
        For i As Integer = 1 To 100
            openWith = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Name = "fOpenWith" AndAlso f.Visible)
            If openWith IsNot Nothing Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotNull(openWith)
        Assert.Equal(IO.Path.Combine(folder, "note.txt"), CType(openWith, TaldaTro.fOpenWith).path)
        ' Closes the form so it does not outlive the test.
        Program.Close(openWith)
    End Sub

    <Fact>
    Public Sub SelectionFollowsClicksAndTheInfoPaneShowsTheItem()
        Open(Files.NewFolder("a.txt", "b.txt", "c.txt"))
        Program.Click(window, window.BSelAll)
        Assert.All(Tiles(), Sub(b) Assert.Equal(Color.DarkGray, b.BackColor))
        Assert.Equal("3 items selected", window.lblName.Text)
        Program.Click(window, window.bDeselect)
        Program.Click(window, Tile("a.txt"))
        Assert.Equal(Color.DarkGray, Tile("a.txt").BackColor)
        Assert.Equal("a.txt", window.lblName.Text)
        Program.Click(window, window.bDeselect)
        Program.OnUI(window, Sub() window.chkMulty.Checked = True)
        ' With multi-select on, each click toggles one tile: a on, b on, a off, leaving only b.
        ' The 600 ms pauses keep consecutive clicks apart.
        For Each name In {"a.txt", "b.txt", "a.txt"}
            Threading.Thread.Sleep(600)
            Program.Click(window, Tile(name))
        Next
        Assert.Equal("1 items selected", window.lblName.Text)
        ' Inverting that selection of b selects a and c and clears b to Transparent.
        Program.Click(window, window.bSeleInverse)
        Assert.Equal({Color.DarkGray, Color.Transparent, Color.DarkGray}, {"a.txt", "b.txt", "c.txt"}.Select(Function(n) Tile(n).BackColor))
        Program.OnUI(window, Sub() window.chkMulty.Checked = False)
        ' With multi-select off again, a click on the empty panel clears every tile's selection.
        Program.Click(window, window.PanelFolder)
        Assert.All(Tiles(), Sub(b) Assert.NotEqual(Color.DarkGray, b.BackColor))
    End Sub

    <Fact>
    Public Sub WatcherFollowsChangesMadeByOthers()
        Dim folder = Files.NewFolder("a.txt")
        Open(folder)
        ' Waits before writing so the file change is made after the window has finished opening
        ' the folder.
        Threading.Thread.Sleep(1500)
        IO.File.WriteAllText(IO.Path.Combine(folder, "b.txt"), "b")
        ' Polls up to 50 times, 100 ms apart, for the second tile to appear.
        For i As Integer = 1 To 50
            If Tiles().Length = 2 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        ' Sorted because tile order is not part of what is checked here.
        Assert.Equal({"a.txt", "b.txt"}, Tiles().Select(Function(b) b.Text).OrderBy(Function(n) n))
    End Sub
    <Fact>
    Public Sub StartWithoutArgumentShowsComputerAndTips()
        Open()
        Assert.Equal("Computer", Shown())
        ' Starting with no argument also opens a form named fWhatsNew. The test closes it so it
        ' does not remain open after the window.
        Dim tips = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Name = "fWhatsNew")
        Assert.NotNull(tips)
        Program.Close(tips)
    End Sub

    <Fact>
    Public Sub TypingAndKeypadMoveBetweenTiles()
        Open(Files.NewFolder("alpha.txt", "beta.txt", "gamma.txt", "al/x.txt"))
        ' Calls the protected Control handler of that name on the window, through reflection and
        ' on the UI thread, as if the key came from the keyboard.
        Dim raise = Sub(name As String, args As EventArgs) Program.OnUI(window, Sub() GetType(Control).GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(window, {args}))
        ' Typing "g" then "a" builds the prefix "ga", which only gamma.txt matches.
        raise("OnKeyPress", New KeyPressEventArgs("g"c))
        raise("OnKeyPress", New KeyPressEventArgs("a"c))
        Assert.True(Tile("gamma.txt").Focused)
        ' After a pause the typing starts again; the folder "al", shorter than "alp", is passed over.
        Threading.Thread.Sleep(2000)
        For Each key In "alp"
            raise("OnKeyPress", New KeyPressEventArgs(key))
        Next
        Assert.True(Tile("alpha.txt").Focused)
        ' Focus starts on the first tile in control order, and NumPad6 must move it to the next
        ' one.
        Dim order = Tiles()
        Program.OnUI(window, Sub() order(0).Focus())
        raise("OnKeyDown", New KeyEventArgs(Keys.NumPad6))
        Assert.True(order(1).Focused)
    End Sub

    <Fact>
    Public Sub FoldersTabOpensTheSelectedFolder()
        Dim folder = Files.NewFolder("sub/inner.txt")
        Open(folder)
        Program.OnUI(window, Sub()
                                 ' Index 1 is the Folders page, whose single TreeView is walked
                                 ' from the "/" root.
                                 window.tabInfo.SelectedIndex = 1
                                 Dim tree = window.tabPageFolders.Controls.OfType(Of TreeView).Single()
                                 Dim node = tree.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = "/")
                                 ' Splitting on "/" follows the path one segment at a time. Each
                                 ' node is expanded before its children are searched, so the child
                                 ' nodes are present for First to find.
                                 For Each part In IO.Path.Combine(folder, "sub").Split({"/"c}, StringSplitOptions.RemoveEmptyEntries)
                                     node.Expand()
                                     node = node.Nodes.Cast(Of TreeNode).First(Function(n) n.Text = part)
                                 Next
                                 ' Selecting the node is enough to list that folder in the panel.
                                 tree.SelectedNode = node
                             End Sub)
        Assert.Equal({"inner.txt"}, Tiles().Select(Function(b) b.Text))
    End Sub

    <Fact>
    Public Sub FolderIconComesFromDesktopIniAndTheProgressBarCountsTheItems()
        Dim folder = Files.NewFolder("plain/a.txt", "marked/a.txt", "note.txt")
        ' Only "marked" gets a Desktop.ini, so the test can compare it with "plain": 48 pixels
        ' wide against 16.
        IO.File.WriteAllText(IO.Path.Combine(folder, "marked", "Desktop.ini"), "[.ShellClassInfo]" & vbCrLf & "IconIndex=2" & vbCrLf)
        Open(folder)
        Assert.Equal(48, Tile("marked").Image.Width)
        Assert.Equal(16, Tile("plain").Image.Width)
        Program.OnUI(window, Sub()
                                 ' The three top-level items are plain, marked and note.txt, and
                                 ' the bar is hidden once they are listed.
                                 Assert.Equal(3, window.pPro.Maximum)
                                 Assert.False(window.pPro.Visible)
                             End Sub)
    End Sub

    <Fact>
    Public Sub OpenOpensTheSelectedFolder()
        Dim folder = Files.NewFolder("sub/inner.txt")
        Open(folder)
        ' One click only selects the folder tile. bExecute then opens the selected folder.
        Program.Click(window, Tile("sub"))
        Program.Click(window, window.bExecute)
        Assert.Equal(IO.Path.Combine(folder, "sub"), Shown())
    End Sub

    <Fact>
    Public Sub PasteIsEnabledWhileTheClipboardHoldsFiles()
        Open(Files.NewFolder("a.txt"))
        ' Sets the clipboard to the first given file, or clears it when none is given, inside a UI
        ' call. It then waits 1.5 s and clicks bDeselect, and reports whether Paste ended up
        ' enabled.
        Dim pasteAfterTick = Function(files As String())
                                 Program.OnUI(window, Sub() If files.Length = 0 Then Clipboard.Clear() Else Clipboard.SetFileDropList(New Specialized.StringCollection From {files(0)}))
                                 Threading.Thread.Sleep(1500)
                                 Program.Click(window, window.bDeselect)
                                 Return window.bPaste.Enabled
                             End Function
        Assert.True(pasteAfterTick({IO.Path.Combine(Shown(), "a.txt")}))
        Assert.False(pasteAfterTick({}))
    End Sub

    <Fact>
    Public Sub FiltersByNameExtensionSizeAllTogetherAndClear()
        Dim folder = Files.NewFolder("report.txt", "notes.md", "sub/inner.txt")
        ' New Byte(600 * 1024) has an upper bound of 614400, so the file is 614401 bytes.
        IO.File.WriteAllBytes(IO.Path.Combine(folder, "big.bin"), New Byte(600 * 1024) {})
        Open(folder)
        ' Makes the change and reads the visible tile names in the same UI call, sorted, so the
        ' result reflects exactly that change.
        Dim shownAfter = Function(change As Action)
                             Dim names As String() = Nothing
                             Program.OnUI(window, Sub()
                                                      change()
                                                      names = window.PanelFolder.Controls.Cast(Of Button).Where(Function(b) b.Visible).Select(Function(b) b.Text).OrderBy(Function(n) n).ToArray()
                                                  End Sub)
                             Return names
                         End Function
        Assert.Equal({"report.txt"}, shownAfter(Sub() window.txtFiltFileName.Text = "rep"))
        ' The name box still holds "rep", yet notes.md shows. A single filter change does not
        ' combine with the other boxes.
        Assert.Equal({"notes.md"}, shownAfter(Sub() window.txtFilterExten.Text = ".md"))
        Assert.Equal({"big.bin"}, shownAfter(Sub() window.cmbFileSize.SelectedIndex = 2))
        ' bFilterAll applies all boxes together: name "b", no extension and size choice 2 leave
        ' only big.bin.
        Assert.Equal({"big.bin"}, shownAfter(Sub()
                                                 window.txtFiltFileName.Text = "b"
                                                 window.txtFilterExten.Text = ""
                                                 Program.Press(window.bFilterAll)
                                             End Sub))
        ' The extension matches without a leading dot. inner.txt sits inside "sub", so it is not a
        ' tile.
        Assert.Equal({"report.txt"}, shownAfter(Sub()
                                                    window.txtFiltFileName.Text = ""
                                                    window.cmbFileSize.SelectedIndex = 1
                                                    window.txtFilterExten.Text = "txt"
                                                    Program.Press(window.bFilterAll)
                                                End Sub))
        Assert.Equal({"report.txt"}, shownAfter(Sub()
                                                    window.cmbFileSize.SelectedIndex = 0
                                                    Program.Press(window.bFilterAll)
                                                End Sub))
        ' Clearing the filters brings back all four tiles: report.txt, notes.md, sub and big.bin.
        Assert.Equal(4, shownAfter(Sub() Program.Press(window.bClarFilters)).Length)
    End Sub
End Class
