' Stand-in for the DigiScan capture device's driver, which the program releases when photo loading
' has gone idle (MainForm.UnregisterDigiScan). No such device is attached here; releasing it only
' notes that it is no longer held.
Public Module DigiScanDevice

    Public Registered As Boolean = False

    Public Sub Unregister()
        If Registered Then Logger.Info("DigiScan device released")
        Registered = False
    End Sub

End Module
