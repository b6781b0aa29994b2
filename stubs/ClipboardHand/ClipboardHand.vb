' Stand-in for the desktop handing files over the clipboard to Copier.exe. Mono's clipboard does
' not carry a file drop list from one process to another, so this puts the paths it is given on
' the clipboard in its own process and then runs Copier.exe's own start (its My.MyApplication
' entry point, loaded from the Copier.exe beside TaldaTro.exe) in this same process, with the
' command line that TaldaTro would give. It does nothing of the copying itself.
' Use: ClipboardHand.exe [path ...] -- [argument for Copier.exe ...]
Module ClipboardHand

    <STAThread()>
    Sub Main(ByVal args As String())
        Dim split As Integer = Array.IndexOf(args, "--")
        If split < 0 Then split = args.Length
        Dim files As New Specialized.StringCollection
        For i As Integer = 0 To split - 1
            files.Add(IO.Path.GetFullPath(args(i)))
        Next
        If files.Count > 0 Then
            Clipboard.SetFileDropList(files)
        Else
            Clipboard.Clear()
        End If
        Dim copierArgs As String() = args.Skip(split + 1).ToArray()
        Dim copier = Reflection.Assembly.LoadFrom(IO.Path.Combine(IO.Path.GetDirectoryName(GetType(ClipboardHand).Assembly.Location), "..", "Copier.exe"))
        copier.EntryPoint.Invoke(Nothing, New Object() {copierArgs})
    End Sub
End Module
