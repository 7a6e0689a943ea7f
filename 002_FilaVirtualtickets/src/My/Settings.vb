Namespace My

    ''' <summary>
    ''' Under Mono, Save writes every setting, and one still at its default goes out blank; an empty text comes back as the
    ''' line break and indentation around it. Each value is set again before saving, and such a blank text reads back empty.
    ''' </summary>
    Partial Friend NotInheritable Class MySettings

        Public Overrides Sub Save()
            For Each value As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
            MyBase.Save()
        End Sub

        Protected Overrides Sub OnSettingsLoaded(sender As Object, e As Global.System.Configuration.SettingsLoadedEventArgs)
            For Each value As Global.System.Configuration.SettingsPropertyValue In Me.PropertyValues
                Dim texto As String = TryCast(value.PropertyValue, String)
                If texto IsNot Nothing AndAlso texto.Contains(vbLf) AndAlso texto.Trim() = "" Then value.PropertyValue = ""
            Next
            MyBase.OnSettingsLoaded(sender, e)
        End Sub

    End Class
End Namespace
