Imports Xunit

Public Class CopierTests

    <Fact>
    Public Sub CopyPutsFilesAndFoldersIntoDestination()
        Dim source = Files.NewFolder(), target = Files.NewFolder()
        IO.File.WriteAllText(IO.Path.Combine(source, "a.txt"), "a")
        IO.File.WriteAllText(IO.Path.Combine(source, "b.txt"), "b")
        IO.Directory.CreateDirectory(IO.Path.Combine(source, "fold"))
        IO.File.WriteAllText(IO.Path.Combine(source, "fold", "c.txt"), "c")

        Files.RunCopier("/nc " & target, IO.Path.Combine(source, "a.txt"), IO.Path.Combine(source, "b.txt"), IO.Path.Combine(source, "fold"))

        Assert.Equal("a", IO.File.ReadAllText(IO.Path.Combine(target, "a.txt")))
        Assert.Equal("b", IO.File.ReadAllText(IO.Path.Combine(target, "b.txt")))
        Assert.Equal("c", IO.File.ReadAllText(IO.Path.Combine(target, "fold", "c.txt")))
        Assert.True(IO.File.Exists(IO.Path.Combine(source, "a.txt")))
    End Sub
End Class
