Imports System.Reflection
Imports System.Threading

''' <summary>
''' Runs a part's own start, its My.MyApplication entry point, on an STA thread of the test
''' process, and hands back its main window, fMain in each part, once that is shown.
''' </summary>
Module Program

    Private ReadOnly runners As New Dictionary(Of Form, Thread)

    Function Start(ByVal part As Assembly, ByVal ParamArray args As String()) As Form
        Dim before = Application.OpenForms.Cast(Of Form).ToList()
        Dim runner As New Thread(Sub() part.EntryPoint.Invoke(Nothing, New Object() {args}))
        runner.SetApartmentState(ApartmentState.STA)
        runner.IsBackground = True
        runner.Start()
        For i As Integer = 1 To 300
            Thread.Sleep(100)
            Dim shown = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) Not before.Contains(f) AndAlso f.Visible AndAlso f.Name = "fMain")
            If shown IsNot Nothing Then
                Thread.Sleep(500)
                runners(shown) = runner
                Return shown
            End If
        Next
        Throw New TimeoutException("no window was shown")
    End Function

    ''' <summary>Finds TaldaTro's tile of the given name once the folder view has settled.</summary>
    Function Tile(ByVal window As TaldaTro.fMain, ByVal name As String) As Button
        Thread.Sleep(600)
        Dim found As Button = Nothing
        OnUI(window, Sub() found = window.PanelFolder.Controls.Cast(Of Button).First(Function(b) b.Text = name))
        Return found
    End Function

    Sub SelectTile(ByVal window As TaldaTro.fMain, ByVal name As String)
        Click(window, Tile(window, name))
    End Sub

    ''' <summary>Runs an action on the window's own thread and waits for it.</summary>
    Sub OnUI(ByVal window As Form, ByVal action As Action)
        Dim pending = window.BeginInvoke(action)
        If Not pending.AsyncWaitHandle.WaitOne(30000) Then Throw New TimeoutException("the window did not answer")
        window.EndInvoke(pending)
    End Sub

    ''' <summary>Clicks a control as a person would, shown or not, on its window's thread.</summary>
    Sub Click(ByVal window As Form, ByVal target As Control)
        OnUI(window, Sub() Press(target))
    End Sub

    ''' <summary>Releases the right mouse button over a control, which opens its context menu.</summary>
    Sub RightClick(ByVal window As Form, ByVal target As Control)
        OnUI(window, Sub() target.GetType().GetMethod("OnMouseUp", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {New MouseEventArgs(MouseButtons.Right, 1, 5, 5, 0)}))
    End Sub

    Sub Press(ByVal target As Object)
        target.GetType().GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {EventArgs.Empty})
    End Sub

    ''' <summary>Starts an action on the window's thread without waiting, for one that opens a dialog.</summary>
    Sub Trigger(ByVal window As Form, ByVal action As Action)
        window.BeginInvoke(action)
    End Sub

    ''' <summary>Waits for a shown window of the given form name and hands it back.</summary>
    Function Dialog(ByVal name As String) As Form
        For i As Integer = 1 To 300
            Dim shown = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(f) f.Name = name AndAlso f.Visible)
            If shown IsNot Nothing Then Return shown
            Thread.Sleep(100)
        Next
        Throw New TimeoutException("no dialog " & name)
    End Function

    ''' <summary>
    ''' Answers a window of the given title, typing the text if one is given, with Return (its default
    ''' button), as a person at the keyboard would: Mono does not list message boxes and file dialogs
    ''' among the open forms. Controls are X windows too, so only top-level windows are searched.
    ''' </summary>
    Sub Answer(ByVal title As String, Optional ByVal text As String = "")
        Thread.Sleep(1000)
        Dim typing = If(text = "", "", " type --delay 50 """ & text & """")
        For Each keys In {"search --sync --onlyvisible --maxdepth 1 --name """ & title & """ windowfocus --sync" & typing, "key Return"}
            Dim xdotool = Process.Start(New ProcessStartInfo("xdotool", keys) With {.UseShellExecute = False})
            If Not xdotool.WaitForExit(20000) Then Throw New TimeoutException("no window " & title)
        Next
        Thread.Sleep(500)
    End Sub

    ''' <summary>
    ''' Closes a window and, for a part's main window, waits for the end of the thread it runs on.
    ''' Mono may post the quit of that thread's loop to the first window thread of the process, and a
    ''' loop left running reads the next window's X events beside that window's own thread; so the
    ''' thread is sent its own quit through a control of its own.
    ''' </summary>
    Sub Close(ByVal window As Form)
        Dim own As IntPtr
        If runners.ContainsKey(window) Then OnUI(window, Sub() own = New Control().Handle)
        window.BeginInvoke(New Action(AddressOf window.Close))
        For i As Integer = 1 To 300
            If window.IsDisposed Then Exit For
            Thread.Sleep(100)
        Next
        If Not runners.ContainsKey(window) OrElse runners(window).Join(1000) Then Exit Sub
        Dim forms = GetType(Control).Assembly, message = forms.GetType("System.Windows.Forms.Msg")
        Dim post = forms.GetType("System.Windows.Forms.XplatUI").GetMethod("PostMessage", BindingFlags.NonPublic Or BindingFlags.Static, Nothing, {GetType(IntPtr), message, GetType(IntPtr), GetType(IntPtr)}, Nothing)
        post.Invoke(Nothing, {own, [Enum].Parse(message, "WM_QUIT"), IntPtr.Zero, IntPtr.Zero})
        runners(window).Join(10000)
    End Sub
End Module
