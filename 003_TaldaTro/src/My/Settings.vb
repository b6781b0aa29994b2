Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' The lists are changed in place. Mono writes a list changed that way as an empty value,
        ''' which reads back as the default, so each is set to itself before it is saved.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            FavoList = FavoList
            RecentList = RecentList
            MypRograms = MypRograms
        End Sub
    End Class
End Namespace
