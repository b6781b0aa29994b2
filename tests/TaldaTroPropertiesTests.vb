Imports Xunit

''' <summary>
''' Properties of a folder and of several items, and the dialogs that its buttons open. A class,
''' and so a process, of its own: Mono's X11 layer gives way under many dialogs in one process.
''' </summary>
Public Class TaldaTroPropertiesTests
    Inherits TaldaTroWindow

    Public Sub New()
        ' The same three items as the file tests: two files and sub holding inner.txt.
        MyBase.New("a.txt", "b.txt", "sub/inner.txt")
    End Sub

    Private Function Properties() As TaldaTro.fProperties
        Program.Trigger(window, Sub() window.PropertiesToolStripMenuItem1.PerformClick())
        Dim props = CType(Program.Dialog("fProperties"), TaldaTro.fProperties)
        ' The 1.5 s pause comes before any caller reads the dialog's counts or labels.
        Threading.Thread.Sleep(1500)
        Return props
    End Function

    <Fact>
    Public Sub PropertiesOfAFolderAndOfSeveralItemsCountTheirContent()
        Program.SelectTile(window, "sub")
        Dim props = Properties()
        ' sub holds one file and no folder, so its folder tab reads 0 Folders, 1 Files.
        Program.OnUI(props, Sub() Assert.Equal({"True", "0 Folders, 1 Files"}, {props.TabFolder.Visible.ToString(), props.FoldContent.Text}))
        ' Button9 and Button10 both open fChnageIconBack on sub's path, on tabs 0 and 1; each is
        ' cancelled before the next.
        For Each button In {props.Button9, props.Button10}
            Program.Trigger(props, Sub() Program.Press(button))
            Dim look = CType(Program.Dialog("fChnageIconBack"), TaldaTro.fChnageIconBack)
            Program.OnUI(look, Sub()
                                   Assert.Equal(Item("sub"), look.path)
                                   Assert.Equal(If(button Is props.Button9, 0, 1), look.TabC.SelectedIndex)
                                   look.bCan.PerformClick()
                               End Sub)
            ' As a person would, the next click waits for the closed dialog to have returned.
            Threading.Thread.Sleep(1000)
        Next
        Program.OnUI(props, Sub() props.bCan.PerformClick())
        ' BSelAll selects a.txt, b.txt and sub, which gives 3 items; their content counts a.txt,
        ' b.txt and inner.txt as files and no folder, giving 0 Folders, 3 Files.
        Program.Click(window, window.BSelAll)
        props = Properties()
        Program.OnUI(props, Sub() Assert.Equal({"True", "3 items", "0 Folders, 3 Files"}, {props.TabMany.Visible.ToString(), props.ManyText.Text, props.ManyContent.Text}))
        Program.OnUI(props, Sub()
                                ' One press of ManyReadOnly sets read-only on every selected item,
                                ' which is checked on a.txt.
                                Program.Press(props.ManyReadOnly)
                                props.bOK.PerformClick()
                            End Sub)
        Assert.True(IO.File.GetAttributes(Item("a.txt")).HasFlag(IO.FileAttributes.ReadOnly))
        ' A box left grey keeps each item's own flag.
        IO.File.SetAttributes(Item("a.txt"), IO.FileAttributes.Normal)
        Threading.Thread.Sleep(1500)
        Program.Click(window, window.BSelAll)
        props = Properties()
        Program.OnUI(props, Sub()
                                ' Only ManyHiddn is pressed, so the read-only box stays grey:
                                ' a.txt stays writable after its flag was cleared, and b.txt stays
                                ' read-only.
                                Program.Press(props.ManyHiddn)
                                props.bOK.PerformClick()
                            End Sub)
        Assert.False(IO.File.GetAttributes(Item("a.txt")).HasFlag(IO.FileAttributes.ReadOnly))
        Assert.True(IO.File.GetAttributes(Item("b.txt")).HasFlag(IO.FileAttributes.ReadOnly))
    End Sub

    <Fact>
    Public Sub PropertiesInTheComputerViewOpenNothingWithoutALetteredDrive()
        Program.SelectTile(window, "sub")
        Program.Click(window, window.BCom)
        Program.Trigger(window, Sub() window.PropertiesToolStripMenuItem1.PerformClick())
        Threading.Thread.Sleep(1500)
        ' With no lettered drive in the computer view, no fProperties form opens and the main
        ' window stays shown.
        Assert.DoesNotContain("fProperties", Application.OpenForms.Cast(Of Form).Select(Function(f) f.Name))
        Assert.True(window.Visible)
    End Sub

    <Fact>
    Public Sub PropertiesOfAFileOpensOpenWithForIt()
        Program.SelectTile(window, "a.txt")
        Dim props = Properties()
        ' Button1 opens fOpenWith on the file's own path; both dialogs are then cancelled.
        Program.Trigger(props, Sub() Program.Press(props.Button1))
        Dim openWith = CType(Program.Dialog("fOpenWith"), TaldaTro.fOpenWith)
        Program.OnUI(openWith, Sub()
                                   Assert.Equal(Item("a.txt"), openWith.path)
                                   openWith.bCan.PerformClick()
                               End Sub)
        Program.OnUI(props, Sub() props.bCan.PerformClick())
    End Sub
End Class
