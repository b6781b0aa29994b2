Imports Xunit

Public Class HelpDeskTests

    ''' <summary>
    ''' Program.Start runs Help Desk's entry point with these switches on an STA thread of its own.
    ''' It returns the first newly visible form named fMain, which is cast back to Help Desk's main
    ''' window.
    ''' </summary>
    Private Shared Function StartHelp(ByVal ParamArray args As String()) As Help_Desk.fMain
        Return CType(Program.Start(GetType(Help_Desk.fMain).Assembly, args), Help_Desk.fMain)
    End Function

    <Fact>
    Public Sub MainWindowShowsTopicTreeWithAPageForEachTopic()
        Dim window = StartHelp()
        Try
            Dim topics As New List(Of TreeNode)
            ' The tree belongs to the runner thread, so its nodes are copied out through OnUI and
            ' the asserts then run on the test thread.
            Program.OnUI(window, Sub() topics.AddRange(window.TreeV.Nodes.Cast(Of TreeNode)))
            Assert.Equal("Welcome", topics.First().Text)
            Assert.Equal(New String() {"Topics", "Search"}, window.tabC.TabPages.Cast(Of TabPage).Select(Function(p) p.Text).ToArray())
            ' Pages are the top-level nodes and their direct children that carry a Tag. Each Tag
            ' is a path under the startup folder, exactly 15 are expected, and each must name an
            ' existing file.
            Dim pages = topics.Concat(topics.SelectMany(Function(n) n.Nodes.Cast(Of TreeNode))).Where(Function(n) n.Tag IsNot Nothing)
            Assert.Equal(15, pages.Count())
            For Each node In pages
                Assert.True(IO.File.Exists(IO.Path.Combine(Application.StartupPath, node.Tag.ToString())), node.Tag.ToString())
            Next
        Finally
            Program.Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub SearchSwitchSelectsSearchTabAndItsBox()
        ' The /Search switch should open on the second tab, index 1, with the find box already
        ' holding focus. Focus is read on the window's thread like the other control state.
        Dim window = StartHelp("/Search")
        Try
            Dim focused As Boolean
            Program.OnUI(window, Sub() focused = window.tFind.Focused)
            Assert.Equal(1, window.tabC.SelectedIndex)
            Assert.True(focused)
        Finally
            Program.Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub SearchListsEveryPageHoldingTheWordWhateverItsCase()
        Dim window = StartHelp()
        Try
            Dim found As String() = Nothing, enabled As Boolean
            ' The word is typed in capitals while pages such as Clipboard are not, so a hit shows
            ' the search ignores case. With text in the box, bSearch must be enabled and be the
            ' AcceptButton.
            Program.OnUI(window, Sub()
                                     window.tabC.SelectedIndex = 1
                                     window.tFind.Text = "CLIPBOARD"
                                     Assert.True(window.bSearch.Enabled)
                                     Assert.Same(window.bSearch, window.AcceptButton)
                                     window.bSearch.PerformClick()
                                     found = window.ListB.Items.Cast(Of String).ToArray()
                                 End Sub)
            Assert.Contains("Clipboard", found)
            Assert.Contains("Transfer", found)
            For Each page In found
                ' Each result is a page name whose .htm file must sit in the startup folder.
                Assert.True(IO.File.Exists(IO.Path.Combine(Application.StartupPath, page & ".htm")), page)
            Next

            ' A word no page holds leaves one entry, "No results found", and disables the list so
            ' that entry cannot be chosen.
            Program.OnUI(window, Sub()
                                     window.tFind.Text = "qqzzqq"
                                     window.bSearch.PerformClick()
                                     found = window.ListB.Items.Cast(Of String).ToArray()
                                     enabled = window.ListB.Enabled
                                 End Sub)
            Assert.Equal(New String() {"No results found"}, found)
            Assert.False(enabled)

            ' Clearing the box must disable bSearch and unset AcceptButton, so Return no longer
            ' starts a search.
            Program.OnUI(window, Sub() window.tFind.Text = "")
            Assert.False(window.bSearch.Enabled)
            Assert.Null(window.AcceptButton)
        Finally
            Program.Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub NavigationButtonsShowBorderWhileHovered()
        Dim window = StartHelp()
        Try
            ' OnMouseEnter and OnMouseLeave are protected, so reflection raises them without a
            ' real pointer. Each navigation button's border must go to 1 on hover and back to 0 on
            ' leave.
            Dim hover = GetType(Control).GetMethod("OnMouseEnter", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            Dim leave = GetType(Control).GetMethod("OnMouseLeave", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            For Each button In {window.BBack, window.BForward, window.BRefresh}
                Program.OnUI(window, Sub() hover.Invoke(button, {EventArgs.Empty}))
                Assert.Equal(1, button.FlatAppearance.BorderSize)
                Program.OnUI(window, Sub() leave.Invoke(button, {EventArgs.Empty}))
                Assert.Equal(0, button.FlatAppearance.BorderSize)
            Next
        Finally
            Program.Close(window)
        End Try
    End Sub

    ''' <summary>
    ''' Xvfb has no window manager, so Mono never reports a window as maximized here: only the
    ''' setting that closing stores is seen.
    ''' </summary>
    <Fact>
    Public Sub ClosingStoresWhetherTheWindowWasMaximized()
        ' Max is set to True first, so False after closing can only come from what closing wrote.
        Help_Desk.My.MySettings.Default.Max = True
        Program.Close(StartHelp())
        Assert.False(Help_Desk.My.MySettings.Default.Max)
    End Sub
End Class
