Imports System.IO

Public Class fChnageIconBack
    ''' <summary>
    ''' Only the browse handlers set these flags, and bOK_Click writes files only when they are set.
    ''' </summary>
    Dim iconchanged, backgroundchanged As Boolean
    Dim foldIcon As Icon
    Friend path As String

    Private Sub fChnageIconBack_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'Display help if F1 is pressed
        If e.KeyCode = Keys.F1 Then
            ' KeyPreview is on, so the form gets F1 even when a child control has focus.
            bHelp_Click(sender, e)

            'No other key must do something
        Else
            Exit Sub
        End If
    End Sub

    Private Sub fChnageIconBack_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim iconIndex As String 'iniicon index


        'Set backcolor
        Me.BackColor = My.Settings.BackColor
        ToolTip.BackColor = My.Settings.BackColor

        'Set commands images
        Dim ico As New Icon(My.Resources.OK, 3, 3)
        ' Asking for a 3x3 size makes the Icon constructor choose the image closest to that size.
        bOK.Image = ico.ToBitmap

        ico = New Icon(My.Resources.Help, 3, 3)
        bHelp.Image = ico.ToBitmap

        'If the given file is '' then exit the current Sub form
        If path = "" Then End

        'Render the name of the folder
        lcaption.Text = My.Computer.FileSystem.GetDirectoryInfo(path).Name
        lFoldername.Text = path

        'If we are over the limit characters (85) then trucate the foldername
        If path.Length > 85 Then
            ' Keeps the first 85 characters and adds "...", so a 100-character path shows as 88
            ' characters.
            lFoldername.Text = path.Remove(85, path.Length - 85) & "..."
        End If

        'Check if the directory has a custom icon
        If My.Computer.FileSystem.FileExists(path & "\Folder settings" & "\icon.ico") = True Then
            'The directory exists: extract the file associated icon
            rbAnyIco.Checked = True
            ticonPath.Text = path & "\Folder settings" & "\icon.ico"
            foldIcon = Icon.ExtractAssociatedIcon(path & "\Folder settings" & "\icon.ico")
            picIcon.BackgroundImage = foldIcon.ToBitmap
            picFolder.BackgroundImage = foldIcon.ToBitmap
        Else
            'Extract the icon from 'desktop.ini' file. Check the icon index
            Try
                ' A missing or unreadable Desktop.ini throws here and the Catch below ignores it,
                ' so no index is found.
                Using f As New StreamReader(path & "\Desktop.ini")
                    Dim line As String 'Variabile linea
                    Dim localindex As Integer 'indice locale

                    'Read the lines to get the index
                    Do
                        ' A later matching line overwrites an earlier one, so the last IconIndex or
                        ' IconResource line wins. For "IconIndex=5" the first 10 characters are
                        ' dropped, leaving "5".
                        line = f.ReadLine 'Read each line
                        'Read: "IconIndex="
                        If line.Length >= 9 AndAlso line.Remove(9, line.Length - 9).ToLower = "iconindex" Then
                            'the value inside the carachter IconIndex will go length 0 to the length of "iconindex"
                            iconIndex = line.Remove(0, 10)

                            'Read: "IconResource"
                        ElseIf line.Length >= 12 AndAlso line.Remove(12, line.Length - 12).ToLower = "iconresource" Then
                            'Get the character index ','
                            localindex = line.IndexOf(",")
                            ' IconResource holds a path and an index separated by a comma, so
                            ' everything after the first comma is kept; "IconResource=x.ico,3" yields
                            ' "3".
                            iconIndex = line.Remove(0, localindex + 1)
                        End If
                    Loop While f.EndOfStream = False

                End Using
            Catch ex As Exception
            End Try

            'The folder was probably icon index, so that means we have defailt icons.
            iconIndex = Application.StartupPath & "\icons\" & iconIndex & ".ico"

            'Check if exists, if yes retreive and extract the icon
            If My.Computer.FileSystem.FileExists(iconIndex) Then
                ' Checking this fires rbExtract_CheckedChanged, which enables the extract group
                ' and disables the default group.
                rbAnyIco.Checked = True
                ticonPath.Text = iconIndex
                foldIcon = Icon.ExtractAssociatedIcon(iconIndex)
                picIcon.BackgroundImage = foldIcon.ToBitmap
                picFolder.BackgroundImage = foldIcon.ToBitmap

            Else
                'The directory does not have a custom icon
                rbDefault.Checked = True
                picFolder.BackgroundImage = picDefault.BackgroundImage
            End If
        End If

        'Check if the directory has a backgroun
        If My.Computer.FileSystem.FileExists(path & "\Folder settings" & "\background.jpg") = True Then
            'The directory exists: extract the file associated icon
            rbBack.Checked = True
            ' picBack gets the picture in pbox_LoadCompleted once pbox finishes loading.
            pbox.ImageLocation = path & "\Folder settings" & "\background.jpg"

        ElseIf My.Computer.FileSystem.FileExists(path & "\Folder settings" & "\background.bmp") = True Then
            rbBack.Checked = True
            pbox.ImageLocation = path & "\Folder settings" & "\background.bmp"

        Else
            ' Keeps grBackg disabled through rbBack_CheckedChanged.
            rbNone.Checked = True

        End If

    End Sub

    Private Sub bAnyBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bconBrowse.Click

        'Browse icons
        'Set directory path
        OpenIconD.InitialDirectory = Application.StartupPath & "\icons\"

        'If we have selected a file, extract the icon
        If OpenIconD.ShowDialog = Windows.Forms.DialogResult.OK Then

            foldIcon = Icon.ExtractAssociatedIcon(OpenIconD.FileName)
            picIcon.BackgroundImage = foldIcon.ToBitmap

            'Set textbox path and flag
            ticonPath.Text = OpenIconD.FileName
            iconchanged = True

        End If
    End Sub

    Private Sub rbDefault_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbDefault.CheckedChanged
        If rbDefault.Checked = True Then
            grDefault.Enabled = True
            grExtract.Enabled = False
        End If
    End Sub

    Private Sub rbExtract_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbAnyIco.CheckedChanged
        If rbAnyIco.Checked = True Then
            grDefault.Enabled = False
            grExtract.Enabled = True
        End If
    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        ' icon.ico is written only after the user browsed a file; checking "Extract icon" alone
        ' leaves the stored icon as it is.
        If rbAnyIco.Checked = True And iconchanged = True Then
            If My.Computer.FileSystem.DirectoryExists(path & "\Folder settings") = False Then
                My.Computer.FileSystem.CreateDirectory(path & "\Folder settings")
            End If
            ' Hidden is OR'ed in, so the folder's other attributes are kept.
            IO.File.SetAttributes(path & "\Folder settings", IO.File.GetAttributes(path & "\Folder settings") Or FileAttributes.Hidden)
            If My.Computer.FileSystem.GetFileInfo(ticonPath.Text).Extension.ToLower = ".ico" Then
                My.Computer.FileSystem.CopyFile(ticonPath.Text, path & "\Folder settings\" & "icon.ico", True)
            Else
                ' For a non-.ico file, the icon that bAnyBrowse_Click extracted is saved instead
                ' of copying the file itself.
                Dim writer As Stream = File.Create(path & "\Folder settings\" & "icon.ico")
                foldIcon.Save(writer)
                writer.Close()
            End If
        ElseIf rbDefault.Checked = True Then
            Try
                ' Failures such as a missing icon.ico are ignored, so going back to the default
                ' works for folders that never had a custom icon. The form with a cancel option
                ' is used because Mono's three-argument DeleteFile looks for a directory.
                My.Computer.FileSystem.DeleteFile(path & "\Folder settings\" & "icon.ico", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
            Catch ex As Exception

            End Try

        End If

        'Change background
        If rbBack.Checked = True And backgroundchanged = True Then
            If My.Computer.FileSystem.DirectoryExists(path & "\Folder settings") = False Then
                My.Computer.FileSystem.CreateDirectory(path & "\Folder settings")
            End If
            IO.File.SetAttributes(path & "\Folder settings", IO.File.GetAttributes(path & "\Folder settings") Or FileAttributes.Hidden)
            ' The copy is always named background.jpg, whatever the source format; the load step
            ' looks for .jpg before .bmp.
            My.Computer.FileSystem.CopyFile(tbackpath.Text, path & "\Folder settings\" & "background.jpg", True)

        ElseIf rbNone.Checked = True Then
            Try
                ' Both names are removed because the load step accepts either one.
                My.Computer.FileSystem.DeleteFile(path & "\Folder settings\" & "background.jpg", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
            Catch ex As Exception

            End Try
            Try
                My.Computer.FileSystem.DeleteFile(path & "\Folder settings\" & "background.bmp", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.DoNothing)
            Catch ex As Exception

            End Try
        End If


        ' The main view is refreshed before closing so the new icon and background show up.
        fMain.BRefresh_Click(sender, e)
        Me.Close()
    End Sub

    Private Sub bCan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bCan.Click
        Me.Close()
    End Sub

    Private Sub pbox_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles pbox.Click

    End Sub

    Private Sub pbox_LoadCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs) Handles pbox.LoadCompleted
        picBack.BackgroundImage = pbox.Image
    End Sub

    Private Sub rbBack_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbBack.CheckedChanged
        grBackg.Enabled = rbBack.Checked
    End Sub

    Private Sub bBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bBack.Click
        'Open folder browse dialog
        OpenBackD.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyPictures

        'If you selected the directory, add to the TextBox
        If OpenBackD.ShowDialog = Windows.Forms.DialogResult.OK Then
            tbackpath.Text = OpenBackD.FileName
            pbox.ImageLocation = OpenBackD.FileName
            backgroundchanged = True
        End If
    End Sub

    Private Sub bHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bHelp.Click
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\Help Desk\Help.exe") = True Then
            ' The "/Appearance" argument is passed to Help.exe, which is started only if it
            ' exists.
            Call Shell("""" & Application.StartupPath & "\Help Desk\Help.exe"" /Appearance", AppWinStyle.NormalFocus)
        End If
    End Sub
End Class
