''' <summary>
''' Signature for the handler raised when InitiateAlert finishes asynchronously.
''' </summary>
<System.CodeDom.Compiler.GeneratedCode("wsdl", "2.0.50727.42")> _
Public Delegate Sub InitiateAlertCompletedEventHandler(ByVal sender As Object, ByVal e As InitiateAlertCompletedEventArgs)
