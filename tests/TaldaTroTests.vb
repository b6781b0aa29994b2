Imports Xunit

''' <summary>
''' Each test starts TaldaTro itself, either in this process or as a process of its own, and closes
''' or ends it.
''' </summary>
Public Class TaldaTroTests

    Private Shared Function StartTaldaTro(ByVal ParamArray args As String()) As TaldaTro.fMain
        Return CType(Program.Start(GetType(TaldaTro.fMain).Assembly, args), TaldaTro.fMain)
    End Function

    Private Shared Function Tiles(ByVal window As TaldaTro.fMain) As String()
        Dim names As String() = Nothing
        ' Tile texts are read on the window's thread in control order, so the assert checks order
        ' as well as names.
        Program.OnUI(window, Sub() names = window.PanelFolder.Controls.Cast(Of Control).Select(Function(c) c.Text).ToArray())
        Return names
    End Function

    ''' <summary>
    ''' Polls up to 100 times at 100 ms, about 10 s, for at least count lines; it returns what is
    ''' there even if fewer, or an empty array if the log was never written, so the asserts show the
    ''' shortfall.
    ''' </summary>
    Private Shared Function LogLines(ByVal log As String, ByVal count As Integer) As String()
        For i As Integer = 1 To 100
            If IO.File.Exists(log) AndAlso IO.File.ReadAllLines(log).Length >= count Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Return If(IO.File.Exists(log), IO.File.ReadAllLines(log), New String() {})
    End Function

    ''' <summary>Starts TaldaTro on a folder in a process of its own, as a person starts it, with Driver's steps and the given home.</summary>
    Private Shared Function StartAlone(ByVal home As String, ByVal folder As String, ByVal ParamArray steps As String()) As Process
        ' Steps come first, then --, then TaldaTro.exe and the quoted folder; output is redirected
        ' so that callers can read the values printed by ? steps.
        Dim info As New ProcessStartInfo("mono", """" & IO.Path.Combine(Application.StartupPath, "Tests.exe") & """ " & String.Join(" ", steps) & " -- TaldaTro.exe """ & folder & """") With {.UseShellExecute = False, .RedirectStandardOutput = True}
        ' Two runs given the same home read the same saved settings, which the next-start test
        ' relies on.
        info.EnvironmentVariables("HOME") = home
        Return Process.Start(info)
    End Function

    <Fact>
    Public Sub StartOnFolderShowsATileForEachItem()
        Dim folder = Files.NewFolder("note.txt", "sub/inner.txt")
        Dim window = StartTaldaTro(folder)
        Try
            ' The folder comes first although note.txt sorts before sub, so folders are listed
            ' ahead of files.
            Assert.Equal(New String() {"sub", "note.txt"}, Tiles(window))
        Finally
            Program.Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub ControlShortcutsStartTheirWindowsPrograms()
        Dim log = Files.StubLog()
        Dim window = StartTaldaTro(Files.NewFolder())
        Try
            ' Sixteen buttons, each expected to log one line; six of those lines are checked by
            ' text.
            Dim names = {"bProgramFeatures", "Button20", "Button11", "Button18", "Button14", "Button21", "Button12", "Button2", "Button9", "Button13", "Button15", "Button19", "Button22", "Button16", "Button3", "bControlPanel"}
            Program.OnUI(window, Sub()
                                     For Each name In names
                                         Dim button = CType(window.Controls.Find(name, True)(0), Button)
                                         ' OnClick is invoked by reflection, which raises each
                                         ' Click even for buttons that are not visible on the
                                         ' current page.
                                         button.GetType().GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(button, {EventArgs.Empty})
                                     Next
                                 End Sub)
            Dim lines = LogLines(log, names.Length)
            Assert.Equal(names.Length, lines.Length)
            Assert.Contains("rundll32.exe shell32.dll,Control_RunDLL Appwiz.cpl,,0", lines)
            Assert.Contains("rundll32.exe shell32.dll,Control_RunDLL Main.cpl keyboard", lines)
            Assert.Contains("dxdiag", lines)
            Assert.Contains("perfmon", lines)
            Assert.Contains("winver", lines)
            Assert.Contains("Control", lines)

            Program.OnUI(window, Sub() window.SaveAsToolStripMenuItem.PerformClick())
            ' The seventeenth line comes from Save as and names FSRegX.exe with this program's
            ' startup folder.
            Assert.Equal("FSRegX.exe " & Application.StartupPath, LogLines(log, names.Length + 1).Last())
        Finally
            Program.Close(window)
        End Try
    End Sub

    <Fact>
    Public Sub StartWithWhatIsNoPathHandsItToExplorerAndEnds()
        Dim log = Files.StubLog()
        ' shell:nowhere is not a path: TaldaTro must hand it to explorer and end within 30 s.
        Dim run = Process.Start(New ProcessStartInfo("mono", IO.Path.Combine(Application.StartupPath, "TaldaTro.exe") & " shell:nowhere") With {.UseShellExecute = False})
        Assert.True(run.WaitForExit(30000))
        Assert.Equal({"explorer shell:nowhere"}, LogLines(log, 1))
    End Sub

    <Fact>
    Public Sub NewWindowAndRestartStartTaldaTroAgain()
        Dim log = Files.StubLog()
        Dim folder = Files.NewFolder("a.txt")
        ' Without the stand-ins on the PATH, perfmon is missing and Button9 shows the error dialog.
        Dim info As New ProcessStartInfo("mono", """" & IO.Path.Combine(Application.StartupPath, "Tests.exe") & """ fMain.NewToolStripMenuItem wait:2000 fMain.Button9 fMessege.Button1 -- TaldaTro.exe """ & folder & """") With {.UseShellExecute = False}
        info.EnvironmentVariables("HOME") = Files.NewFolder()
        ' The path is cut down to the system folders, so the program Button9 starts cannot be
        ' found there.
        info.EnvironmentVariables("PATH") = "/usr/bin:/bin"
        Dim run = Process.Start(info)
        Dim lines = LogLines(log, 2)
        ' A run still going after 10 s is killed so it does not outlive the test, and the assert
        ' then fails.
        Dim ended = run.WaitForExit(10000)
        If Not ended Then run.Kill()
        Assert.True(ended)
        ' The first line is the new window, started as Tests.exe on the folder; the second is the
        ' restart, ending with the same TaldaTro arguments.
        Assert.Equal("Tests.exe " & folder, lines(0))
        Assert.EndsWith("-- TaldaTro.exe " & folder, lines(1))
    End Sub

    <Fact>
    Public Sub ManageDoubleClickOpensTheItemInANewWindow()
        Dim log = Files.StubLog()
        Dim folder = Files.NewFolder("a.txt")
        ' The last step acts on ListB, which holds the favourite just added, and the new window it
        ' opens is logged as Tests.exe on the folder.
        Dim run = StartAlone(Files.NewFolder(), folder, "fMain.bAddFavo", "fMain.ManageFavouritesToolStripMenuItem", "fManage.ListB")
        Dim lines = LogLines(log, 1)
        ' There is no close step, so the run is killed once the log line has been read or the wait
        ' has run out.
        run.Kill()
        Assert.Equal({"Tests.exe " & folder}, lines)
    End Sub

    <Fact>
    Public Sub FavouritesRecentsAndMyProgramsAreThereAtTheNextStart()
        Dim home = Files.NewFolder()
        Dim folder = Files.NewFolder()
        Dim first = StartAlone(home, folder, "fMain.bAddFavo", "fMain.MyProgramsToolStripMenuItem", "fOpenWith.bAdd", "wait:5000", "fOpenWith.close", "fMain.close")
        ' While the first run waits, this process answers the Select a program dialog with
        ' /bin/sh.
        Program.Answer("Select a program", "/bin/sh")
        Assert.True(first.WaitForExit(60000))
        ' The second run shares the home; each ? step prints the name with = and the tile texts,
        ' and ReadToEnd returns once the run has closed its output.
        Dim shown = StartAlone(home, folder, "?fMain.OPPanelFavo.Controls", "?fMain.OPPanelRecent.Controls", "fMain.MyProgramsToolStripMenuItem", "?fOpenWith.PanelMyPro.Controls", "fOpenWith.close", "fMain.close").StandardOutput.ReadToEnd()
        Dim name = IO.Path.GetFileName(folder)
        Assert.Contains("fMain.OPPanelFavo.Controls=" & name, shown)
        Assert.Contains("fMain.OPPanelRecent.Controls=" & name, shown)
        ' The added program /bin/sh is shown by its file name, sh.
        Assert.Contains("fOpenWith.PanelMyPro.Controls=sh", shown)
    End Sub
End Class
