Namespace My

    ''' <summary>
    ''' The screens bind their BackColor to FormBackColor. Mono's bindings follow a data source
    ''' through its PropertyNameChanged event rather than PropertyChanged, so the setting raises
    ''' one too.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings

        Public Event FormBackColorChanged As EventHandler

        Private Sub MySettings_PropertyChanged(sender As Object, e As System.ComponentModel.PropertyChangedEventArgs) Handles Me.PropertyChanged
            If e.PropertyName = "FormBackColor" Then RaiseEvent FormBackColorChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Mono's settings provider saves a setting still at its default as an empty value, which
        ''' reads back as no colour; set once, the colour is saved as it is.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            FormBackColor = FormBackColor
        End Sub

    End Class

End Namespace
