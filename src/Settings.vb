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

    End Class

End Namespace
