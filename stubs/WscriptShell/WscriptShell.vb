' Stand-in for the Windows Script Host COM object "Wscript.Shell" (there is no COM here): CreateObject
' finds this class by its ProgId. Only SpecialFolders("desktop"), which FileUtils.GetDesktopFolderPath calls.
<System.Runtime.InteropServices.ProgId("Wscript.Shell")> _
Public Class WscriptShell

    Public Function SpecialFolders(ByVal folderName As String) As String
        If folderName.ToLower() = "desktop" Then
            Return Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        End If
        Return String.Empty
    End Function

End Class
