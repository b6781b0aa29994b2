''' <summary>
''' A test class on TaldaTro's real main window: each test gets a folder of its own, made with the
''' given items, and the window started on it, which is closed after the test.
''' </summary>
Public MustInherit Class TaldaTroWindow
    Implements IDisposable

    Protected ReadOnly folder As String
    Protected ReadOnly window As TaldaTro.fMain

    Protected Sub New(ByVal ParamArray items As String())
        folder = Files.NewFolder(items)
        window = CType(Program.Start(GetType(TaldaTro.fMain).Assembly, folder), TaldaTro.fMain)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Program.Close(window)
    End Sub

    Protected Function Item(ByVal name As String) As String
        Return IO.Path.Combine(folder, name)
    End Function
End Class
