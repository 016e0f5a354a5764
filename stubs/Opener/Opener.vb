' Stand-in for the desktop's web browser / document opener (the program registered under
' HKEY_CLASSES_ROOT\htmlfile\shell\open\command, which WebUtils.LaunchWebBrowser starts with the URL).
' It opens nothing: it appends what it was asked to open, one line per call, to Opener.log beside itself.
' "Opener.exe /register" writes that registry command into the Mono registry, pointing at this exe.
Imports System.IO
Imports Microsoft.Win32

Module Opener

    Function Main(ByVal args() As String) As Integer
        Dim exe As String = Reflection.Assembly.GetExecutingAssembly().Location
        If args.Length = 1 AndAlso args(0) = "/register" Then
            Using key As RegistryKey = Registry.ClassesRoot.CreateSubKey("htmlfile\shell\open\command")
                key.SetValue(Nothing, """" & exe & """ ""%1""")
            End Using
            Return 0
        End If
        File.AppendAllText(Path.Combine(Path.GetDirectoryName(exe), "Opener.log"), String.Join(" ", args) & Environment.NewLine)
        Return 0
    End Function

End Module
