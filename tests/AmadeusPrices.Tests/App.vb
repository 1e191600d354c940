Imports System.Configuration

' All test classes join this collection: they run one after another, after the settings are
' loaded and before the UI thread is stopped.
<CollectionDefinition("App")>
Public Class App
    Implements ICollectionFixture(Of App), IDisposable

    ' Mono's settings provider reads the configuration file of the entry assembly (the runner), so
    ' the program's settings are taken from this assembly's copy of src/App.config.
    Sub New()
        Dim map As New ExeConfigurationFileMap With {.ExeConfigFilename = GetType(App).Assembly.Location & ".config"}
        Dim s As ClientSettingsSection = ConfigurationManager.OpenMappedExeConfiguration(map, ConfigurationUserLevel.None).GetSection("applicationSettings/AmadeusPrices.My.MySettings")
        For Each e As SettingElement In s.Settings
            Global.AmadeusPrices.My.MySettings.Default(e.Name) = e.Value.ValueXml.InnerText
        Next
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Ui.Finish()
    End Sub
End Class
