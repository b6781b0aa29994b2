Imports Xunit

''' <summary>TaldaTro's view options and its settings dialog, kept across a restart.</summary>
Public Class TaldaTroSettingsTests
    Implements IDisposable

    ''' <summary>
    ''' Each test gets a fresh folder holding a.txt, which every Open shows.
    ''' </summary>
    Private ReadOnly folder As String = Files.NewFolder("a.txt")
    Private window As TaldaTro.fMain

    Private Sub Open()
        ' Open is called again after a close to check what the next start reads back.
        window = CType(Program.Start(GetType(TaldaTro.fMain).Assembly, folder), TaldaTro.fMain)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Closes only a window that was started and is still open; tests that reopen have already
        ' closed the first one.
        If window IsNot Nothing AndAlso Not window.IsDisposed Then Program.Close(window)
    End Sub

    Private Sub Toggle(ByVal item As ToolStripMenuItem)
        ' Each press flips one view option from its state at the start.
        Program.OnUI(window, Sub() Program.Press(item))
    End Sub

    <Fact>
    Public Sub ViewOptionsKeepTheirTwinsInStepAndAreSavedForTheNextStart()
        ' The file starts with a dot, so its tile appears only once hidden files are shown.
        IO.File.WriteAllText(IO.Path.Combine(folder, ".hidden"), "")
        Open()
        Program.OnUI(window, Sub()
                                 ' Checking the boxes must tick their menu twins; chkBackground
                                 ' drives two menu items.
                                 window.chkMulty.Checked = True
                                 window.chkBackground.Checked = True
                                 Assert.True(window.MultiSelectToolStripMenuItem.Checked)
                                 Assert.True(window.ShowFolderBackgroundToolStripMenuItem.Checked And window.FolderBackgroundToolStripMenuItem.Checked)
                             End Sub)
        Toggle(window.NavigationPaneToolStripMenuItem)
        Toggle(window.OptionPaneToolStripMenuItem)
        Toggle(window.InformationPaneToolStripMenuItem)
        Toggle(window.AutoSaveSettingsToolStripMenuItem)
        Toggle(window.ShowHiddenFilesToolStripMenuItem)
        Program.OnUI(window, Sub()
                                 ' After one press each, the navigation pane and tabC are hidden,
                                 ' Panel1 is collapsed and auto save is on.
                                 Assert.False(window.PanelNavi.Visible Or window.tabC.Visible)
                                 Assert.True(window.SplitMain.Panel1Collapsed And window.ChkAutoSave.Checked)
                                 ' The size is set last, before the close, so the next start must
                                 ' come back at 700 by 500.
                                 window.Size = New Size(700, 500)
                             End Sub)
        ' The new window must read back the checks, the pane states, the size and the shown hidden
        ' file.
        Program.Close(window)
        Open()
        Program.OnUI(window, Sub()
                                 Assert.True(window.chkMulty.Checked And window.chkBackground.Checked And window.ChkAutoSave.Checked)
                                 Assert.False(window.PanelNavi.Visible Or window.tabC.Visible)
                                 Assert.True(window.SplitMain.Panel1Collapsed)
                                 Assert.Equal(New Size(700, 500), window.Size)
                                 Assert.Contains(".hidden", window.PanelFolder.Controls.Cast(Of Button).Select(Function(b) b.Text))
                             End Sub)
    End Sub

    <Fact>
    Public Sub SettingsDialogSavesAndTheWindowAppliesAtOnce()
        IO.File.WriteAllText(IO.Path.Combine(folder, ".hidden"), "")
        ' The information pane starts off, so chkInfoPane below must unfold Panel1 once the
        ' settings are saved.
        TaldaTro.My.Settings.PaneInfo = False
        Open()
        Program.Trigger(window, Sub() window.OptionsToolStripMenuItem.PerformClick())
        Dim settings = CType(Program.Dialog("fSettings"), TaldaTro.fSettings)
        Dim swatch As Color
        Program.OnUI(settings, Sub()
                                   ' bDefault resets the dialog, which makes the thumbnail 120 by
                                   ' 100; that value is checked as saved at the end.
                                   Program.Press(settings.bDefault)
                                   Assert.Equal(New Size(120, 100), settings.picThumb.Size)
                                   ' The first swatch's colour is taken before bc10 and then bc1
                                   ' are pressed; bc1, pressed last, is the choice that the
                                   ' window's BackColor must match.
                                   swatch = settings.bc1.BackColor
                                   Program.Press(settings.bc10)
                                   Program.Press(settings.bc1)
                                   ' These boxes are found by name with a search through nested
                                   ' controls.
                                   CType(settings.Controls.Find("chkHidden", True)(0), CheckBox).Checked = True
                                   CType(settings.Controls.Find("chkNaviPane", True)(0), CheckBox).Checked = False
                                   CType(settings.Controls.Find("chkInfoPane", True)(0), CheckBox).Checked = True
                               End Sub)
        ' Button4 opens fManage titled Manage recents, which is closed on its own thread before
        ' saving.
        Program.Trigger(settings, Sub() Program.Press(settings.Button4))
        Dim manage = Program.Dialog("fManage")
        Assert.Equal("Manage recents", manage.Text)
        Program.OnUI(manage, AddressOf manage.Close)
        Program.OnUI(settings, Sub() Program.Press(settings.bSave))
        Program.OnUI(window, Sub()
                                 Assert.Equal(swatch, window.BackColor)
                                 ' Saving applies at once: chkNaviPane off hides PanelNavi,
                                 ' chkInfoPane on unfolds Panel1, and the hidden file's tile is
                                 ' shown.
                                 Assert.False(window.PanelNavi.Visible Or window.SplitMain.Panel1Collapsed)
                                 Assert.Contains(".hidden", window.PanelFolder.Controls.Cast(Of Button).Select(Function(b) b.Text))
                             End Sub)
        Assert.Equal(New Size(120, 100), TaldaTro.My.Settings.ThumbSize)
    End Sub

    <Fact>
    Public Sub FontAndColourDialogsRedValueAndRandomColourAtTheNextStart()
        Open()
        Program.Trigger(window, Sub() window.OptionsToolStripMenuItem.PerformClick())
        Dim settings = CType(Program.Dialog("fSettings"), TaldaTro.fSettings)
        Program.Trigger(settings, Sub() Program.Press(settings.bFont))
        ' The title is matched with anchors so that only the dialog called exactly Font is
        ' answered, with Bold.
        Program.Answer("^Font$", "Bold")
        ' Mono's colour dialog takes no keys: its red swatch and its OK are clicked where it draws them.
        Program.Trigger(settings, Sub() Program.Press(settings.BSelect))
        Threading.Thread.Sleep(1000)
        For Each spot In {"15 54", "39 281"}
            ' xdotool waits for the visible Color window, moves to each spot within it and clicks;
            ' each run may take up to 20 s, and half a second follows it.
            Process.Start(New ProcessStartInfo("xdotool", "search --sync --onlyvisible --maxdepth 1 --name ^Color$ mousemove --window %1 " & spot & " click 1") With {.UseShellExecute = False}).WaitForExit(20000)
            Threading.Thread.Sleep(500)
        Next
        Program.OnUI(settings, Sub()
                                   ' Red value 95 and random colour are set in the same call as
                                   ' the save, so both are stored by one bSave.
                                   settings.nmRed.Value = 95
                                   CType(settings.Controls.Find("chkRandColor", True)(0), CheckBox).Checked = True
                                   Program.Press(settings.bSave)
                               End Sub)
        Assert.True(TaldaTro.My.Settings.ItemFont.Bold)
        Assert.Equal(95, TaldaTro.My.Settings.RedValue)
        ' The colour picked in the dialog paints the window red at once.
        Program.OnUI(window, Sub() Assert.Equal(Color.Red.ToArgb(), window.BackColor.ToArgb()))
        Program.Close(window)
        Open()
        ' With random colour on, the next start paints the window with one of the ten swatches bc1
        ' to bc10, read from fSettings' default instance.
        Program.OnUI(window, Sub() Assert.Contains(window.BackColor, Enumerable.Range(1, 10).Select(Function(n) TaldaTro.My.Forms.fSettings.Controls.Find("bc" & n, True)(0).BackColor)))
    End Sub
End Class
