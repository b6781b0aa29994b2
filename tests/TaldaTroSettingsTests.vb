Imports Xunit

''' <summary>TaldaTro's view options and its settings dialog, kept across a restart.</summary>
Public Class TaldaTroSettingsTests
    Implements IDisposable

    Private ReadOnly folder As String = Files.NewFolder("a.txt")
    Private window As TaldaTro.fMain

    Private Sub Open()
        window = CType(Program.Start(GetType(TaldaTro.fMain).Assembly, folder), TaldaTro.fMain)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        If window IsNot Nothing AndAlso Not window.IsDisposed Then Program.Close(window)
    End Sub

    Private Sub Toggle(ByVal item As ToolStripMenuItem)
        Program.OnUI(window, Sub() Program.Press(item))
    End Sub

    <Fact>
    Public Sub ViewOptionsKeepTheirTwinsInStepAndAreSavedForTheNextStart()
        Open()
        Program.OnUI(window, Sub()
                                 window.chkMulty.Checked = True
                                 window.chkBackground.Checked = True
                                 Assert.True(window.MultiSelectToolStripMenuItem.Checked)
                                 Assert.True(window.ShowFolderBackgroundToolStripMenuItem.Checked And window.FolderBackgroundToolStripMenuItem.Checked)
                             End Sub)
        Toggle(window.NavigationPaneToolStripMenuItem)
        Toggle(window.OptionPaneToolStripMenuItem)
        Toggle(window.InformationPaneToolStripMenuItem)
        Toggle(window.AutoSaveSettingsToolStripMenuItem)
        Program.OnUI(window, Sub()
                                 Assert.False(window.PanelNavi.Visible Or window.tabC.Visible)
                                 Assert.True(window.SplitMain.Panel1Collapsed And window.ChkAutoSave.Checked)
                                 window.Size = New Size(700, 500)
                             End Sub)
        Program.Close(window)
        Open()
        Program.OnUI(window, Sub()
                                 Assert.True(window.chkMulty.Checked And window.chkBackground.Checked And window.ChkAutoSave.Checked)
                                 Assert.False(window.PanelNavi.Visible Or window.tabC.Visible)
                                 Assert.True(window.SplitMain.Panel1Collapsed)
                                 Assert.Equal(New Size(700, 500), window.Size)
                             End Sub)
    End Sub

    <Fact>
    Public Sub SettingsDialogSavesAndTheWindowAppliesAtOnce()
        IO.File.WriteAllText(IO.Path.Combine(folder, ".hidden"), "")
        Open()
        Program.Trigger(window, Sub() window.OptionsToolStripMenuItem.PerformClick())
        Dim settings = CType(Program.Dialog("fSettings"), TaldaTro.fSettings)
        Dim swatch As Color
        Program.OnUI(settings, Sub()
                                   Program.Press(settings.bDefault)
                                   Assert.Equal(New Size(120, 100), settings.picThumb.Size)
                                   swatch = settings.bc3.BackColor
                                   Program.Press(settings.bc3)
                                   CType(settings.Controls.Find("chkHidden", True)(0), CheckBox).Checked = True
                                   CType(settings.Controls.Find("chkNaviPane", True)(0), CheckBox).Checked = False
                               End Sub)
        Program.Trigger(settings, Sub() Program.Press(settings.Button4))
        Dim manage = Program.Dialog("fManage")
        Assert.Equal("Manage recents", manage.Text)
        Program.OnUI(manage, AddressOf manage.Close)
        Program.OnUI(settings, Sub() Program.Press(settings.bSave))
        Program.OnUI(window, Sub()
                                 Assert.Equal(swatch, window.BackColor)
                                 Assert.False(window.PanelNavi.Visible)
                                 Assert.Contains(".hidden", window.PanelFolder.Controls.Cast(Of Button).Select(Function(b) b.Text))
                             End Sub)
        Assert.Equal(New Size(120, 100), TaldaTro.My.Settings.ThumbSize)
    End Sub
End Class
