Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono writes a setting not yet read in this run, or still holding its default, as an empty
        ' value into user.config, so the next start reads "" for it. Setting each one to its own
        ' value before the save makes its real value be written.
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each p As System.Configuration.SettingsProperty In Me.Properties
                Me(p.Name) = Me(p.Name)
            Next
        End Sub
    End Class
End Namespace
