' Client proxy for the alert back end's SOAP service. BackendService, a SoapHttpClientProtocol,
' takes its endpoint from the AlertWebService setting. It offers InitiateAlert three ways: a
' blocking call, a Begin/End pair, and InitiateAlertAsync, which raises InitiateAlertCompleted
' with an InitiateAlertCompletedEventArgs. Every form sends the same four arguments, in the same
' order, under the method name held in Constants.C_WEB_SERVICE_INITIATE_ALERT.
' AlertUtils.uploadFileUsingWebService uses the blocking call and catches any exception it throws.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization


<System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
 System.ComponentModel.DesignerCategoryAttribute("code"),  _
 System.Web.Services.WebServiceBindingAttribute(Name:="BackendBackendBinding", [Namespace]:="urn:ActionWebService")>  _
Public Class BackendService
    Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
    
    Private InitiateAlertOperationCompleted As System.Threading.SendOrPostCallback
    
    '''<remarks/>
    Public Sub New()
        MyBase.New
        ' The endpoint is read once, when the instance is built. A later change to the setting
        ' affects only instances created after it.
        Me.Url = My.MySettings.Default.AlertWebService
    End Sub
    
    '''<remarks/>
    Public Event InitiateAlertCompleted As InitiateAlertCompletedEventHandler
    
    '''<remarks/>
    <System.Web.Services.Protocols.SoapRpcMethodAttribute("/backend/api/InitiateAlert", RequestNamespace:="urn:ActionWebService", ResponseNamespace:="urn:ActionWebService")>  _
    Public Function InitiateAlert(ByVal activation_code As String, ByVal file_name As String, ByVal content_type As String, ByVal data() As Byte) As <System.Xml.Serialization.SoapElementAttribute("return")> String
        ' Invoke sends the arguments in array order, which must match this method's parameter
        ' order, and blocks until the reply arrives. Element 0 of the results holds the return
        ' value, and a SOAP fault is thrown as an exception.
        Dim results() As Object = Me.Invoke(BriviRio.Constants.C_WEB_SERVICE_INITIATE_ALERT, New Object() {activation_code, file_name, content_type, data})
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Function BeginInitiateAlert(ByVal activation_code As String, ByVal file_name As String, ByVal content_type As String, ByVal data() As Byte, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ' The returned IAsyncResult must be passed to EndInitiateAlert to get either the reply or
        ' the exception from a failed call.
        Return Me.BeginInvoke(BriviRio.Constants.C_WEB_SERVICE_INITIATE_ALERT, New Object() {activation_code, file_name, content_type, data}, callback, asyncState)
    End Function
    
    '''<remarks/>
    Public Function EndInitiateAlert(ByVal asyncResult As System.IAsyncResult) As String
        Dim results() As Object = Me.EndInvoke(asyncResult)
        Return CType(results(0),String)
    End Function
    
    '''<remarks/>
    Public Overloads Sub InitiateAlertAsync(ByVal activation_code As String, ByVal file_name As String, ByVal content_type As String, ByVal data() As Byte)
        Me.InitiateAlertAsync(activation_code, file_name, content_type, data, Nothing)
    End Sub
    
    Overloads Sub InitiateAlertAsync(ByVal activation_code As String, ByVal file_name As String, ByVal content_type As String, ByVal data() As Byte, ByVal userState As Object)
        If (Me.InitiateAlertOperationCompleted Is Nothing) Then
            ' The delegate is created on the first asynchronous call and reused by every later
            ' one.
            Me.InitiateAlertOperationCompleted = AddressOf Me.OnInitiateAlertOperationCompleted
        End If
        ' Completion is routed back through the synchronization context that is current at this
        ' call. If the call starts on the UI thread, the handler runs on that thread.
        Me.InvokeAsync(BriviRio.Constants.C_WEB_SERVICE_INITIATE_ALERT, New Object() {activation_code, file_name, content_type, data}, Me.InitiateAlertOperationCompleted, userState)
    End Sub
    
    Private Sub OnInitiateAlertOperationCompleted(ByVal arg As Object)
        ' InitiateAlertCompletedEvent is the hidden field behind the event. It is Nothing while no
        ' handler is attached, and in that case the result is simply dropped.
        If (Not (Me.InitiateAlertCompletedEvent) Is Nothing) Then
            Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
            RaiseEvent InitiateAlertCompleted(Me, New InitiateAlertCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
        End If
    End Sub
    
    '''<remarks/>
    Public Shadows Sub CancelAsync(ByVal userState As Object)
        MyBase.CancelAsync(userState)
    End Sub
End Class

'''<remarks/>
<System.CodeDom.Compiler.GeneratedCodeAttribute("wsdl", "2.0.50727.42"),  _
 System.Diagnostics.DebuggerStepThroughAttribute(),  _
 System.ComponentModel.DesignerCategoryAttribute("code")>  _
Public Class InitiateAlertCompletedEventArgs
    Inherits System.ComponentModel.AsyncCompletedEventArgs
    
    Private results() As Object
    
    Friend Sub New(ByVal results() As Object, ByVal exception As System.Exception, ByVal cancelled As Boolean, ByVal userState As Object)
        MyBase.New(exception, cancelled, userState)
        Me.results = results
    End Sub
    
    '''<remarks/>
    Public ReadOnly Property Result() As String
        Get
            ' This throws before reading results if the call failed or was cancelled. A failure's
            ' error arrives wrapped in a TargetInvocationException and a cancellation arrives as
            ' an InvalidOperationException, so results(0) is read only for a call that completed.
            Me.RaiseExceptionIfNecessary
            Return CType(Me.results(0),String)
        End Get
    End Property
End Class
