' TEMPORARY placeholders so the frame builds; issue 6 replaces this file.
Partial Public Class MainForm
    Friend WithEvents LoadPhotoIdleTimer As Timer
    Public Function getTmpPath() As String
        Return sTmpPath
    End Function
    Public Function MedicalInformationXMLFilename() As String
        Return ""
    End Function
    Public Function MedicalInformationHTMLFilename() As String
        Return ""
    End Function
    Public Sub New_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
    Public Sub OpenEFTFile(ByVal file As String, ByVal progress As Object)
    End Sub
    Public Sub ClosedEftApplicationState()
    End Sub
    Public Sub UnregisterDigiScan()
    End Sub
End Class
