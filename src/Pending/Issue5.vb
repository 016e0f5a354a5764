' TEMPORARY placeholders so the frame builds; issue 5 replaces this file.
Public Module Activation
    Public Function LifePrintsRegistryKeysExist() As Boolean
        Return True
    End Function
    Public Sub CreateLifePrintsRegistryKeys()
    End Sub
    Public Function IsLifePrintsEndUserApplicationActivated() As Boolean
        Return False
    End Function
    Public Function GetDemoDaysRemaining() As Integer
        Return 30
    End Function
    Public Sub RemoveLifePrintsRegistryKeys()
    End Sub
    Public Function ActivateWithCode(ByVal code As String) As Boolean
        Return False
    End Function
End Module
Partial Public Class MainForm
    Public Sub ShowWelcomeScreen()
    End Sub
    Public Sub HideWelcomeScreen()
    End Sub
End Class
