''' <summary>
''' A settings dialog that copies the saved My.Settings values into its controls on load, lets the
''' user change them, and writes them back only when Save is pressed. Save then persists the
''' settings, has fMain reload and refresh, and closes the form. The Default buttons change only the
''' controls, so nothing they reset is kept unless Save follows. The form also has shortcut buttons
''' that start Control Panel applets and system tools through Shell, and buttons that open fManage
''' in one of three modes.
''' </summary>
Public Class fSettings
    Private mousex, mousey As Integer
    Private dragged As Boolean = False


    ''' <summary>
    ''' F1 runs the same code as the help button, passing the key event args along as the EventArgs.
    ''' </summary>
    Private Sub fSettings_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            'Help
            bHelp_Click(sender, e)
        End If
    End Sub

    Private Sub fSettings_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Load setings

        Me.BackColor = My.Settings.BackColor

        ' The tooltip gets the same colour as the form so it blends in.
        Me.ToolTip.BackColor = My.Settings.BackColor

        ' The Icon constructor picks the image in the icon resource that is closest to the
        ' requested 3x3 size, and that image becomes the button bitmap.
        Dim save As New Icon(My.Resources.Save, 3, 3)
        Me.bSave.Image = save.ToBitmap

        Dim myhelp As New Icon(My.Resources.Help, 16, 16)
        Me.bHelp.Image = myhelp.ToBitmap

        Me.bFont.Font = My.Settings.ItemFont
        Me.chkInfoPane.Checked = My.Settings.PaneInfo
        Me.chkNaviPane.Checked = My.Settings.PaneNavi
        Me.chkOppane.Checked = My.Settings.PaneOP
        Me.pColor.BackColor = My.Settings.BackColor
        Me.chkRandColor.Checked = My.Settings.RandomColours

        Me.nmRed.Value = My.Settings.RedValue
        Me.chkHidden.Checked = My.Settings.ShowHidden
        Me.chkFoldBack.Checked = My.Settings.FoldBackground
        Me.chkMylti.Checked = My.Settings.MultiSelect
        Me.chkAutoSave.Checked = My.Settings.AutoSave

        ' This is the reverse of trcSize_Scroll, which sets height = value * 5, so a stored height
        ' of 100 gives a value of 20. The Double result is converted implicitly, so 102 / 5 = 20.4
        ' becomes 20. The result must lie within the trackbar's Minimum..Maximum or the assignment
        ' throws.
        Me.trcSize.Value = My.Settings.ThumbSize.Height / 5
        ' The preview takes the exact stored size, so it shows the saved width even if that is not
        ' 6/5 of the height.
        Me.picThumb.Size = My.Settings.ThumbSize
        Me.chkThumb.Checked = My.Settings.LoadThumb


    End Sub


    Private Sub bSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSave.Click
        Me.Cursor = Cursors.WaitCursor
        'Save settings
        My.Settings.ItemFont = Me.bFont.Font
        My.Settings.PaneInfo = Me.chkInfoPane.Checked
        My.Settings.PaneNavi = Me.chkNaviPane.Checked
        My.Settings.PaneOP = Me.chkOppane.Checked
        ' The BackColor assignment further down overwrites this one.
        My.Settings.BackColor = Me.pColor.BackColor
        My.Settings.RandomColours = Me.chkRandColor.Checked
        ' nmRed.Value is a Decimal and is converted implicitly to the setting's type.
        My.Settings.RedValue = Me.nmRed.Value
        ' The saved colour is whatever the form currently shows. That includes picks from the bc
        ' swatch buttons, which change only the form and not pColor.
        My.Settings.BackColor = Me.BackColor


        My.Settings.ShowHidden = Me.chkHidden.Checked
        My.Settings.FoldBackground = Me.chkFoldBack.Checked
        My.Settings.MultiSelect = Me.chkMylti.Checked
        My.Settings.AutoSave = Me.chkAutoSave.Checked


        My.Settings.ThumbSize = Me.picThumb.Size
        My.Settings.LoadThumb = Me.chkThumb.Checked

        ' Until Save is called, the assignments above exist only in memory for this session.
        My.Settings.Save()


        ' Reload comes first so that the refresh on fMain uses the new values. Both handlers are
        ' called directly on fMain's default instance.
        fMain.bLoadSettings_Click(sender, e)
        fMain.BRefresh_Click(sender, e)

        Me.Cursor = Cursors.Arrow
        Me.Close()
    End Sub

    Private Sub trcSize_Scroll(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles trcSize.Scroll
        'Scroll and get size of thumbnail
        picThumb.Width = Me.trcSize.Value * 6
        picThumb.Height = Me.trcSize.Value * 5
    End Sub

#Region "Shortcuts-Control panel"
    Private Sub bProgramFeatures_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bProgramFeatures.Click
        ' With Wait set to True and the default timeout, Shell blocks this UI thread until the
        ' applet's process exits. The trailing number picks the tab the applet opens on.
        Shell("rundll32.exe shell32.dll,Control_RunDLL Appwiz.cpl,,0", vbNormalFocus, True)
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Inetcpl.cpl,,0", vbNormalFocus, True)
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Mmsys.cpl,,2", vbNormalFocus, True)
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Nusrmgr.cpl,,0", vbNormalFocus, True)
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Powercfg.cpl,,0", vbNormalFocus, True)
    End Sub

    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Telephon.cpl,,1", vbNormalFocus, True)
    End Sub

    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Main.cpl,,0", vbNormalFocus, True)
    End Sub

    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Timedate.cpl,,0", vbNormalFocus, True)
    End Sub

    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Access.cpl", vbNormalFocus, True)
    End Sub

    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Desk.cpl,,4", vbNormalFocus, True)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The wait cursor is set before the blocking call and cleared once dxdiag has exited.
        Me.UseWaitCursor = True
        Shell("dxdiag", vbNormalFocus, True)

        Me.UseWaitCursor = False
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Try
            Me.UseWaitCursor = True
            ' Shell throws if the program cannot be started. The Catch then resets the cursor and
            ' shows the message instead.
            Shell("perfmon", vbNormalFocus, True)

            Me.UseWaitCursor = False
        Catch ex As Exception
            Me.UseWaitCursor = False
            ' Disposing the fMessege default instance makes the next reference create a fresh
            ' form, so the label text goes onto a new dialog.
            fMessege.Dispose()

            fMessege.Lmessage.Text = "Performance does not support your OS"
            fMessege.ShowDialog()
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.UseWaitCursor = True

        Shell("winver", vbNormalFocus, True)
        Me.UseWaitCursor = False
    End Sub


    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        Shell("rundll32.exe shell32.dll,Control_RunDLL Joy.cpl,,0", vbNormalFocus, True)
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        ' The keyboard page is chosen by the "keyboard" argument to Main.cpl, not by a tab index
        ' like the other applets.
        Shell("rundll32.exe shell32.dll,Control_RunDLL Main.cpl keyboard", vbNormalFocus, True)
    End Sub

#End Region

    Private Sub bFont_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFont.Click
        ' The font dialog starts from the button's current font. Only OK changes bFont, which
        ' holds the working font that Save stores.
        FontD.Font = bFont.Font

        If FontD.ShowDialog = Windows.Forms.DialogResult.OK Then
            bFont.Font = FontD.Font

        End If
    End Sub


    Private Sub BSelect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BSelect.Click
        ColorD.Color = pColor.BackColor

        If ColorD.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' The chosen colour goes to both the preview panel and the form, so either source
            ' agrees at save time.
            pColor.BackColor = ColorD.Color
            Me.BackColor = ColorD.Color

        End If
    End Sub


    Private Sub bc1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc1.Click
        ' The swatch buttons copy their own colour onto the form only, and Save stores it from
        ' Me.BackColor.
        Me.BackColor = bc1.BackColor
    End Sub

    Private Sub bc2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc2.Click
        Me.BackColor = bc2.BackColor
    End Sub

    Private Sub bc3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc3.Click
        Me.BackColor = bc3.BackColor
    End Sub

    Private Sub bc4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc4.Click
        Me.BackColor = bc4.BackColor
    End Sub

    Private Sub bc5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc5.Click
        Me.BackColor = bc5.BackColor
    End Sub

    Private Sub bc6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc6.Click
        Me.BackColor = bc6.BackColor
    End Sub

    Private Sub bc7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc7.Click
        Me.BackColor = bc7.BackColor
    End Sub

    Private Sub bc8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc8.Click
        Me.BackColor = bc8.BackColor
    End Sub

    Private Sub bc9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc9.Click
        Me.BackColor = bc9.BackColor
    End Sub

    Private Sub bc10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bc10.Click
        Me.BackColor = bc10.BackColor
    End Sub

    Private Sub bApperDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bApperDefault.Click


        ' The default font is taken from the lFontsample label.
        Me.bFont.Font = Me.lFontsample.Font

        ' The loop variable is typed CheckBox, so every control directly inside GroupBox2 must be
        ' a CheckBox or the cast throws.
        For Each ck As CheckBox In Me.GroupBox2.Controls
            ck.Checked = True
        Next


        Me.nmRed.Value = 80

        Me.pColor.BackColor = Color.AliceBlue

        Me.chkRandColor.Checked = False

        Me.BackColor = Color.AliceBlue
    End Sub


    Private Sub bCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCan.Click

    End Sub

    Private Sub bFileDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bFileDefault.Click
        'Load all folow default setings

        For Each ck In Me.TabFile.Controls
            Try
                ' ck is late-bound. Controls without a Checked property throw, and the empty Catch
                ' skips them, so only direct children of TabFile that have the property are
                ' cleared. Controls nested deeper are left as they are.
                ck.checked = False
            Catch ex As Exception

            End Try

        Next
    End Sub

    Private Sub chkThumb_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkThumb.CheckedChanged
        ' The thumbnail size controls are usable only while thumbnail loading is on.
        Me.grThumb.Enabled = Me.chkThumb.Checked
    End Sub

    Private Sub bThumbDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bThumbDefault.Click
        ' If this changes the checkbox, CheckedChanged fires and enables grThumb again.
        Me.chkThumb.Checked = True
        ' Setting Value in code does not raise Scroll, so the preview is resized by hand below. A
        ' value of 20 gives 100 high and 120 wide.
        Me.trcSize.Value = 20

        Me.picThumb.Height = Me.trcSize.Value * 5
        Me.picThumb.Width = Me.trcSize.Value * 6
    End Sub

    Private Sub bDefault_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bDefault.Click

        ' Each reset only changes controls. The user still has to press Save to keep them.
        bApperDefault_Click(sender, e)

        bFileDefault_Click(sender, e)

        bThumbDefault_Click(sender, e)

    End Sub

    Private Sub chkRandColor_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkRandColor.CheckedChanged
        ' Random colours turn off the manual colour choices.
        If Me.chkRandColor.Checked = True Then
            Me.grColours.Enabled = False
        Else
            Me.grColours.Enabled = True
        End If
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'Go to Clipboard
        fManage.Dispose()

        ' A new fManage is created after the default instance is disposed, so no stale default
        ' form is left in use.
        Dim frmManage As New fManage

        ' The mode must be set before ShowDialog so the form opens on the clipboard view.
        frmManage.mode = 0
        frmManage.ShowDialog()
        ' A form shown with ShowDialog is hidden, not disposed, when it closes, so it is disposed
        ' here.
        frmManage.Dispose()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'Go to Favourites
        fManage.Dispose()

        Dim frmManage As New fManage

        ' Mode 1 opens the favourites view, following the same pattern as the clipboard button.
        frmManage.mode = 1
        frmManage.ShowDialog()
        frmManage.Dispose()

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        'Go to recent list
        fManage.Dispose()

        Dim frmManage As New fManage

        ' Mode 2 opens the recent list.
        frmManage.mode = 2
        frmManage.ShowDialog()
        frmManage.Dispose()
    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        ' If the help program is not present, F1 and the help button do nothing.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Help Desk\Help.exe") = True Then
            ' The path is quoted because it contains a space. Wait is False, so the settings form
            ' stays responsive while help is open.
            Shell("""" & Application.StartupPath & "\Help Desk\Help.exe""" & " /Settings", vbNormalFocus, False)
        End If
    End Sub
End Class
