''' <summary>
''' Starts a program as the Visual Basic Shell function does, which the project's calls reach
''' through this module. Windows reads a command line whose last quote is left open, such as
''' Copier.exe "/nc D:\Dest, to its end; Mono refuses to start it, so that quote is closed first.
''' </summary>
Module ShellCommand

    Function Shell(ByVal pathName As String, Optional ByVal style As AppWinStyle = AppWinStyle.MinimizedFocus, Optional ByVal wait As Boolean = False, Optional ByVal timeout As Integer = -1) As Integer
        If pathName.Count(Function(c) c = """"c) Mod 2 = 1 Then pathName &= """"
        Return Interaction.Shell(pathName, style, wait, timeout)
    End Function
End Module
