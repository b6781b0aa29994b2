' Implements a program picker that either opens the file named by path with a chosen program or,
' when path is empty, only manages a saved favourites list kept in My.Settings.MypRograms. Three
' panels of generated buttons are filled from different sources: the saved list, the executables
' registered under HKLM\SOFTWARE\Classes\Applications, and the programs that the registry's
' OpenWithList keys name for the file's extension and for all files. Each generated button carries
' its executable path in Tag and shares the item_select click handler, which uses tmrDbl to tell a
' selecting click from a double click. The file-specific list is built by matching names against
' the all-applications panel, so that panel is rebuilt first.
Imports Microsoft.Win32


Public Class fOpenWith
    ''' <summary>
    ''' Path of the file to open. An empty string switches the form into list-management mode, which
    ''' Load sets up and several handlers test, so it has to be set before the form loads.
    ''' </summary>
    Friend path As String
    ''' <summary>
    ''' Click handler for every generated button. A first click selects the button and starts
    ''' tmrDbl. A second click that arrives before tmrDbl_Tick stops the timer acts on the
    ''' selection, but only if it lands on the same button, because the first click's deselect reset
    ''' every other button to Transparent.
    ''' </summary>
    Private Sub item_select(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If tmrDbl.Enabled = True Then ' this is for doble click ever
            Try
                If DirectCast(sender, Button).BackColor = Color.DarkGray Then
                    ' The double-click action depends on the mode. In open mode it launches the
                    ' file. In management mode it adds the program to the favourites when bOK is
                    ' enabled (the all-applications tab). On the favourites tab, where bOK is
                    ' disabled, it runs the program itself.
                    If grOpenWith.Visible Then
                        bOK_Click(sender, e)
                    Else
                        If bOK.Enabled Then
                            bAddFavo_Click(sender, e)
                        Else
                            System.Diagnostics.Process.Start(CType(sender, Button).Tag)
                        End If
                    End If
                End If
            Catch ex As Exception
                ' Disposing the default instance first makes the next reference to fMessege create
                ' a fresh form before the message is set and shown.
                fMessege.Dispose()
                fMessege.Lmessage.Text = ex.Message
                fMessege.ShowDialog()
            End Try
            ' Stopping here means a third quick click starts a new selection instead of acting
            ' again.
            tmrDbl.Stop()
        Else
            ' Clearing every panel's highlight first leaves at most one DarkGray button, which the
            ' second-click test relies on.
            bDeselect_Click(sender, e)
            ' Stop followed by Start restarts the timer's interval from this click.
            tmrDbl.Stop()
            tmrDbl.Start()
            DirectCast(sender, Button).BackColor = Color.DarkGray
            DirectCast(sender, Button).FlatAppearance.BorderSize = 1
            lProName.Text = DirectCast(sender, Button).Text
            ' txtPro receives the executable path from Tag, and bOK, bAddFavo and Button1 all act
            ' on this text rather than on the button.
            txtPro.Text = DirectCast(sender, Button).Tag.ToString
            PicProPic.BackgroundImage = DirectCast(sender, Button).Image
            bOK.Enabled = True
            ' With no file to open, the favourites tab (index 0) leaves bOK disabled because those
            ' programs are already in the list. In open mode the launch group appears as soon as
            ' anything is selected.
            If path = "" Then
                If tabC.SelectedIndex = 0 Then bOK.Enabled = False
            Else
                grOpenWith.Visible = True
            End If
        End If
    End Sub

    Private Sub fOpenWith_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            bHelp_Click(sender, e)
        End If
    End Sub

    Private Sub fOpenWith_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Any exception during setup is swallowed, so the form still shows whatever was configured
        ' before the failure.
        Try
            ' color
            Me.BackColor = My.Settings.BackColor
            ToolTip.BackColor = My.Settings.BackColor
            txtPro.BackColor = My.Settings.BackColor
            ' end colro
            Dim ico As New Icon(My.Resources.OK, 3, 3)
            bOK.Image = ico.ToBitmap
            ico = New Icon(My.Resources.Help, 3, 3)
            bHelp.Image = ico.ToBitmap
            If path = "" Then
                ' Removing the file-specific tab in management mode also keeps
                ' tabC_SelectedIndexChanged from reaching bOpenWith_Click, whose GetFileInfo(path)
                ' needs a real path.
                tabC.TabPages(2).Dispose()
                ProText.Text = "Here you can manage your program list"
                Me.Height = tabC.Height + 100
                grOpenWith.Visible = False
                bOK.Text = "Add"
            Else
                lFileName.Text = My.Computer.FileSystem.GetFileInfo(path).Name
            End If
            ' other
            bMyProList_Click(sender, e)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds the favourites panel in list order, so the entry most recently inserted at index 0
    ''' by the other handlers appears first. An exception outside the inner icon try ends the loop
    ''' with the buttons added so far, and a null list leaves the panel empty.
    ''' </summary>
    Private Sub bMyProList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCustmList.Click
        PanelMyPro.Controls.Clear()
        Try
            For Each Item As String In My.Settings.MypRograms
                Dim butn As New Button
                Dim spName = My.Computer.FileSystem.GetFileInfo(Item).Name
                ' For example, C:\Tools\notepad.exe is labelled notepad.
                spName = spName.Replace(".exe", "")
                spName = spName.Replace(".EXE", "")
                butn.Tag = Item
                butn.Width = 160
                butn.Height = 50
                butn.Font = My.Settings.ItemFont
                butn.FlatStyle = Windows.Forms.FlatStyle.Flat
                butn.FlatAppearance.BorderSize = 0
                butn.FlatAppearance.BorderColor = Color.Black
                butn.FlatAppearance.MouseDownBackColor = Color.LightGray
                butn.FlatAppearance.MouseDownBackColor = Color.Gray
                butn.Text = spName
                AddHandler butn.Click, AddressOf item_select
                butn.TextAlign = ContentAlignment.MiddleLeft
                butn.ImageAlign = ContentAlignment.TopLeft
                butn.TextImageRelation = TextImageRelation.ImageBeforeText
                ' The delete resource icon is the fallback image. It stays whenever the associated
                ' icon can't be read, for example when the saved file no longer exists.
                Dim ico As New Icon(My.Resources.delete, 3, 3)
                Dim ticon As Image = ico.ToBitmap
                butn.Image = ticon
                Try
                    Dim ico2 As New Icon(Icon.ExtractAssociatedIcon(Item), 3, 3)
                    butn.Image = ico2.ToBitmap
                Catch ex As Exception

                End Try
                PanelMyPro.Controls.Add(butn)
                PanelMyPro.Refresh()
            Next
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The loops cast each control to Button, so these panels must hold only the generated buttons.
    ''' </summary>
    Private Sub bDeselect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDeselect.Click
        For Each btnyy As Button In PanelSpeciApp.Controls
            btnyy.BackColor = Color.Transparent
            btnyy.FlatAppearance.BorderSize = 0
        Next
        For Each btnx As Button In PanelAllApp.Controls
            btnx.BackColor = Color.Transparent
            btnx.FlatAppearance.BorderSize = 0
        Next
        For Each btn As Button In PanelMyPro.Controls
            btn.BackColor = Color.Transparent
            btn.FlatAppearance.BorderSize = 0
        Next
    End Sub

    ''' <summary>
    ''' Lists each application under HKLM\SOFTWARE\Classes\Applications that has a
    ''' shell\open\command key, and derives the executable path from that command line. A subkey
    ''' without that key makes OpenSubKey return Nothing, and the resulting exception skips just
    ''' that entry.
    ''' </summary>
    Private Sub bAllAppList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAllAppList.Click
        Cursor = Cursors.WaitCursor
        PanelAllApp.Controls.Clear()
        Dim RegistryProgram As RegistryKey = Registry.LocalMachine
        RegistryProgram = RegistryProgram.OpenSubKey("SOFTWARE\Classes\Applications")
        Dim added As Integer = 0
        Dim SKEYS As String() = RegistryProgram.GetSubKeyNames
        For Each subkey In SKEYS
            Try
                Dim proReg = RegistryProgram.OpenSubKey(subkey & "\shell\open\command")
                ' proReg.ToString gives the full key name starting with HKEY_LOCAL_MACHINE, which
                ' Registry.GetValue accepts. The empty value name reads the key's default value,
                ' with an empty string as the fallback.
                Dim program As String = Registry.GetValue(proReg.ToString(), "", "")
                program = program.Replace("""", "")
                Try
                    ' A missing character makes IndexOf return -1 and Remove throw, which leaves
                    ' the string as it was. For example, "C:\App\app.exe" "%1" becomes
                    ' C:\App\app.exe followed by a space, which Trim drops below.
                    program = program.Remove(program.IndexOf("%"), program.Length - program.IndexOf("%"))
                Catch ex As Exception

                End Try
                ' Cutting at the first slash drops switch-style arguments: C:\App\app.exe /n
                ' becomes C:\App\app.exe plus a space.
                Try
                    program = program.Remove(program.IndexOf("/"), program.Length - program.IndexOf("/"))
                Catch ex As Exception

                End Try
                ' The label, for example notepad from notepad.exe, is what bOpenWith_Click later
                ' matches OpenWithList names against.
                subkey = subkey.Replace(".exe", "")
                subkey = subkey.Replace(".EXE", "")

                Dim butn As New Button
                butn.Tag = program.Trim()
                butn.Width = 160
                butn.Height = 50
                butn.Font = My.Settings.ItemFont
                butn.FlatStyle = Windows.Forms.FlatStyle.Flat
                butn.FlatAppearance.BorderSize = 0
                butn.FlatAppearance.BorderColor = Color.Black
                butn.FlatAppearance.MouseDownBackColor = Color.LightGray
                butn.FlatAppearance.MouseDownBackColor = Color.Gray
                butn.Text = subkey
                AddHandler butn.Click, AddressOf item_select
                butn.TextAlign = ContentAlignment.MiddleLeft
                butn.ImageAlign = ContentAlignment.TopLeft
                butn.TextImageRelation = TextImageRelation.ImageBeforeText

                Dim ico As New Icon(My.Resources.delete, 3, 3)
                Dim ticon As Image = ico.ToBitmap
                butn.Image = ticon
                Try
                    Dim ico2 As New Icon(Icon.ExtractAssociatedIcon(program), 3, 3)
                    butn.Image = ico2.ToBitmap
                Catch ex As Exception
                End Try
                PanelAllApp.Controls.Add(butn)
                added += 1
            Catch ex As Exception

            End Try
        Next
        PanelAllApp.Refresh()
        Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Tab 1 is rebuilt from the registry every time it is shown, and in management mode bOK stays
    ''' disabled until item_select picks a program there. Tab 2 exists only in open mode.
    ''' </summary>
    Private Sub tabC_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tabC.SelectedIndexChanged
        If tabC.SelectedIndex = 1 Then
            bAllAppList_Click(sender, e)
            If Not grOpenWith.Visible Then
                bOK.Enabled = False
            End If
        ElseIf tabC.SelectedIndex = 2 Then
            bOpenWith_Click(sender, e)
        End If
    End Sub

    ''' <summary>
    ''' Fills the tab for the current file. Names come first from the OpenWithList under the file's
    ''' extension key and then from the one under the * key, which covers every file type. A name
    ''' gets a button only if PanelAllApp holds a button with the same text, compared
    ''' case-insensitively, and the path and image are copied from that button. This is why the
    ''' all-applications list is rebuilt first.
    ''' </summary>
    Private Sub bOpenWith_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOpenWith.Click
        Dim fl As String
        Cursor = Cursors.WaitCursor
        bAllAppList_Click(sender, e)
        PanelSpeciApp.Controls.Clear()
        Dim RegistryProgram As RegistryKey = Registry.LocalMachine
        Dim RegistryProgramPre As RegistryKey = RegistryProgram.OpenSubKey("SOFTWARE\Classes\*\OpenWithList")
        Dim RegistryProgram2 As RegistryKey = RegistryProgram.OpenSubKey("SOFTWARE\Classes")
        Dim added As Integer = 0
        'First get the extension, then find it's exe
        fl = My.Computer.FileSystem.GetFileInfo(path).Extension
        Dim RegistryProgramExt As RegistryKey = RegistryProgram2.OpenSubKey(fl & "\OpenWithList")
        ' If the extension has no OpenWithList key, RegistryProgramExt is Nothing and the outer
        ' catch moves straight on to the all-files list.
        Try
            Dim SKEYS2 As String() = RegistryProgramExt.GetSubKeyNames
            For Each subkey2 In SKEYS2
                Try
                    subkey2 = subkey2.Replace(".exe", "")
                    subkey2 = subkey2.Replace(".EXE", "")
                    Dim butn As New Button
                    butn.Width = 160
                    butn.Height = 50
                    butn.Font = My.Settings.ItemFont
                    Dim program As String
                    Dim find = False
                    ' If several panel buttons match, the last one's path and image are the ones
                    ' kept.
                    For Each rr As Button In PanelAllApp.Controls
                        If rr.Text.ToLower = subkey2.ToLower Then
                            program = rr.Tag.ToString
                            butn.Image = rr.Image
                            find = True
                        End If
                    Next
                    ' Names with no matching Applications entry are skipped without a button.
                    If find Then
                    Else
                        Continue For
                    End If
                    butn.Tag = program
                    butn.FlatStyle = Windows.Forms.FlatStyle.Flat
                    butn.FlatAppearance.BorderSize = 0
                    butn.FlatAppearance.BorderColor = Color.Black
                    butn.FlatAppearance.MouseDownBackColor = Color.LightGray
                    butn.FlatAppearance.MouseDownBackColor = Color.Gray
                    butn.Text = subkey2
                    AddHandler butn.Click, AddressOf item_select
                    butn.TextAlign = ContentAlignment.MiddleLeft
                    butn.ImageAlign = ContentAlignment.TopLeft
                    butn.TextImageRelation = TextImageRelation.ImageBeforeText
                    PanelSpeciApp.Controls.Add(butn)
                    PanelSpeciApp.Refresh()
                    added += 1
                Catch ex As Exception

                End Try
            Next
        Catch ex As Exception

        End Try
        ' These entries are added after the extension list without a check for repeats, so a
        ' program named under both keys gets two buttons.
        For Each subkey In RegistryProgramPre.GetSubKeyNames
            Try
                subkey = subkey.Replace(".exe", "")
                subkey = subkey.Replace(".EXE", "")
                Dim butn As New Button
                butn.Width = 160
                butn.Height = 50
                butn.Font = My.Settings.ItemFont
                Dim program As String
                Dim find = False
                For Each r As Button In PanelAllApp.Controls
                    If r.Text.ToLower = subkey.ToLower Then
                        program = r.Tag.ToString
                        butn.Image = r.Image
                        find = True
                    End If
                Next
                If find Then
                Else
                    Continue For
                End If
                butn.Tag = program
                butn.FlatStyle = Windows.Forms.FlatStyle.Flat
                butn.FlatAppearance.BorderSize = 0
                butn.FlatAppearance.BorderColor = Color.Black
                butn.FlatAppearance.MouseDownBackColor = Color.LightGray
                butn.FlatAppearance.MouseDownBackColor = Color.Gray
                butn.Text = subkey
                AddHandler butn.Click, AddressOf item_select
                butn.TextAlign = ContentAlignment.MiddleLeft
                butn.ImageAlign = ContentAlignment.TopLeft
                butn.TextImageRelation = TextImageRelation.ImageBeforeText
                PanelSpeciApp.Controls.Add(butn)
                PanelSpeciApp.Refresh()
                added += 1
            Catch ex As Exception

            End Try
        Next
        Cursor = Cursors.Arrow
    End Sub

    ''' <summary>
    ''' Moves the selected program to the front of the favourites. Remove does nothing when the
    ''' entry is absent and Insert puts it at 0, so this path never stores the same exact string
    ''' twice. It then switches to the favourites tab and rebuilds it.
    ''' </summary>
    Private Sub bAddFavo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAddFavo.Click
        My.Settings.MypRograms.Remove(txtPro.Text)
        My.Settings.MypRograms.Insert(0, txtPro.Text)
        My.Settings.Save()
        tabC.SelectedIndex = 0
        bMyProList_Click(sender, e)
    End Sub

    Private Sub bAddFavo_MouseEnter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAddFavo.MouseEnter
        bAddFavo.FlatAppearance.BorderSize = 1
    End Sub

    Private Sub bAddFavo_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAddFavo.MouseLeave
        bAddFavo.FlatAppearance.BorderSize = 0
    End Sub

    ''' <summary>
    ''' Uses the same remove-then-insert rule, so re-adding an existing entry only moves it to the
    ''' top.
    ''' </summary>
    Private Sub bAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bAdd.Click
        If OpenD.ShowDialog = Windows.Forms.DialogResult.OK Then
            My.Settings.MypRograms.Remove(OpenD.FileName)
            My.Settings.MypRograms.Insert(0, OpenD.FileName)
            My.Settings.Save()
            bMyProList_Click(sender, e)
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The whole favourites list is emptied only after a Yes in the confirmation box.
        If MsgBox("Are you sure you want to clear the 'custom open with' program list?", MsgBoxStyle.Exclamation + MsgBoxStyle.YesNo, "My program list") = MsgBoxResult.Yes Then
            My.Settings.MypRograms.Clear()
            My.Settings.Save()
            bMyProList_Click(sender, e)
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Removes the entry whose text exactly equals the current selection.
        My.Settings.MypRograms.Remove(txtPro.Text)
        My.Settings.Save()
        bMyProList_Click(sender, e)
    End Sub

    ''' <summary>
    ''' Records the selection as the newest favourite. In open mode it then runs the program on the
    ''' file; in management mode it returns to the favourites tab.
    ''' </summary>
    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        My.Settings.MypRograms.Remove(txtPro.Text)
        My.Settings.MypRograms.Insert(0, txtPro.Text)
        My.Settings.Save()
        bMyProList_Click(sender, e)
        If path <> "" Then
            ' Only the file path is quoted: for C:\App\app.exe and D:\My Docs\a.txt the command is
            ' C:\App\app.exe "D:\My Docs\a.txt".
            Shell(txtPro.Text & " """ & path & """", AppWinStyle.NormalFocus)
            If chkClose.Checked = True Then
                bCan_Click(sender, e)
            End If
        Else
            tabC.SelectedIndex = 0
        End If
    End Sub

    Private Sub bCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCan.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Ending the timer closes the double-click window, so the next click on any button counts as a
    ''' new selection.
    ''' </summary>
    Private Sub tmrDbl_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrDbl.Tick
        tmrDbl.Stop()
    End Sub

    ''' <summary>
    ''' Runs Help.exe from the Help Desk folder beside the application with the /OpenWith argument,
    ''' and does nothing if that file is missing. F1 reaches here through fOpenWith_KeyDown.
    ''' </summary>
    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Help Desk\Help.exe") Then
            Shell("""" & Application.StartupPath & "\Help Desk\Help.exe"" /OpenWith", AppWinStyle.NormalFocus)
        End If
    End Sub
End Class
