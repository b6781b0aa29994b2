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
End Module
