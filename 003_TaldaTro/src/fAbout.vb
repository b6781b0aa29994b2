''' <summary>
''' Implements an About dialog that takes its back colour from saved settings and fills its labels
''' from the application's assembly info. It also shows the icon associated with the running
''' executable and the current process working set, scaled to Bytes, KB, MB or GB. bSize_Click
''' recomputes that size and runs on each tUpdate tick, so the label keeps refreshing while the form
''' is open. bOk closes the form, and the link label opens its own text.
''' </summary>
Public Class fAbout

    Private Sub fAbout_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.BackColor = My.Settings.BackColor
        Me.ToolTip.BackColor = My.Settings.BackColor

        ' Asks for the 3x3 image in the OK icon resource; the Icon constructor picks the closest
        ' size the resource contains.
        Dim okIcon As System.Drawing.Icon = New Icon(My.Resources.OK, 3, 3)
        Me.bOk.Image = okIcon.ToBitmap
        Me.lDes.Text = My.Application.Info.Description
        Me.lProduct.Text = ": " & My.Application.Info.ProductName
        Me.lVersion.Text = ": " & My.Application.Info.Version.ToString
        Me.lcopyright.Text = My.Application.Info.Copyright
        ' The size is a Double so the divisions below keep a fraction; each threshold picks the
        ' largest unit the value reaches.
        Dim tmpSize As Double = Process.GetCurrentProcess.WorkingSet64
        If tmpSize < 1024 Then
            Me.lSize.Text = tmpSize.ToString
            If lSize.Text.Length > 5 Then
                ' Truncates rather than rounds to five characters; here the ": " prefix and unit
                ' are added only when that cut happens.
                Me.lSize.Text = ": " & Me.lSize.Text.Remove(5, Me.lSize.Text.Length - 5) & " Bytes"
            End If
        ElseIf tmpSize < 1048576 Then
            tmpSize /= 1024
            Me.lSize.Text = tmpSize.ToString
            If lSize.Text.Length > 5 Then
                Me.lSize.Text = ": " & Me.lSize.Text.Remove(5, Me.lSize.Text.Length - 5) & " KB"
            End If
        ElseIf tmpSize < 1073741824 Then
            ' For example, 1536000 bytes gives 1.46484375, which is cut to "1.464" and shown as
            ' "1.464 MB".
            tmpSize /= 1048576
            Me.lSize.Text = tmpSize.ToString
            If lSize.Text.Length > 5 Then
                Me.lSize.Text = ": " & Me.lSize.Text.Remove(5, Me.lSize.Text.Length - 5) & " MB"
            End If
        Else
            tmpSize /= 1073741824
            Me.lSize.Text = tmpSize.ToString
            If lSize.Text.Length > 5 Then
                ' A decimal point at index 5 or later means five characters would cut into the
                ' whole part, so that case cuts at the point instead. For example, 12345.6 becomes
                ' "12345 GB".
                If Me.lSize.Text.IndexOf(".") < 5 Then
                    Me.lSize.Text = ": " & Me.lSize.Text.Remove(5, Me.lSize.Text.Length - 5) & " GB"
                Else
                    Me.lSize.Text = ": " & Me.lSize.Text.Remove(Me.lSize.Text.IndexOf("."), Me.lSize.Text.Length - Me.lSize.Text.IndexOf(".")) & " GB"
                End If
            End If
        End If
        ' Uses the icon associated with the running executable rather than a separate resource.
        Dim ico As Icon = Icon.ExtractAssociatedIcon(Application.ExecutablePath)
        Me.pIcon.BackgroundImage = ico.ToBitmap()

    End Sub

    ''' <summary>
    ''' Same scaling as the Load handler, but the unit is added in both branches and ": " is
    ''' prefixed once at the end.
    ''' </summary>
    Private Sub bSize_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bSize.Click

        Dim tmpSize As Double = Process.GetCurrentProcess.WorkingSet64
        If tmpSize < 1024 Then
            Me.lSize.Text = tmpSize.ToString
            If lSize.Text.Length > 5 Then
                Me.lSize.Text = Me.lSize.Text.Remove(5, Me.lSize.Text.Length - 5) & " Bytes"
            Else
                Me.lSize.Text = Me.lSize.Text & " Bytes"
            End If
        ElseIf tmpSize < 1048576 Then
            tmpSize /= 1024
            Me.lSize.Text = tmpSize.ToString
            If lSize.Text.Length > 5 Then
                Me.lSize.Text = Me.lSize.Text.Remove(5, Me.lSize.Text.Length - 5) & " KB"
            Else
                Me.lSize.Text = Me.lSize.Text & " KB"
            End If
        ElseIf tmpSize < 1073741824 Then
            tmpSize /= 1048576
            Me.lSize.Text = tmpSize.ToString
            If lSize.Text.Length > 5 Then
                Me.lSize.Text = Me.lSize.Text.Remove(5, Me.lSize.Text.Length - 5) & " MB"
            Else
                Me.lSize.Text = Me.lSize.Text & " MB"
            End If
        Else
            tmpSize /= 1073741824
            Me.lSize.Text = tmpSize.ToString
            If lSize.Text.Length > 5 Then
                If Me.lSize.Text.IndexOf(".") < 5 Then
                    Me.lSize.Text = Me.lSize.Text.Remove(5, Me.lSize.Text.Length - 5) & " GB"
                Else
                    Me.lSize.Text = Me.lSize.Text.Remove(Me.lSize.Text.IndexOf("."), Me.lSize.Text.Length - Me.lSize.Text.IndexOf(".")) & " GB"
                End If
            Else
                Me.lSize.Text = Me.lSize.Text & " GB"
            End If
        End If
        Me.lSize.Text = ": " & Me.lSize.Text

    End Sub

    Private Sub tUpdate_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tUpdate.Tick
        ' Reuses the button handler, so each timer tick shows a fresh working-set reading.
        Me.bSize_Click(sender, e)
    End Sub

    Private Sub bOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bOk.Click
        Me.Close()
    End Sub

    Private Sub LlblWeb_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LlblWeb.LinkClicked
        ' Passes the label's text straight to Process.Start, so the shell opens it with its
        ' associated handler.
        System.Diagnostics.Process.Start(Me.LlblWeb.Text)
    End Sub
End Class
