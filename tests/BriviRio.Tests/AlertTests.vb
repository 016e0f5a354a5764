Imports System.Net
Imports System.Net.Sockets
Imports ICSharpCode.SharpZipLib.Zip

Public Class AlertTests

    ''' <summary>
    ''' The default form instance, shared by the tests below; the status text and sTmpImageDir they
    ''' change stay on it until each test puts them back.
    ''' </summary>
    Private Shared ReadOnly Property Main As MainForm
        Get
            Return BriviRio.My.MyProject.Forms.MainForm
        End Get
    End Property

    <Fact>
    Public Sub EmergencyAlertIsRefusedInTheTrial()
        ' A fresh MainForm that is never shown must give the trial-mode alert error as its refusal
        ' text.
        Assert.Equal(Constants.C_ERR_TRIAL_MODE_ALERT, New MainForm().AlertRefusal())
    End Sub

    <Fact>
    Public Sub IssueAlertZipsTheRecordAndCopiesItToTheDesktop()
        Dim record As String = NewFolder()
        File.WriteAllText(Path.Combine(record, "Type10_03.jpg"), "photo")
        File.WriteAllText(Path.Combine(record, "child.xml"), "<x/>")
        Dim eft As String = Path.Combine(NewFolder(), "child.eft")
        File.WriteAllText(eft, "eft")
        ' The first status panel carries the .eft path, which the zip is expected to hold beside
        ' the record folder's files.
        Main.StatusStrip2.Items(0).Text = eft
        Dim tmp As String = Main.getTmpPath()
        Dim desktop As String = FileUtils.GetDesktopFolderPath()
        Directory.CreateDirectory(tmp)
        ' Leftover zips from an earlier run would shift the names, since an alert that finds its
        ' name taken is expected to get the [1] suffix rather than overwrite.
        For Each name As String In {"ChildInfo.zip", "ChildInfo[1].zip"}
            File.Delete(tmp & name)
            File.Delete(Path.Combine(desktop, name))
        Next

        ' Two alerts in a row: the first gets ChildInfo.zip, the second finds it taken and gets
        ' ChildInfo[1].zip.
        Assert.Equal(tmp & "ChildInfo.zip", AlertUtils.IssueAlert(Path.Combine(record, "child.xml")))
        Assert.Equal(tmp & "ChildInfo[1].zip", AlertUtils.IssueAlert(Path.Combine(record, "child.xml")))

        Dim entries As New List(Of String)
        Using zip As New ZipFile(tmp & "ChildInfo.zip")
            For Each entry As ZipEntry In zip
                entries.Add(entry.Name)
            Next
        End Using
        ' An ordinal sort puts upper-case T before lower-case c, giving the order asserted next.
        entries.Sort(StringComparer.Ordinal)
        Assert.Equal({"Type10_03.jpg", "child.eft", "child.xml"}, entries.ToArray())
        ' The desktop copy must match the temp zip byte for byte.
        Assert.Equal(File.ReadAllBytes(tmp & "ChildInfo[1].zip"), File.ReadAllBytes(Path.Combine(desktop, "ChildInfo[1].zip")))
        File.Delete(Path.Combine(desktop, "ChildInfo.zip"))
        File.Delete(Path.Combine(desktop, "ChildInfo[1].zip"))
        Main.StatusStrip2.Items(0).Text = String.Empty
    End Sub

    <Fact>
    Public Sub UploadSendsTheZipToTheAlertServiceOrReportsWhyNot()
        ' Binding port 0 lets the system pick a free port; it is released at once, so nothing
        ' listens there for the first upload and the service can take it later.
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        Dim settings = BriviRio.My.MySettings.Default
        Dim configured As String = settings.AlertWebService
        settings("AlertWebService") = "http://127.0.0.1:" & port & "/backend/api"
        ' zip(5000) holds 5001 bytes, the size the service reports back; the fixed seed makes the
        ' content the same on each run.
        Dim zip(5000) As Byte
        Call New Random(10).NextBytes(zip)
        Directory.CreateDirectory(Main.getTmpPath())
        File.WriteAllBytes(Main.getTmpPath() & Constants.C_ALERT_ZIP_FILE, zip)
        Dim service As Process = Nothing
        Try
            ' With no service listening, the result must start with the not-completed message and
            ' carry a reason after it.
            Dim down As String = AlertUtils.uploadFileUsingWebService("CODE10")
            Assert.StartsWith(Constants.C_ERR_FILE_UPLOAD_NOT_COMPLETED, down)
            Assert.True(down.Length > Constants.C_ERR_FILE_UPLOAD_NOT_COMPLETED.Length)

            Dim exe As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "AlertService.exe")
            ' The service gets the same port; WaitForPort then holds until it accepts connections.
            service = Process.Start(New ProcessStartInfo(exe, port.ToString()) With {.UseShellExecute = False})
            WaitForPort(port)
            Assert.Equal("Alert received for activation code CODE10: stored CODE10.zip (5001 bytes).", AlertUtils.uploadFileUsingWebService("CODE10"))
            ' The service names the stored file after the activation code, under received/ beside
            ' its own exe.
            Assert.Equal(zip, File.ReadAllBytes(Path.Combine(Path.GetDirectoryName(exe), "received", "CODE10.zip")))
        Finally
            ' The setting and the service are put back even when an assertion above fails.
            settings("AlertWebService") = configured
            If service IsNot Nothing Then service.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub SelfExtractingZipReportsTheXceedLicenceRefusal()
        Dim images As String = NewFolder()
        Using icon As New FileStream(Path.Combine(images, "galrovio.ico"), FileMode.Create)
            System.Drawing.SystemIcons.Application.Save(icon)
        End Using
        Dim imageDir As String = Main.sTmpImageDir
        Main.sTmpImageDir = images
        Dim shown As New List(Of String)
        ' The refusal is shown in message boxes: read and close each one.
        Dim closer As New Timer With {.Interval = 200}
        AddHandler closer.Tick, Sub()
                                    For Each box As Form In Application.OpenForms.Cast(Of Form)().ToArray()
                                        ' Every non-public string field of every open form is
                                        ' collected, which takes in the message text whichever
                                        ' field holds it.
                                        For Each field In box.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic)
                                            If field.FieldType Is GetType(String) Then shown.Add(CStr(field.GetValue(box)))
                                        Next
                                        box.Close()
                                    Next
                                End Sub
        closer.Start()
        ZipUtils.CreateSelfExtractingZip(Path.Combine(images, "out.exe"), Path.Combine(images, "galrovio.ico"))
        closer.Stop()
        Main.sTmpImageDir = imageDir
        ' A message mentioning LicenseException shows the refusal reached the user, and no out.exe
        ' may be left behind.
        Assert.Contains(shown, Function(text) text IsNot Nothing AndAlso text.Contains("LicenseException"))
        Assert.False(File.Exists(Path.Combine(images, "out.exe")))
    End Sub

    Private Shared Function NewFolder() As String
        ' A folder with a new GUID in its name, so runs and tests never share files.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "alert-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Private Shared Sub WaitForPort(ByVal port As Integer)
        ' Up to 100 tries 100 ms apart, about ten seconds; if the port never opens it returns
        ' anyway and the upload assertion then fails.
        For attempt As Integer = 1 To 100
            Try
                Using client As New TcpClient("127.0.0.1", port)
                    Return
                End Using
            Catch ex As SocketException
                Threading.Thread.Sleep(100)
            End Try
        Next
    End Sub

End Class
