''' <summary>
''' Checks that WebUtils.LaunchWebBrowser runs the command registered for htmlfile's open verb with
''' the URL in place of %1. The test points Mono at a private registry folder and registers
''' Opener.exe there. It then polls Opener.log every 100 ms, up to 100 times, until the unique URL
''' shows up.
''' </summary>
Public Class HelpLinksTests

    <Fact>
    Public Sub LaunchWebBrowserHandsTheUrlToTheRegisteredBrowserCommand()
        ' A private Mono machine registry (HKEY_CLASSES_ROOT) for this run; the opener stand-in as the browser.
        Environment.SetEnvironmentVariable("MONO_REGISTRY_PATH", Path.Combine(Path.GetTempPath(), "reg-" & Guid.NewGuid().ToString("N")))
        Dim opener As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Opener.exe")
        Using key = Microsoft.Win32.Registry.ClassesRoot.CreateSubKey("htmlfile\shell\open\command")
            key.SetValue(Nothing, """" & opener & """ ""%1""")
        End Using
        Dim log As String = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Opener.log")
        Dim url As String = "http://127.0.0.1/" & Guid.NewGuid().ToString("N")

        WebUtils.LaunchWebBrowser(url)

        For i As Integer = 1 To 100
            If File.Exists(log) AndAlso File.ReadAllText(log).Contains(url) Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.Contains(url, File.ReadAllText(log))
    End Sub

End Class
