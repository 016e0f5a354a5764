''' <summary>
''' SecurityUtils: the shipped password decrypts under the program's key, strings and documents
''' come back from their encrypted form.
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

    <Fact>
    Public Sub DocumentRoundTrip()
        Dim dir As String = Path.Combine(Path.GetTempPath(), "sec-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(dir)
        Dim plain As String = Path.Combine(dir, "doc.txt"), enc As String = plain & ".enc", back As String = plain & ".back"
        File.WriteAllText(plain, "medical letter")
        Dim key As Byte() = SecurityUtils.CreateKey("welcome"), iv As Byte() = SecurityUtils.CreateIV("welcome")
        SecurityUtils.EncryptOrDecryptFile(plain, enc, key, iv, SecurityUtils.CryptoAction.ActionEncrypt)
        Assert.DoesNotContain("medical", File.ReadAllText(enc))
        SecurityUtils.EncryptOrDecryptFile(enc, back, key, iv, SecurityUtils.CryptoAction.ActionDecrypt)
        Assert.Equal("medical letter", File.ReadAllText(back))
        Directory.Delete(dir, True)
    End Sub

End Class
