Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider writes a setting that was never read as empty, and the next
        ''' start then reads it empty instead of its default. Setting each one to itself keeps it.
        ''' </summary>
        Public Overrides Sub Save()
            For Each p As System.Configuration.SettingsProperty In Properties
                Me(p.Name) = Me(p.Name)
            Next
            MyBase.Save()
        End Sub

    End Class

End Namespace
