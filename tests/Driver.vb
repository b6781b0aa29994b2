Imports System.Reflection
Imports System.Threading

''' <summary>
''' Test helper process: runs the clipboard stand-in, and through it Copier.exe's own start, in
''' this process, while a script works Copier's windows as a person would. Each step waits for a
''' shown window of the form it names: "fConfirm.bReplace" clicks a button, "fConfirm.chkReplace"
''' ticks a box, "fMain.close" closes the window, "~fMain.bStop" waits until that control is
''' enabled, "?fMain.Height" writes a value to the output and "wait:500" pauses. Forms and controls are found by name, for Copier.exe is loaded from out/.
''' Use: Tests.exe step [step ...] -- stand-in arguments
''' </summary>
Module Driver

    <STAThread()>
    Sub Main(ByVal args As String())
        Dim split As Integer = Array.IndexOf(args, "--")
        Dim steps = args.Take(split).ToArray()
        Dim script As New Thread(Sub() RunSteps(steps)) With {.IsBackground = True}
        script.Start()
        Dim stub = Assembly.LoadFrom(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "out", "stubs", "ClipboardHand.exe"))
        stub.EntryPoint.Invoke(Nothing, New Object() {args.Skip(split + 1).ToArray()})
    End Sub

    Private Sub RunSteps(ByVal steps As String())
        For Each [step] In steps
            If [step].StartsWith("wait:") Then
                Thread.Sleep(CInt([step].Substring(5)))
                Continue For
            End If
            Dim read = [step].StartsWith("?")
            Dim parts = [step].TrimStart("?"c, "~"c).Split("."c)
            Dim window = Program.Dialog(parts(0))
            ' A person looks at a window a moment before acting on it.
            Thread.Sleep(500)
            If Not read AndAlso parts(1) <> "close" Then
                Dim target = window.Controls.Find(parts(1), True)(0)
                While Not target.Enabled
                    Thread.Sleep(20)
                End While
            End If
            If Not [step].StartsWith("~") Then window.Invoke(New Action(Sub() Act(window, parts, read)))
            Thread.Sleep(300)
        Next
    End Sub

    Private Sub Act(ByVal window As Form, ByVal parts As String(), ByVal read As Boolean)
        Dim found = window.Controls.Find(parts(1), True)
        Dim target As Object = If(found.Length = 0, window, found(0))
        If read Then
            Console.WriteLine(String.Join(".", parts) & "=" & CallByName(target, parts.Last(), CallType.Get).ToString())
        ElseIf parts(1) = "close" Then
            window.Close()
        ElseIf TypeOf target Is CheckBox Then
            CType(target, CheckBox).Checked = True
        Else
            CType(target, Button).PerformClick()
        End If
    End Sub
End Module
