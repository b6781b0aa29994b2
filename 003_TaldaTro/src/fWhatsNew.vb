''' <summary>
''' Shows a dialog that loads WhatsNew.htm into one browser control and a tip section of Tips.htm
''' into another, both read from the program's startup folder. Loading applies the saved back color,
''' sets the button images, picks a random tip, and copies the two show-on-start settings into their
''' check boxes. The nine numbered buttons each jump to one anchor in Tips.htm, and the next-tip
''' handler reuses them by calling one at random. The settings are written back only from the OK
''' handler, and F1 or the help button starts an external help program.
''' </summary>
Public Class fWhatsNew
    Private Sub fWhatsNew_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' F1 reuses the help button handler, so both paths run the same existence check before
        ' launching help.
        If e.KeyCode = Keys.F1 Then bHelp_Click(sender, e)
    End Sub

    Private Sub fWhatsNew_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.BackColor = My.Settings.BackColor
        ToolTip.BackColor = My.Settings.BackColor

        'OK button Icon
        Dim Icon As New System.Drawing.Icon(My.Resources.OK, 3, 3)
        bOK.Image = Icon.ToBitmap

        'Help Button Icon
        Dim IconHelp As New System.Drawing.Icon(My.Resources.Help, 3, 3)
        bHelp.Image = IconHelp.ToBitmap

        ' A random tip is shown on every load, not only when the tip button is pressed.
        BNextTip_Click(sender, e)


        chkTips.Checked = My.Settings.ShowTips
        chkWhtsNew.Checked = My.Settings.ShowWhatsNew
        webNew.Navigate(Application.StartupPath & "\WhatsNew.htm")
    End Sub

    Private Sub bOK_Click(sender As System.Object, e As System.EventArgs) Handles bOK.Click
        ' The check box choices are saved only here, so closing the form any other way leaves the
        ' stored settings unchanged.
        My.Settings.ShowWhatsNew = chkWhtsNew.Checked
        My.Settings.ShowTips = chkTips.Checked
        My.Settings.Save()

        Me.Close()
    End Sub

    Private Sub b1_Click(sender As System.Object, e As System.EventArgs) Handles b1.Click
        ' Each numbered button navigates to a fixed anchor in the same Tips.htm file.
        WebTips.Navigate(Application.StartupPath & "\Tips.htm#Using_Number_keys_to_navigate_files_and_folders_")
    End Sub

    Private Sub b2_Click(sender As System.Object, e As System.EventArgs) Handles b2.Click
        WebTips.Navigate(Application.StartupPath & "\Tips.htm#Using_multiple_selection_")

    End Sub

    Private Sub b3_Click(sender As System.Object, e As System.EventArgs) Handles b3.Click
        WebTips.Navigate(Application.StartupPath & "\Tips.htm#Using_my_favorites_and_recent_list_")

    End Sub

    Private Sub b4_Click(sender As System.Object, e As System.EventArgs) Handles b4.Click
        WebTips.Navigate(Application.StartupPath & "\Tips.htm#Change_volume_label_")

    End Sub

    Private Sub b5_Click(sender As System.Object, e As System.EventArgs) Handles b5.Click
        WebTips.Navigate(Application.StartupPath & "\Tips.htm#Changing_default_file_managing_software_")

    End Sub

    Private Sub b6_Click(sender As System.Object, e As System.EventArgs) Handles b6.Click
        WebTips.Navigate(Application.StartupPath & "\Tips.htm#Manage_open_with_programs_")

    End Sub

    Private Sub b7_Click(sender As System.Object, e As System.EventArgs) Handles b7.Click
        WebTips.Navigate(Application.StartupPath & "\Tips.htm#Change_image_thumbnail_size_")

    End Sub

    Private Sub b8_Click(sender As System.Object, e As System.EventArgs) Handles b8.Click
        WebTips.Navigate(Application.StartupPath & "\Tips.htm#Change_folder_appearance_")

    End Sub

    Private Sub b9_Click(sender As System.Object, e As System.EventArgs) Handles b9.Click
        WebTips.Navigate(Application.StartupPath & "\Tips.htm#Get_the_help_")

    End Sub

    Private Sub BNextTip_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        Dim RandGen As New Random()
        Dim RandNum As Integer = 0
        ' The upper bound is exclusive, so the result is 1 through 9 and always matches exactly
        ' one of the nine tip buttons below.
        RandNum = RandGen.Next(1, 10)
        If RandNum = 1 Then b1_Click(sender, e)
        If RandNum = 2 Then b2_Click(sender, e)
        If RandNum = 3 Then b3_Click(sender, e)
        If RandNum = 4 Then b4_Click(sender, e)
        If RandNum = 5 Then b5_Click(sender, e)
        If RandNum = 6 Then b6_Click(sender, e)
        If RandNum = 7 Then b7_Click(sender, e)
        If RandNum = 8 Then b8_Click(sender, e)
        If RandNum = 9 Then b9_Click(sender, e)


    End Sub

    Private Sub bHelp_Click(sender As System.Object, e As System.EventArgs) Handles bHelp.Click
        ' The path is wrapped in quotes because "Help Desk" contains a space. If Help.exe is
        ' missing, nothing happens and no message is shown.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Help Desk\Help.exe") Then Shell("""" & Application.StartupPath & "\Help Desk\Help.exe"" /WhatsNew", AppWinStyle.NormalFocus)
    End Sub

End Class
