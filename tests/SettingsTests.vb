''' <summary>
''' Checks that MySettings returns the default language, color and zero coins, that a saved username
''' reaches a fresh instance, and that Reset runs even if that check fails.
''' </summary>
Public Class SettingsTests

    <Fact>
    Public Sub SettingsServeDefaultsAndKeepASavedValue()
        Dim settings As New My.MySettings()
        Assert.Equal("Spanish", settings.language)
        Assert.Equal(SystemColors.Control, settings.desktopColor)
        Assert.Equal(0S, settings.gameCoins)

        settings.username = "prueba"
        settings.Save()
        Try
            Assert.Equal("prueba", New My.MySettings().username)
        Finally
            settings.Reset()
        End Try
    End Sub

End Class
