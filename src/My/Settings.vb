Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Sous Mono, Save écrit vide tout paramètre resté à sa valeur par défaut (default_statut,
        ''' splashscreen_timeout...) : chaque valeur est reprise avant l'enregistrement.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
        End Sub

    End Class

End Namespace
