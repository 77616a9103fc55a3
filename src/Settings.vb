Namespace My

    Partial Friend NotInheritable Class MySettings

        ''' <summary>
        ''' Put every setting back to its default and store it
        ''' </summary>
        ''' <remarks>
        ''' Mono's ApplicationSettingsBase.Reset stores the current values again rather than the
        ''' defaults, so each default is set here.
        ''' </remarks>
        Public Shadows Sub Reset()
            For Each p As Global.System.Configuration.SettingsProperty In Properties
                Me(p.Name) = New Global.System.Configuration.SettingsPropertyValue(p).PropertyValue
            Next
            Save()
        End Sub
    End Class
End Namespace
