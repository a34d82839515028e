Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono: Save grava vazia cada configuração do usuário que não mudou desde a carga, e a carga
        ''' seguinte (Reload, ou o programa aberto de novo) a lê vazia; cada uma é regravada com seu valor.
        ''' </summary>
        Private Sub MySettings_SettingsSaving(sender As Object, e As ComponentModel.CancelEventArgs) Handles Me.SettingsSaving
            If Type.GetType("Mono.Runtime") Is Nothing Then Return
            For Each p As Configuration.SettingsProperty In Properties
                If p.Attributes.ContainsKey(GetType(Configuration.UserScopedSettingAttribute)) Then Me(p.Name) = Me(p.Name)
            Next
        End Sub

    End Class

End Namespace
