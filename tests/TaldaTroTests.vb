Imports Xunit

Public Class TaldaTroTests

    <Fact>
    Public Sub StartOnFolderShowsATileForEachItem()
        Dim folder = Files.NewFolder()
        IO.Directory.CreateDirectory(IO.Path.Combine(folder, "sub"))
        IO.File.WriteAllText(IO.Path.Combine(folder, "note.txt"), "x")
        Dim window = CType(Program.Start(GetType(TaldaTro.fMain).Assembly, folder), TaldaTro.fMain)
        Try
            Dim tiles As New List(Of String)
            Program.OnUI(window, Sub() tiles.AddRange(window.PanelFolder.Controls.Cast(Of Control).Select(Function(c) c.Text)))
            Assert.Equal(New String() {"sub", "note.txt"}, tiles.ToArray())
        Finally
            Program.Close(window)
        End Try
    End Sub
End Class
