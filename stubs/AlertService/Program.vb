' Stand-in for the alert web service that BackendService (src/Reference.vb) calls: an HttpListener on
' 127.0.0.1, port from the command line, answering the SOAP RPC InitiateAlert(activation_code, file_name,
' content_type, data) posted to /backend/api (the path of the AlertWebService setting). It stores the
' received file under received/ beside this program and answers with the stored name and size.
' Start: mono AlertService.exe <port>
Imports System.IO
Imports System.Net
Imports System.Text
Imports System.Xml

Module Program

    Const ServicePath As String = "/backend/api"
    Const SoapNs As String = "http://schemas.xmlsoap.org/soap/envelope/"
    Const ServiceNs As String = "urn:ActionWebService"

    Function Main(ByVal args() As String) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: AlertService.exe <port>")
            Return 2
        End If
        Dim folder As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "received")
        Directory.CreateDirectory(folder)
        Dim listener As New HttpListener()
        listener.Prefixes.Add("http://127.0.0.1:" & Integer.Parse(args(0)) & ServicePath & "/")
        listener.Start()
        Console.WriteLine("Alert service listening on http://127.0.0.1:" & args(0) & ServicePath)
        Do
            Dim context As HttpListenerContext = listener.GetContext()
            Try
                Serve(context, folder)
            Catch ex As Exception
                Console.Error.WriteLine(ex.Message)
            Finally
                context.Response.Close()
            End Try
        Loop
    End Function

    Sub Serve(ByVal context As HttpListenerContext, ByVal folder As String)
        If context.Request.HttpMethod <> "POST" OrElse context.Request.Url.AbsolutePath.TrimEnd("/"c) <> ServicePath Then
            context.Response.StatusCode = 404
            Return
        End If
        Dim request As New XmlDocument()
        request.Load(context.Request.InputStream)
        Dim ns As New XmlNamespaceManager(request.NameTable)
        ns.AddNamespace("soap", SoapNs)
        ns.AddNamespace("svc", ServiceNs)
        Dim call_ As XmlElement = request.SelectSingleNode("/soap:Envelope/soap:Body/svc:InitiateAlert", ns)
        If call_ Is Nothing Then
            context.Response.StatusCode = 500
            Return
        End If

        Dim activationCode As String = Part(call_, "activation_code")
        Dim fileName As String = Path.GetFileName(Part(call_, "file_name"))
        Dim data() As Byte = Convert.FromBase64String(Part(call_, "data"))
        Dim stored As String = Path.Combine(folder, fileName)
        File.WriteAllBytes(stored, data)
        Console.WriteLine("InitiateAlert: " & activationCode & " " & fileName & " " & data.Length & " bytes")

        Dim answer As String = "Alert received for activation code " & activationCode & ": stored " & fileName & " (" & data.Length & " bytes)."
        Dim body As New MemoryStream()
        Using w As XmlWriter = XmlWriter.Create(body, New XmlWriterSettings With {.Encoding = New UTF8Encoding(False)})
            w.WriteStartElement("soap", "Envelope", SoapNs)
            w.WriteAttributeString("xmlns", "xsi", Nothing, "http://www.w3.org/2001/XMLSchema-instance")
            w.WriteAttributeString("xmlns", "xsd", Nothing, "http://www.w3.org/2001/XMLSchema")
            w.WriteStartElement("Body", SoapNs)
            w.WriteAttributeString("encodingStyle", SoapNs, "http://schemas.xmlsoap.org/soap/encoding/")
            w.WriteStartElement("tns", "InitiateAlertResponse", ServiceNs)
            w.WriteStartElement("return")
            w.WriteAttributeString("type", "http://www.w3.org/2001/XMLSchema-instance", "xsd:string")
            w.WriteString(answer)
            w.WriteEndElement()
            w.WriteEndElement()
            w.WriteEndElement()
            w.WriteEndElement()
        End Using
        context.Response.ContentType = "text/xml; charset=utf-8"
        context.Response.OutputStream.Write(body.ToArray(), 0, CInt(body.Length))
    End Sub

    ' A part of the RPC call, inline or referenced by href="#id" (SOAP section 5 multi-ref).
    Function Part(ByVal call_ As XmlElement, ByVal name As String) As String
        Dim element As XmlElement = call_.SelectSingleNode(name)
        Dim href As String = element.GetAttribute("href")
        If href.StartsWith("#") Then
            element = call_.OwnerDocument.SelectSingleNode("//*[@id='" & href.Substring(1) & "']")
        End If
        Return element.InnerText
    End Function

End Module
