' Formats a drive by running the command-line format tool. On load, the form reads drive
' information for the caller-set path. It then shows the drive's name, its readable size, its
' current file system and its label, or reports the problem and closes if the drive is not ready
' or is not fixed or removable. On OK, the chosen options build a format command that is written
' to a batch file and run, and the form waits for it to finish.
Imports System.IO

Public Class fFormat
    Friend path As String
    Private Sub fFormat_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ToolTip.BackColor = My.Settings.BackColor
        ' The path field must be set before the form loads, because drive information is read from
        ' it here.
        Dim drv As DriveInfo = My.Computer.FileSystem.GetDriveInfo(path)
        If drv.IsReady = True And (drv.DriveType = DriveType.Fixed Or drv.DriveType = DriveType.Removable) Then
            tName.Text = drv.Name 'name of the drive
            lSize.Text = CStr(drv.TotalSize) 'Size of the drive in bytes
            ' lSize first holds the raw byte count, and bSize_Click rewrites it in place, so the
            ' value must still be a plain number when this call is made.
            bSize_Click(sender, e) 'calculate size
            tSize.Text = lSize.Text 'show size of the drive
            If drv.DriveFormat = "FAT" Then
                cmbFS.SelectedIndex = 0
            ElseIf drv.DriveFormat = "FAT32" Then
                cmbFS.SelectedIndex = 1
            ElseIf drv.DriveFormat = "NTFS" Then
                cmbFS.SelectedIndex = 2
            Else
                ' Any other file system, such as exFAT, falls back to the FAT32 entry.
                cmbFS.SelectedIndex = 1
            End If
            tLabel.Text = drv.VolumeLabel
            tLabel.Focus()
        Else 'If drive is not ready or is not a fixed or removable disk
            fMessege.Dispose()
            fMessege.Lmessage.Text = drv.Name & " is not ready or a invalid drive"
            fMessege.ShowDialog()
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Picks the unit by powers of 1024 and keeps only the first five characters. For example,
    ''' 500107862016 bytes divided by 1024^3 gives 465.76..., which shows as "465.7 GB".
    ''' </summary>
    Private Sub bSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSize.Click
        Dim tmpSize As Double = CDbl(lSize.Text)
        If tmpSize < 1024 Then
            lSize.Text = tmpSize.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " Bytes"
            Else
                lSize.Text = lSize.Text & " Bytes"
            End If
        ElseIf tmpSize < 1024 ^ 2 Then
            tmpSize /= 1024
            lSize.Text = tmpSize.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " KB"
            Else
                lSize.Text = lSize.Text & " KB"
            End If
        ElseIf tmpSize < 1024 ^ 3 Then
            tmpSize /= 1024 ^ 2
            lSize.Text = tmpSize.ToString
            If lSize.Text.Length > 5 Then
                lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " MB"
            Else
                lSize.Text = lSize.Text & " MB"
            End If
        Else
            tmpSize /= 1024 ^ 3
            lSize.Text = tmpSize.ToString
            If lSize.Text.Length > 5 Then
                ' With five or more whole-number digits, cutting at five would drop digits around
                ' the point, so the text is cut at the point instead. For example, 12345.6 becomes
                ' "12345 GB".
                If lSize.Text.IndexOf(".") < 5 Then
                    lSize.Text = lSize.Text.Remove(5, lSize.Text.Length - 5) & " GB"
                Else
                    lSize.Text = lSize.Text.Remove(lSize.Text.IndexOf("."), lSize.Text.Length - lSize.Text.IndexOf(".")) & " GB"
                End If
            Else
                lSize.Text = lSize.Text & " GB"
            End If
        End If
    End Sub

    Private Sub cmbFS_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmbFS.SelectedIndexChanged
        ' Compression is offered only for NTFS, and leaving NTFS clears the box so /C is never
        ' passed for another file system.
        If cmbFS.SelectedIndex = 2 Then 'if ntfs selected then enable compression option
            chkCompressed.Enabled = True
        Else
            chkCompressed.Checked = False
            chkCompressed.Enabled = False
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Private Sub bOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOK.Click
        Dim c As Object
        ' Disabling every control stops option changes while the format runs, and Help is turned
        ' back on right after.
        For Each c In Me.Controls
            c.enabled = False
        Next c
        bHelp.Enabled = True
        pPro.Value = 40
        pPro.Refresh()
        Me.Refresh()
        Dim qopt As String = ""
        Dim label As String = ""
        Dim cmd As String = ""
        Dim txt As String
        If chkQuick.Checked = True Then
            qopt &= " /Q"
        End If
        If chkDisMount.Checked = True Then
            qopt &= " /X"
        End If
        If chkCompressed.Checked = True Then
            qopt &= " /C"
        End If
        Try
            Dim safeLabel As String = tLabel.Text
            ' Removes characters the command interpreter treats specially, and the double quote,
            ' so the label stays inside its quotes.
            For Each ch As Char In "&|<>^%"""
                safeLabel = safeLabel.Replace(ch, "")
            Next
            ' tName holds a name like "E:\", and Remove(2, 1) drops the backslash to leave "E:".
            ' Here cmd and label are always empty.
            txt = "format " & tName.Text.Remove(2, 1) & " /FS:" & cmbFS.SelectedItem.ToString & " /V:""" & safeLabel & """" & qopt & cmd & label
            My.Computer.FileSystem.WriteAllText("C:\Alrotro\format.bat", txt, False)
            txt = My.Computer.FileSystem.ReadAllText("C:\Alrotro\format.bat")
            ' ReadAllText drops the byte order mark that WriteAllText put first, and the text is
            ' written again in the system's code page, with none, for the command line would read
            ' the mark as part of the command.
            My.Computer.FileSystem.WriteAllText("C:\Alrotro\format.bat", txt, False, System.Text.Encoding.Default)
            ' Wait set to True with a timeout of -1 blocks until the batch file exits.
            Shell("C:\Alrotro\format.bat", AppWinStyle.NormalFocus, True, -1)

            pPro.Value = 100
            pPro.Refresh()
            MsgBox("Drive " & tName.Text & " formatted successfully", MsgBoxStyle.Information, "Format : Alrotro FileScout")
        Catch ex As Exception
            fMessege.Dispose()
            fMessege.Lmessage.Text = ex.Message
            fMessege.ShowDialog()
        End Try
        Me.Close()
    End Sub


End Class
