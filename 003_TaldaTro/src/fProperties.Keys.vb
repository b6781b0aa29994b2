' Pressing F1 while the form handles KeyDown runs the help button's click handler, reusing its
' behaviour.
Partial Public Class fProperties
    Inherits System.Windows.Forms.Form

    Private Sub fProperties_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F1 Then
            bHelp_Click(sender, e)
        End If
    End Sub
End Class
