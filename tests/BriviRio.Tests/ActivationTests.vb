Imports Microsoft.Win32

''' <summary>
''' The trial gate as the start reads it from HKEY_CURRENT_USER\Software\GalroVio; the key as it was
''' before each test is put back afterwards.
''' </summary>
Public Class ActivationTests
    Implements IDisposable

    Private Const KeyPath As String = "Software\GalroVio"
    ''' <summary>
    ''' Holds the key's values as they stood when the instance was built, or Nothing when the key
    ''' did not exist; xUnit builds a fresh instance around each test, so New and Dispose bracket
    ''' every test.
    ''' </summary>
    Private ReadOnly savedValues As Dictionary(Of String, Object)

    Public Sub New()
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(KeyPath)
            If key IsNot Nothing Then savedValues = key.GetValueNames().ToDictionary(Function(n) n, Function(n) key.GetValue(n))
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The whole key is dropped first, so values a test added vanish; False means no error when
        ' it is already gone. The key is only written back when it existed before the test.
        Registry.CurrentUser.DeleteSubKeyTree(KeyPath, False)
        If savedValues Is Nothing Then Return
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyPath)
            For Each pair In savedValues
                key.SetValue(pair.Key, pair.Value)
            Next
        End Using
    End Sub

    Private Shared Sub SetInstallDate(ByVal daysAgo As Integer)
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(KeyPath)
            key.SetValue("InstallDate", Date.Today.AddDays(-daysAgo).ToString("yyyy-MM-dd"))
        End Using
    End Sub

    <Fact>
    Public Sub TrialDaysAreCountedFromTheInstallDateAndEndAtZero()
        ' The four dates bracket the end of a 30-day trial: one day before the end still counts 1,
        ' and past it the count stays at 0 rather than turning negative.
        SetInstallDate(10)
        Assert.Equal(20, Activation.GetDemoDaysRemaining())
        SetInstallDate(29)
        Assert.Equal(1, Activation.GetDemoDaysRemaining())
        SetInstallDate(30)
        Assert.Equal(0, Activation.GetDemoDaysRemaining())
        SetInstallDate(45)
        Assert.Equal(0, Activation.GetDemoDaysRemaining())
    End Sub

    <Fact>
    Public Sub ActivationCodeIsRefusedAndTheProgramStaysInTrial()
        ' The test expects a full 30 days after the refusal, so removing and recreating the keys
        ' must put the trial back at its start.
        Activation.RemoveLifePrintsRegistryKeys()
        Activation.CreateLifePrintsRegistryKeys()
        Assert.False(Activation.ActivateWithCode("ABCD-1234-EFGH-5678"))
        Assert.False(Activation.IsLifePrintsEndUserApplicationActivated())
        Assert.Equal(30, Activation.GetDemoDaysRemaining())
    End Sub

    <Fact>
    Public Sub RegistryKeysAreCreatedAndRemoved()
        Activation.RemoveLifePrintsRegistryKeys()
        Assert.False(Activation.LifePrintsRegistryKeysExist())
        Activation.CreateLifePrintsRegistryKeys()
        Assert.True(Activation.LifePrintsRegistryKeysExist())
        Activation.RemoveLifePrintsRegistryKeys()
        Assert.False(Activation.LifePrintsRegistryKeysExist())
    End Sub

End Class
