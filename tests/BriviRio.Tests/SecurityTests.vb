''' <summary>
''' SecurityUtils: the shipped password decrypts under the program's key, and a string comes back
''' from its encrypted form only with the same key (documents: DocumentsVideosTests).
''' </summary>
Public Class SecurityTests

    <Fact>
    Public Sub ShippedPasswordIsWelcome()
        ' The installer makes the per-user settings folder that ConfigUtils copies the config into.
        Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "GalroVio"))
        Dim stored As String = ConfigUtils.ReadSetting("CurrentPassword")
        Assert.Equal("welcome", SecurityUtils.DecryptString128Bit(stored, BriviRio.My.MySettings.Default.Key))
    End Sub

    <Fact>
    Public Sub StringRoundTripNeedsTheSameKey()
        Dim secret As String = SecurityUtils.EncryptString128Bit("new pass", "k1")
        Assert.NotEqual("new pass", secret)
        Assert.Equal("new pass", SecurityUtils.DecryptString128Bit(secret, "k1"))
        Dim wrong As String = Nothing
        Try
            wrong = SecurityUtils.DecryptString128Bit(secret, "k2")
        Catch ex As Security.Cryptography.CryptographicException
        End Try
        Assert.NotEqual("new pass", wrong)
    End Sub

End Class
