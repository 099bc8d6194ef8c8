<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Runs serially because every test shares one My.Settings instance and store.
''' </summary>
Public Class SettingsTests
    <Fact>
    Public Sub ShutdownSavesChangedSettings()
        ' The auto-save handler is hooked once, to the My.Application of the thread that first reads My.Settings.
        GetType(My.MySettings).GetField("addedHandler", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Static).SetValue(Nothing, False)
        My.Settings.Port = 27100
        ' Invoking the protected shutdown hook raises Shutdown, which runs the auto-save.
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(My.Application, Nothing)
        ' Reload drops in-memory values, so only saved data reaches the assertion.
        My.Settings.Reload()
        Assert.Equal(27100, My.Settings.Port)
    End Sub

    <Fact>
    Public Sub SaveKeepsStringDefaults()
        My.Settings.Port = 27200
        My.Settings.Save()
        My.Settings.Reload()
        Assert.Equal(27200, My.Settings.Port)
        ' ServerName is never set here, so after saving it must reload as its default.
        Assert.Equal(My.Settings.Properties("ServerName").DefaultValue, My.Settings.ServerName)
    End Sub
End Class
