Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono writes an empty value for every setting that still holds its default, which turns
        ''' colours, fonts and lists blank at the next start; setting each one to its own value first
        ''' makes Mono write the default out.
        ''' </summary>
        Public Overrides Sub Save()
            For Each setting As Global.System.Configuration.SettingsProperty In Me.Properties
                Me(setting.Name) = Me(setting.Name)
            Next
            MyBase.Save()
        End Sub

    End Class

End Namespace
