Namespace My
    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Mono's settings base writes a value only when it was assigned: a StringCollection
        ''' changed in place, or a default never assigned, is saved empty. Each value is assigned
        ''' again before it is saved.
        ''' </summary>
        Public Overrides Sub Save()
            For Each value As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
            MyBase.Save()
        End Sub
    End Class
End Namespace
