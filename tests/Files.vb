''' <summary>Folders that a test makes for itself, and runs of Copier.exe as the README starts it.</summary>
Module Files

    Function NewFolder(ByVal ParamArray files As String()) As String
        Dim folder = IO.Path.Combine(IO.Path.GetTempPath(), "taldatro-tests", Guid.NewGuid().ToString("N"))
        IO.Directory.CreateDirectory(folder)
        For Each file In files
            IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(IO.Path.Combine(folder, file)))
            IO.File.WriteAllText(IO.Path.Combine(folder, file), file)
        Next
        Return folder
    End Function

    ''' <summary>
    ''' Starts Copier.exe through the clipboard stand-in with the given items on the clipboard and
    ''' the steps of Driver beside it, with home (and so My Documents and the settings) in the
    ''' given folder.
    ''' </summary>
    Function StartCopier(ByVal home As String, ByVal steps As String(), ByVal switches As String(), ByVal ParamArray items As String()) As Process
        Dim quote = Function(s As String) """" & s & """"
        Dim args = String.Join(" ", steps.Concat({"--"}).Concat(items).Select(quote)) & " -- " & String.Join(" ", switches.Select(quote))
        Dim info As New ProcessStartInfo("mono", quote(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Tests.exe")) & " " & args) With {
            .UseShellExecute = False, .RedirectStandardOutput = True}
        info.EnvironmentVariables("HOME") = home
        Return Process.Start(info)
    End Function

    ''' <summary>Runs Copier.exe to its end and hands back what the steps read.</summary>
    Function RunCopier(ByVal home As String, ByVal steps As String(), ByVal switches As String(), ByVal ParamArray items As String()) As String
        Dim run = StartCopier(home, steps, switches, items)
        Dim output = run.StandardOutput.ReadToEndAsync()
        If Not run.WaitForExit(60000) Then
            run.Kill()
            Throw New TimeoutException("Copier.exe did not end")
        End If
        Return output.Result
    End Function

    ''' <summary>Points the Windows program stand-ins of stubs/bin at a log of this test's own.</summary>
    Function StubLog() As String
        Dim log = IO.Path.Combine(NewFolder(), "stubs.log")
        Environment.SetEnvironmentVariable("TALDATRO_STUB_LOG", log)
        Return log
    End Function

    ''' <summary>Waits for the stand-ins' log and hands back, and clears, the last command line in it.</summary>
    Function Started(ByVal log As String) As String
        For i As Integer = 1 To 50
            If IO.File.Exists(log) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Dim line = IO.File.ReadAllLines(log).Last()
        IO.File.Delete(log)
        Return line
    End Function
End Module
