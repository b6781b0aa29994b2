' Stand-in for the program lists that Windows keeps in its registry and that TaldaTro's Open With
' dialog and file types read. Mono keeps a registry of its own in files (HKEY_LOCAL_MACHINE and
' HKEY_CLASSES_ROOT under /etc/mono/registry), empty at first. This writes a few programs of this
' machine into it the way Windows holds them: each under SOFTWARE\Classes\Applications with its
' shell\open\command (a path in Windows' backslashes), the OpenWithList of an extension and of
' every file (*), and the type names of those extensions under HKEY_CLASSES_ROOT.
' Use: OpenWithRegistry.exe (run by build.sh once the parts are built).
Imports Microsoft.Win32

Module OpenWithRegistry

    ' Program name, its file, and the extensions it opens ("*" for every file).
    ReadOnly Programs As String()() = {
        New String() {"cat", "/bin/cat", ".txt"},
        New String() {"less", "/usr/bin/less", ".txt", "*"},
        New String() {"sh", "/bin/sh", ".sh"}}

    ' Extension, its class and the class's readable name.
    ReadOnly Types As String()() = {
        New String() {".txt", "txtfile", "Text Document"},
        New String() {".sh", "shfile", "Shell Script"},
        New String() {"Folder", "Folder", "Folder"}}

    Sub Main()
        Dim classes = Registry.LocalMachine.CreateSubKey("SOFTWARE\Classes")
        For Each program In Programs
            If Not IO.File.Exists(program(1)) Then Continue For
            Dim command = classes.CreateSubKey("Applications\" & program(0) & "\shell\open\command")
            command.SetValue("", """" & program(1).Replace("/", "\") & """ ""%1""")
            command.Close()
            For Each extension In program.Skip(2)
                classes.CreateSubKey(extension & "\OpenWithList\" & program(0)).Close()
            Next
            Console.WriteLine("registered " & program(0) & " (" & program(1) & ")")
        Next
        classes.Close()
        For Each type In Types
            Registry.ClassesRoot.CreateSubKey(type(0)).SetValue("", type(1))
            Registry.ClassesRoot.CreateSubKey(type(1)).SetValue("", type(2))
        Next
    End Sub
End Module
