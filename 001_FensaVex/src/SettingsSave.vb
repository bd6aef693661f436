' Mono's ApplicationSettingsBase.Save writes a setting that still has its default value as an empty
' value, and an empty colour reads back as Color.Empty after a restart. Saving every setting as set
' keeps the defaults in the file.

Partial Friend NotInheritable Class Settings1
    Public Overrides Sub Save()
        For Each Setting As System.Configuration.SettingsProperty In Properties
            Me(Setting.Name) = Me(Setting.Name)
        Next
        MyBase.Save()
    End Sub
End Class

Partial Friend NotInheritable Class Settings2
    Public Overrides Sub Save()
        For Each Setting As System.Configuration.SettingsProperty In Properties
            Me(Setting.Name) = Me(Setting.Name)
        Next
        MyBase.Save()
    End Sub
End Class
