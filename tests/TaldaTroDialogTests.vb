Imports Xunit

''' <summary>TaldaTro's properties, folder appearance, open with, tips, about and error dialogs.</summary>
Public Class TaldaTroDialogTests
    Inherits TaldaTroWindow

    ''' <summary>
    ''' StubLog gives each test instance a log of its own and sets TALDATRO_STUB_LOG, so programs
    ''' started from here write their command lines there. Files.Started later reads the last line
    ''' and deletes the log.
    ''' </summary>
    Private ReadOnly log As String = Files.StubLog()

    Public Sub New()
        MyBase.New("a.txt", "b.txt", "sub/inner.txt")
    End Sub

    ''' <summary>
    ''' Returns a panel's buttons, read on the dialog's thread. The cast fails if the panel holds
    ''' any other kind of control.
    ''' </summary>
    Private Shared Function Buttons(ByVal dialog As Form, ByVal panel As Panel) As Button()
        Dim found As Button() = Nothing
        Program.OnUI(dialog, Sub() found = panel.Controls.Cast(Of Button).ToArray())
        Return found
    End Function

    <Fact>
    Public Sub PropertiesOfAFileShowItAndOkAppliesItsBoxes()
        Program.SelectTile(window, "a.txt")
        Program.Trigger(window, Sub() window.PropertiesToolStripMenuItem1.PerformClick())
        Dim props = CType(Program.Dialog("fProperties"), TaldaTro.fProperties)
        ' The pause gives the properties dialog time to fill its fields before they are read.
        Threading.Thread.Sleep(1500)
        Dim seen As String() = Nothing
        Program.OnUI(props, Sub() seen = {props.TabFile.Visible.ToString(), props.FileText.Text, props.FileSize.Text, props.FileType.Text, props.FileModifd.Text})
        ' "5 Bytes" matches the five characters of a.txt's own name as its content. The modified
        ' field must equal the file's last write time formatted by ToString.
        Assert.Equal({"True", "a.txt", "5 Bytes", "Text Document", IO.File.GetLastWriteTime(Item("a.txt")).ToString()}, seen)
        Program.OnUI(props, Sub()
                                props.FileReadOnly.Checked = True
                                props.bOK.PerformClick()
                            End Sub)
        ' Ticking read-only and pressing OK must leave ReadOnly as the file's only attribute.
        Assert.Equal(IO.FileAttributes.ReadOnly, IO.File.GetAttributes(Item("a.txt")))
    End Sub

    <Fact>
    Public Sub OpenWithListsRegistryProgramsAndOpensTheFileWithOne()
        Dim script = Item("run.sh")
        ' The script only touches a marker file, so the marker appearing proves the chosen program
        ' ran the file. Refresh then gives run.sh a tile.
        IO.File.WriteAllText(script, "touch '" & Item("opened") & "'" & vbLf)
        Program.Click(window, window.BRefresh)
        Program.RightClick(window, Program.Tile(window, "run.sh"))
        ' The last entry of the Open With submenu opens the modal fOpenWith dialog, so it is
        ' triggered without waiting.
        Program.Trigger(window, Sub() window.OpenWithMenus.DropDownItems.Cast(Of ToolStripItem).Last().PerformClick())
        Dim openWith = CType(Program.Dialog("fOpenWith"), TaldaTro.fOpenWith)
        Program.OnUI(openWith, Sub() openWith.tabC.SelectedIndex = 1)
        ' All programs must be exactly cat, less and sh, sorted here since their order is free.
        ' The recommended tab must list sh first and then less.
        Assert.Equal({"cat", "less", "sh"}, Buttons(openWith, openWith.PanelAllApp).Select(Function(b) b.Text).OrderBy(Function(t) t))
        Program.OnUI(openWith, Sub() openWith.tabC.SelectedIndex = 2)
        Dim recommended = Buttons(openWith, openWith.PanelSpeciApp)
        Assert.Equal({"sh", "less"}, recommended.Select(Function(b) b.Text))
        Program.Click(openWith, recommended(0))
        Program.OnUI(openWith, Sub() openWith.bOK.PerformClick())
        ' The started program runs on its own, so the marker is polled for about five seconds.
        For i As Integer = 1 To 50
            If IO.File.Exists(Item("opened")) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.True(IO.File.Exists(Item("opened")))
        Program.RightClick(window, Program.Tile(window, "run.sh"))
        ' After being used, sh must come first in the Open With submenu.
        Program.OnUI(window, Sub() Assert.Equal("sh", window.OpenWithMenus.DropDownItems(0).Text))
    End Sub

    <Fact>
    Public Sub MyProgramsAddFromTheFileDialogRemoveAndClear()
        Program.Trigger(window, Sub() window.MyProgramsToolStripMenuItem.PerformClick())
        Dim openWith = CType(Program.Dialog("fOpenWith"), TaldaTro.fOpenWith)
        Dim mine = Function() Buttons(openWith, openWith.PanelMyPro).Select(Function(b) b.Tag.ToString)
        ' Each Add opens a file dialog titled "Select a program", answered by typing a path.
        ' Buttons hold the path in their Tag, and cat is expected before sh although sh was added
        ' first.
        For Each chosen In {"/bin/sh", "/bin/cat"}
            Program.Trigger(openWith, Sub() openWith.bAdd.PerformClick())
            Program.Answer("Select a program", chosen)
        Next
        Assert.Equal({"/bin/cat", "/bin/sh"}, mine())
        ' The second button, /bin/sh, is selected and Button1 removes it. Button2 then asks for
        ' confirmation in a box titled "My program list", which Return accepts and which empties
        ' the list.
        Program.Click(openWith, Buttons(openWith, openWith.PanelMyPro)(1))
        Program.OnUI(openWith, Sub() openWith.Button1.PerformClick())
        Assert.Equal({"/bin/cat"}, mine())
        Program.Trigger(openWith, Sub() openWith.Button2.PerformClick())
        Program.Answer("My program list")
        Assert.Empty(mine())
        Program.OnUI(openWith, Sub() openWith.bCan.PerformClick())
    End Sub
    <Fact>
    Public Sub TipsWindowPagesAndStartupBoxesKeptByOk()
        Program.OnUI(window, Sub() window.TipsAndLessonsToolStripMenuItem.PerformClick())
        Dim tips = CType(Program.Dialog("fWhatsNew"), TaldaTro.fWhatsNew)
        Assert.True(IO.File.Exists(IO.Path.Combine(Application.StartupPath, "WhatsNew.htm")))
        Dim page = IO.File.ReadAllText(IO.Path.Combine(Application.StartupPath, "Tips.htm"))
        ' Each named tip must appear as an anchor name in Tips.htm.
        For Each topic In {"Using_Number_keys_to_navigate_files_and_folders_", "Using_multiple_selection_", "Using_my_favorites_and_recent_list_", "Change_volume_label_", "Changing_default_file_managing_software_", "Manage_open_with_programs_", "Change_image_thumbnail_size_", "Change_folder_appearance_", "Get_the_help_"}
            Assert.Contains("name=""" & topic & """", page)
        Next
        Program.OnUI(tips, Sub()
                               tips.chkTips.Checked = False
                               tips.chkWhtsNew.Checked = True
                               tips.bOK.PerformClick()
                           End Sub)
        ' OK must save both boxes, ShowTips as False and ShowWhatsNew as True.
        Assert.False(TaldaTro.My.Settings.ShowTips)
        Assert.True(TaldaTro.My.Settings.ShowWhatsNew)
    End Sub

    <Fact>
    Public Sub AboutShowsTheAssemblyAndTheMemoryInUse()
        Program.Trigger(window, Sub() window.AboutToolStripMenuItem.PerformClick())
        Dim about = CType(Program.Dialog("fAbout"), TaldaTro.fAbout)
        Threading.Thread.Sleep(1500)
        Dim seen As String() = Nothing
        Program.OnUI(about, Sub() seen = {about.lProduct.Text, about.lVersion.Text, about.lcopyright.Text, about.lDes.Text, about.lSize.Text})
        ' The first four labels are fixed texts. The fifth must be a number followed by KB or MB.
        Assert.Equal({": TaldaTro", ": 1.0.0.0", "Copyright © Alrotro", "File manager with its copier and help desk"}, seen.Take(4))
        Assert.Matches("^: [0-9.]+ (KB|MB)$", seen(4))
        Program.OnUI(about, Sub() about.bOk.PerformClick())
    End Sub

    ''' <summary>
    ''' OnKeyDown is protected, so reflection raises F1 on the dialog itself, without focus or X
    ''' keyboard events.
    ''' </summary>
    Private Shared Sub PressF1(ByVal dialog As Form)
        Program.OnUI(dialog, Sub() dialog.GetType().GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(dialog, {New KeyEventArgs(Keys.F1)}))
    End Sub

    <Fact>
    Public Sub F1InEachDialogStartsHelpDeskWithItsTopic()
        Program.SelectTile(window, "sub")
        ' Each tuple holds the menu item, the form name it opens and the switch expected after
        ' Help.exe, with none for properties. Started clears the log each time, so one dialog's
        ' call cannot satisfy the next.
        For Each opened In {Tuple.Create(window.MyProgramsToolStripMenuItem, "fOpenWith", " /OpenWith"), Tuple.Create(window.OptionsToolStripMenuItem, "fSettings", " /Settings"),
                            Tuple.Create(window.ManageFavouritesToolStripMenuItem, "fManage", " /Favorites"), Tuple.Create(window.PropertiesToolStripMenuItem1, "fProperties", ""),
                            Tuple.Create(window.FolderAppearanceToolStripMenuItem, "fChnageIconBack", " /Appearance"), Tuple.Create(window.TipsAndLessonsToolStripMenuItem, "fWhatsNew", " /WhatsNew")}
            Program.Trigger(window, Sub() opened.Item1.PerformClick())
            Dim dialog = Program.Dialog(opened.Item2)
            PressF1(dialog)
            Assert.Equal("Help.exe" & opened.Item3, Files.Started(log))
            Program.OnUI(dialog, AddressOf dialog.Close)
        Next
    End Sub

    <Fact>
    Public Sub ErrorDialogShowsTheFailureAndItsHelp()
        Dim path = Environment.GetEnvironmentVariable("PATH")
        ' Narrowing PATH to /usr/bin:/bin makes Button9's action fail with the message checked
        ' below. Finally restores it for the tests that follow.
        Environment.SetEnvironmentVariable("PATH", "/usr/bin:/bin")
        Try
            Program.Trigger(window, Sub() Program.Press(window.Button9))
            Dim message = CType(Program.Dialog("fMessege"), TaldaTro.fMessege)
            Program.OnUI(message, Sub() Assert.Equal("Performance does not support your OS", message.Lmessage.Text))
            PressF1(message)
            ' F1 on the error dialog must start Help.exe with /Error.
            Assert.Equal("Help.exe /Error", Files.Started(log))
            Program.OnUI(message, Sub() message.bOk.PerformClick())
        Finally
            Environment.SetEnvironmentVariable("PATH", path)
        End Try
    End Sub
End Class
