Imports System.Reflection
Imports System.Threading

''' <summary>
''' Test helper process: runs the clipboard stand-in, and through it Copier.exe's own start, or
''' TaldaTro's own start when the part's arguments begin with TaldaTro.exe, in this process, while
''' a script works the windows as a person would. Each step waits for a shown window of the form it
''' names: "fConfirm.bReplace" clicks a button or menu item, "fConfirm.chkReplace" ticks a box,
''' "fMain.close" closes the window, "fManage.ListB" double clicks a list's first item, "~fMain.bStop" waits until that control is enabled,
''' "?fMain.Height" writes a value to the output ("?fMain.OPPanelFavo.Controls" the texts of a
''' panel's controls) and "wait:500" pauses. Forms and controls are
''' found by name, for Copier.exe is loaded from out/.
''' Use: Tests.exe step [step ...] -- stand-in arguments | TaldaTro.exe argument
''' </summary>
Module Driver

    <STAThread()>
    Sub Main(ByVal args As String())
        ' A part that starts its own program again (TaldaTro's new window, a restart) starts this
        ' one here: it says so in the stand-ins' log and ends.
        If Environment.GetEnvironmentVariable("TESTS_DRIVER_RUNNING") IsNot Nothing Then
            IO.File.AppendAllText(Environment.GetEnvironmentVariable("TALDATRO_STUB_LOG"), "Tests.exe " & String.Join(" ", args) & vbLf)
            Return
        End If
        Environment.SetEnvironmentVariable("TESTS_DRIVER_RUNNING", "1")
        Dim split As Integer = Array.IndexOf(args, "--")
        Dim steps = args.Take(split).ToArray()
        Dim script As New Thread(Sub() RunSteps(steps)) With {.IsBackground = True}
        script.Start()
        Dim part = args.Skip(split + 1).ToArray()
        Dim start = If(part.FirstOrDefault() = "TaldaTro.exe", GetType(TaldaTro.fMain).Assembly, Assembly.LoadFrom(IO.Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "..", "out", "stubs", "ClipboardHand.exe")))
        start.EntryPoint.Invoke(Nothing, New Object() {If(part.FirstOrDefault() = "TaldaTro.exe", part.Skip(1).ToArray(), part)})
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
            If Not read AndAlso parts(1) <> "close" AndAlso window.Controls.Find(parts(1), True).Length > 0 Then
                Dim target = window.Controls.Find(parts(1), True)(0)
                While Not target.Enabled
                    Thread.Sleep(20)
                End While
            End If
            ' A click that opens a modal window must not hold this script up, so only reads wait.
            If read Then window.Invoke(New Action(Sub() Act(window, parts, read)))
            If Not read AndAlso Not [step].StartsWith("~") Then window.BeginInvoke(New Action(Sub() Act(window, parts, read)))
            Thread.Sleep(300)
        Next
    End Sub

    Private Sub Act(ByVal window As Form, ByVal parts As String(), ByVal read As Boolean)
        Dim found = window.Controls.Find(parts(1), True)
        Dim item = window.GetType().GetProperty(parts(1), BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim target As Object = If(found.Length > 0, found(0), If(read OrElse item Is Nothing, window, item.GetValue(window)))
        If read Then
            Dim value = CallByName(target, parts.Last(), CallType.Get)
            If TypeOf value Is Control.ControlCollection Then value = String.Join("|", CType(value, Control.ControlCollection).Cast(Of Control).Select(Function(c) c.Text))
            Console.WriteLine(String.Join(".", parts) & "=" & value.ToString())
        ElseIf parts(1) = "close" Then
            window.Close()
        ElseIf TypeOf target Is CheckBox Then
            CType(target, CheckBox).Checked = True
        ElseIf TypeOf target Is ListBox Then
            CType(target, ListBox).SelectedIndex = 0
            target.GetType().GetMethod("OnDoubleClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
        Else
            Program.Press(target)
        End If
    End Sub
End Module
