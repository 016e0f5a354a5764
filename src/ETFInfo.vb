''' <summary>
''' Plain holder of public fields: a record string, a record count and a file name.
''' </summary>
Public Class ETFInfo
    Public TypeOneRec As String
    Public numberOfRecs As Integer
    Public FileName As String
End Class
