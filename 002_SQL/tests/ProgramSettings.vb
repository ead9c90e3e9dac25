' Mono's settings provider reads My.Settings from the entry assembly's .config, and a test run has no entry assembly,
' so the tests hand the program's My.Settings the values of the program's App.config (this test assembly's .config).
Friend Module ProgramSettings

    Private ReadOnly gate As New Object()

    ' Test classes run in parallel, and My.Settings loads its values on the first access, so one at a time.
    Friend Sub Load()
        SyncLock gate
            Dim settingsType = GetType(Form1).Assembly.GetType(GetType(Form1).Namespace & ".My.MySettings")
            Dim settings = CType(settingsType.GetProperty("Default").GetValue(Nothing), ApplicationSettingsBase)
            Dim section = CType(ConfigurationManager.GetSection("applicationSettings/" & settingsType.FullName), ClientSettingsSection)
            For Each setting As SettingElement In section.Settings
                settings(setting.Name) = setting.Value.ValueXml.InnerText
            Next
        End SyncLock
    End Sub

End Module
