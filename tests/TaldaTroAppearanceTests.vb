Imports Xunit

''' <summary>
''' A folder's look: its icon, its background and picture thumbnails, on TaldaTro's real main window.
''' Pictures load in the background and report back through the first window thread of a process
''' under Mono, so each such test has a class, and so a process, of its own.
''' </summary>
Public Class TaldaTroAppearanceTests
    Inherits TaldaTroWindow

    Public Sub New()
        MyBase.New("a.txt", "sub/inner.txt")
    End Sub

    <Fact>
    Public Sub FolderAppearanceWritesIconAndBackgroundThatTheViewShowsAndNoneRemoves()
        ' An 8 by 8 PNG is saved into the test folder, to be picked as the background through the
        ' Open dialog.
        Dim picture = Item("pic.png")
        Using bitmap As New Bitmap(8, 8)
            bitmap.Save(picture, Imaging.ImageFormat.Png)
        End Using
        Dim settings = Item("sub/Folder settings")
        Program.SelectTile(window, "sub")
        ' Trigger is used instead of OnUI because the appearance dialog is modal and would hold
        ' the window thread. Program.Dialog then waits until it is shown.
        Program.Trigger(window, Sub() window.FolderAppearanceToolStripMenuItem.PerformClick())
        Dim look = CType(Program.Dialog("fChnageIconBack"), TaldaTro.fChnageIconBack)
        Program.OnUI(look, Sub() look.rbAnyIco.Checked = True)
        Program.Trigger(look, Sub() Program.Press(look.bconBrowse))
        ' Mono does not list the file dialog among open forms, so Answer focuses the window titled
        ' Open with xdotool, types the icon's path and presses Return.
        Program.Answer("^Open$", IO.Path.Combine(Application.StartupPath, "icons", "1.ico"))
        Program.OnUI(look, Sub() look.rbBack.Checked = True)
        Program.Trigger(look, Sub() Program.Press(look.bBack))
        Program.Answer("^Open$", picture)
        Program.OnUI(look, Sub() look.bOK.PerformClick())
        ' OK must write icon.ico and background.jpg into sub's "Folder settings" folder. The sub
        ' tile must then show a 48 pixel wide image.
        Assert.True(IO.File.Exists(IO.Path.Combine(settings, "icon.ico")))
        Assert.True(IO.File.Exists(IO.Path.Combine(settings, "background.jpg")))
        Assert.Equal(48, Program.Tile(window, "sub").Image.Width)
        Program.OnUI(window, Sub() window.chkBackground.Checked = True)
        Program.OnUI(window, Sub()
                                 window.cmbAdd.Text = Item("sub")
                                 window.bGo.PerformClick()
                             End Sub)
        Dim background As Image = Nothing
        ' The background loads in the background, so the panel is polled every 100 ms, for about
        ' five seconds at most.
        For i As Integer = 1 To 50
            Threading.Thread.Sleep(100)
            Program.OnUI(window, Sub() background = window.PanelFolder.BackgroundImage)
            If background IsNot Nothing Then Exit For
        Next
        Assert.NotNull(background)
        Program.Click(window, window.bUp)
        Program.SelectTile(window, "sub")
        Program.Trigger(window, Sub() window.FolderAppearanceToolStripMenuItem.PerformClick())
        look = CType(Program.Dialog("fChnageIconBack"), TaldaTro.fChnageIconBack)
        ' Choosing the default icon and no background, then OK, must leave the settings folder
        ' with no files.
        Program.OnUI(look, Sub()
                               look.rbDefault.Checked = True
                               look.rbNone.Checked = True
                               look.bOK.PerformClick()
                           End Sub)
        Assert.Empty(IO.Directory.GetFiles(settings))
    End Sub

End Class
