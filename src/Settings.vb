Namespace My

    'Questa classe consente di gestire eventi specifici sulla classe Settings.
    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes an empty value for each setting that still holds its default, and the next
        ''' start reads it back empty. Setting each one to its own value first writes them all.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each Impostazione As System.Configuration.SettingsProperty In Me.Properties
                Me(Impostazione.Name) = Me(Impostazione.Name)
            Next
        End Sub
    End Class
End Namespace
