Namespace My

    Partial Friend NotInheritable Class MySettings

        ' Mono writes a setting that was only read, never set, as an empty value, so a colour
        ' such as FabricColor came back empty on the next start; setting each value back first
        ' keeps what was read.
        Public Overrides Sub Save()
            For Each value As Global.System.Configuration.SettingsPropertyValue In PropertyValues
                value.PropertyValue = value.PropertyValue
            Next
            MyBase.Save()
        End Sub

    End Class

End Namespace
