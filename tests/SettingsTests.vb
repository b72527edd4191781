''' <summary>
''' Checks that My.Settings returns expected default values and that changes persist: a value saved
''' through one MySettings instance is read back by a new one, and the application's non-public
''' OnShutdown, called by reflection, saves pending changes only while SaveMySettingsOnExit is true.
''' The Finally block restores that flag so later code sees saving enabled, and the last assertion
''' expects the earlier saved value, showing the discarded one never reached storage.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub ReadsTheDefaultsOfTheSettingsFile()
        Assert.Equal("http://updates.example/update/adblocker/ad_block.dat", My.Settings.DB_URL)
        Assert.Equal(3, My.Settings.passwordIterations)
    End Sub

    <Fact>
    Public Sub KeepsAChangedUserSettingForTheNextStart()
        Dim value = Guid.NewGuid().ToString()
        Dim settings As New My.MySettings()
        settings.Version = value
        settings.Save()
        Assert.Equal(value, New My.MySettings().Version)
    End Sub

    <Fact>
    Public Sub SavesOnShutdownOnlyWhenSaveMySettingsOnExitIsOn()
        Dim shutdown = GetType(Microsoft.VisualBasic.ApplicationServices.WindowsFormsApplicationBase).GetMethod("OnShutdown", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
        Dim kept = Guid.NewGuid().ToString()
        My.Settings.soft_version = kept
        shutdown.Invoke(My.Application, Nothing)
        Assert.Equal(kept, New My.MySettings().soft_version)

        Dim lost = Guid.NewGuid().ToString()
        My.Settings.soft_version = lost
        My.Application.SaveMySettingsOnExit = False
        Try
            shutdown.Invoke(My.Application, Nothing)
        Finally
            My.Application.SaveMySettingsOnExit = True
        End Try
        Assert.Equal(kept, New My.MySettings().soft_version)
    End Sub
End Class
