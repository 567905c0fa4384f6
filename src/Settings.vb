Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono saves a setting that still holds its default value as an empty value,
        ' so each value is set again before it is saved.
        Public Overrides Sub Save()
            For Each value As System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
