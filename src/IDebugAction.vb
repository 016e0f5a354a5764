''' <summary>
''' Implementers receive one message string per call and decide how to show it.
''' </summary>
Public Interface IDebugAction
    ' A debug action that is used to debug things while in Debug build
    ' configuration

    Sub ShowMessage(ByVal argMessage As String)
End Interface
