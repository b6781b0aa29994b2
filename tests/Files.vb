''' <summary>Folders that a test makes for itself, and the stand-in runs of Copier.exe.</summary>
Module Files

    Function NewFolder() As String
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "taldatro-tests", Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Runs Copier.exe as the README does, through the clipboard stand-in, with the given items on
    ''' the clipboard, and waits for it to end by itself.
    ''' </summary>
    Function RunCopier(ByVal switches As String, ByVal ParamArray items As String()) As Integer
        Dim stub = IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "out", "stubs", "ClipboardHand.exe")
        Dim args = String.Join(" ", items.Select(Function(i) """" & i & """")) & " -- """ & switches & """"
        Dim run = Process.Start(New ProcessStartInfo("mono", """" & stub & """ " & args) With {.UseShellExecute = False})
        If Not run.WaitForExit(60000) Then
            run.Kill()
            Throw New TimeoutException("Copier.exe did not end")
        End If
        Return run.ExitCode
    End Function
End Module
