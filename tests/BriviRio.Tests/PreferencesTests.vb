''' <summary>
''' Drives the preferences form and the settings store it saves to. Clicking OK persists the
''' law-enforcement email, and a form tagged as opened from the expired trial leaves only the
''' activation code editable. The store's write, replace and remove calls round-trip on one key, and
''' both tests clean that key up.
''' </summary>
Public Class PreferencesTests

    Private Const KEY As String = "LawEnforcementEmail"

    <Fact>
    Public Sub PreferencesOkKeepsTheLawEnforcementEmail()
        ' ConfigUtils keeps its per-user copy in this folder under ApplicationData, so the folder
        ' must exist before the first read or write.
        Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "GalroVio"))
        Using f As New PreferencesForm
            ' Show raises Load first, so anything Load puts in the box cannot overwrite the value
            ' typed next.
            f.Show()
            f.txtLawEnforcementEmail.Text = "officer@example.org"
            f.btnOK.PerformClick()
        End Using
        Assert.Equal("officer@example.org", ConfigUtils.ReadSetting(KEY))

        ' Opened from the expired trial, only the activation code can be entered.
        Using f As New PreferencesForm
            ' The tag has to be set before Show, because the Load that Show raises is what reads
            ' it.
            f.Tag = New DemoExpiredForm().DEMO_EXPIRED
            f.Show()
            Assert.False(f.grpLawEnforcement.Enabled)
            Assert.True(f.txtActivationCode.Enabled)
            f.Close()
        End Using
        ' The key is removed so the other test in this class starts with no value for it.
        ConfigUtils.RemoveSetting(KEY)
    End Sub

    <Fact>
    Public Sub ConfigUtilsWritesReplacesAndRemovesInThePerUserCopy()
        Directory.CreateDirectory(Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "GalroVio"))
        ' The per-user copy is seeded from the program's config, which holds the password.
        Assert.NotNull(ConfigUtils.ReadSetting("CurrentPassword"))

        ConfigUtils.WriteSetting(KEY, "first@example.org")
        Assert.Equal("first@example.org", ConfigUtils.ReadSetting(KEY))
        ' A second write replaces the value rather than adding a duplicate, so the read returns
        ' the newer value.
        ConfigUtils.WriteSetting(KEY, "second@example.org")
        Assert.Equal("second@example.org", ConfigUtils.ReadSetting(KEY))
        ConfigUtils.RemoveSetting(KEY)

        Assert.Null(ConfigUtils.ReadSetting(KEY))
        ' Removing a key that is already gone throws, and the error message says the key does not
        ' exist.
        Dim ex As Exception = Assert.ThrowsAny(Of Exception)(Sub() ConfigUtils.RemoveSetting(KEY))
        Assert.Contains("does not exist", ex.Message)
    End Sub

End Class
