Imports Microsoft.Win32

''' <summary>
''' Trial and activation state, kept under HKEY_CURRENT_USER\Software\GalroVio: the install date
''' that starts the free trial and the activation code the licence server accepted.
''' </summary>
Public Module Activation

    Private Const C_REGISTRY_KEY As String = "Software\GalroVio"
    Private Const C_INSTALL_DATE As String = "InstallDate"
    Private Const C_ACTIVATION_CODE As String = "ActivationCode"
    Private Const C_DATE_FORMAT As String = "yyyy-MM-dd"
    Private Const C_DEMO_DAYS As Integer = 30

    Public Function LifePrintsRegistryKeysExist() As Boolean
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(C_REGISTRY_KEY)
            Return key IsNot Nothing
        End Using
    End Function

    ''' <summary>
    ''' Creates the program's key with today as the install date, which starts the trial.
    ''' </summary>
    Public Sub CreateLifePrintsRegistryKeys()
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(C_REGISTRY_KEY)
            key.SetValue(C_INSTALL_DATE, Date.Today.ToString(C_DATE_FORMAT, Globalization.CultureInfo.InvariantCulture))
        End Using
    End Sub

    Public Sub RemoveLifePrintsRegistryKeys()
        Registry.CurrentUser.DeleteSubKeyTree(C_REGISTRY_KEY, False)
    End Sub

    ''' <summary>
    ''' Only the licence server grants activation: a stored code counts only while the server
    ''' accepts it.
    ''' </summary>
    Public Function IsLifePrintsEndUserApplicationActivated() As Boolean
        Dim code As String = GetActivationCode()
        Return Not String.IsNullOrEmpty(code) AndAlso LicenceServer.IsCodeValid(code)
    End Function

    ''' <summary>
    ''' Asks the licence server about code and keeps it only when the server accepts it.
    ''' </summary>
    Public Function ActivateWithCode(ByVal code As String) As Boolean
        If Not LicenceServer.IsCodeValid(code) Then Return False
        Using key As RegistryKey = Registry.CurrentUser.CreateSubKey(C_REGISTRY_KEY)
            key.SetValue(C_ACTIVATION_CODE, code)
        End Using
        Return True
    End Function

    ''' <summary>
    ''' Days of the free trial left, counted from the install date: 0 once the trial has ended, and
    ''' never more than the full trial.
    ''' </summary>
    Public Function GetDemoDaysRemaining() As Integer
        Dim installDate As Date = Date.ParseExact(ReadValue(C_INSTALL_DATE), C_DATE_FORMAT, Globalization.CultureInfo.InvariantCulture)
        Dim daysRemaining As Integer = C_DEMO_DAYS - (Date.Today - installDate).Days
        Return Math.Max(0, Math.Min(C_DEMO_DAYS, daysRemaining))
    End Function

    ''' <summary>
    ''' The code the licence server accepted, or Nothing while in the trial.
    ''' </summary>
    Public Function GetActivationCode() As String
        Return ReadValue(C_ACTIVATION_CODE)
    End Function

    Private Function ReadValue(ByVal name As String) As String
        Using key As RegistryKey = Registry.CurrentUser.OpenSubKey(C_REGISTRY_KEY)
            If key Is Nothing Then Return Nothing
            Return CStr(key.GetValue(name))
        End Using
    End Function

End Module
