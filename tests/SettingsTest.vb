''' <summary>
''' Checks that settings are saved at shutdown by handling SettingsSaving, then calling the
''' application's protected OnShutdown through reflection, as a real exit would.
''' </summary>
Public Class SettingsTest

    <Fact>
    Public Sub SavedWhenTheApplicationShutsDown()
        Dim saved = False
        AddHandler My.MySettings.Default.SettingsSaving, Sub() saved = True
        GetType(ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(My.MyProject.Application, Nothing)
        Assert.True(saved)
    End Sub
End Class
