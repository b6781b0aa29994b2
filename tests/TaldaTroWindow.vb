''' <summary>
''' A test class on TaldaTro's real main window: each test gets a folder of its own, made with the
''' given items, and the window started on it, which is closed after the test.
''' </summary>
Public MustInherit Class TaldaTroWindow
    Implements IDisposable

    Protected ReadOnly folder As String
    Protected ReadOnly window As TaldaTro.fMain

    Protected Sub New(ByVal ParamArray items As String())
        Me.New(Nothing, items)
    End Sub

    ''' <summary>Also lets the test put in the folder what a name alone does not make, before the window starts.</summary>
    Protected Sub New(ByVal prepare As Action(Of String), ByVal ParamArray items As String())
        folder = Files.NewFolder(items)
        If prepare IsNot Nothing Then prepare(folder)
        window = CType(Program.Start(GetType(TaldaTro.fMain).Assembly, folder), TaldaTro.fMain)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Program.Close(window)
    End Sub

    Protected Function Item(ByVal name As String) As String
        Return IO.Path.Combine(folder, name)
    End Function
End Class
