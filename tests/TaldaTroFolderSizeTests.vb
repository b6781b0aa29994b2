Imports Xunit

''' <summary>
''' The info pane's folder size on TaldaTro's real main window, in a process of its own: the count runs
''' in the background and reports back through the first window thread (see TaldaTroAppearanceTests).
''' </summary>
Public Class TaldaTroFolderSizeTests
    Inherits TaldaTroWindow

    Public Sub New()
        MyBase.New(Sub(folder)
                       IO.Directory.CreateDirectory(IO.Path.Combine(folder, "sub"))
                       IO.File.WriteAllBytes(IO.Path.Combine(folder, "sub", "a.bin"), New Byte(999) {})
                       IO.File.WriteAllBytes(IO.Path.Combine(folder, "sub", "b.bin"), New Byte(535) {})
                       ' A folder that is still being counted when the next one is selected.
                       IO.Directory.CreateDirectory(IO.Path.Combine(folder, "many"))
                       For i As Integer = 1 To 5000
                           IO.File.WriteAllBytes(IO.Path.Combine(folder, "many", i & ".bin"), New Byte(99) {})
                       Next
                   End Sub)
    End Sub

    <Fact>
    Public Sub InfoPaneCountsAFolderSizeInTheBackground()
        Program.SelectTile(window, "many")
        Threading.Thread.Sleep(100)
        Program.SelectTile(window, "sub")
        Assert.Equal("sub", window.lblName.Text)
        For i As Integer = 1 To 50
            If window.lblFoldSize.Text = "1.5 KB" Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Equal("1.5 KB", window.lblFoldSize.Text)
    End Sub
End Class
