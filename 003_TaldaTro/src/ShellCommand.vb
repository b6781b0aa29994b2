''' <summary>
''' Starts a program as the Visual Basic Shell function does, which the project's calls reach
''' through this module. Two things that Windows reads and Mono does not are put in Mono's terms
''' first: a last quote left open, such as Copier.exe "/nc D:\Dest, which Windows reads to the end
''' of the line, is closed; and backslashes become the system's separator, for Mono finds a
''' started program's .config only by a path in its own terms. On Windows both leave the line as
''' it is.
''' </summary>
Module ShellCommand

    Function Shell(ByVal pathName As String, Optional ByVal style As AppWinStyle = AppWinStyle.MinimizedFocus, Optional ByVal wait As Boolean = False, Optional ByVal timeout As Integer = -1) As Integer
        If pathName.Count(Function(c) c = """"c) Mod 2 = 1 Then pathName &= """"
        Return Interaction.Shell(pathName.Replace("\"c, IO.Path.DirectorySeparatorChar), style, wait, timeout)
    End Function
End Module
