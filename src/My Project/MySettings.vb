Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings provider writes a setting that still holds its default as an empty
        ''' value, which reads back as "" (CustomRatio1 would come back as no ratio). Each setting
        ''' is read, so that a default is known as one, and given as its own value before saving.
        ''' </summary>
        Public Overrides Sub Save()
            For Each Value As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                Dim Current As Object = Value.PropertyValue
                If Value.UsingDefaultValue Then Value.PropertyValue = Current
            Next
            MyBase.Save()
        End Sub
    End Class

End Namespace
