''' <summary>
''' SecurityUtils: the shipped password decrypts under the program's key (documents: DocumentsVideosTests).
''' </summary>
Public Class SecurityTests

    <Fact>
    Public Sub ShippedPasswordIsWelcome()
        ' The installer makes the per-user settings folder that ConfigUtils copies the config into.
        Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "GalroVio"))
        Dim stored As String = ConfigUtils.ReadSetting("CurrentPassword")
        Assert.Equal("welcome", SecurityUtils.DecryptString128Bit(stored, BriviRio.My.MySettings.Default.Key))
    End Sub

End Class
