Namespace My

    Partial Friend NotInheritable Class MySettings
        ''' <summary>
        ''' The date range a report shows in its header ("از ... تا: ..."), bound with the settings as
        ''' the report's DataSet2. Not saved; user_date keeps the day the trial began.
        ''' </summary>
        Public Property date_range As String

        ''' <summary>
        ''' Mono's settings file writes a blank for every setting still at its default, so that the next
        ''' start reads "" (the trial's user "2", nemayesh_etelaat "1", ...). Setting each to its own
        ''' value first makes it written as it is.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            For Each setting As Global.System.Configuration.SettingsProperty In Properties
                Me(setting.Name) = Me(setting.Name)
            Next
        End Sub
    End Class
End Namespace
