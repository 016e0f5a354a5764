' TEMPORARY placeholders so the frame builds; issue 11 replaces this file.
Partial Public Class MainForm
    Public Sub OpenHelp()
    End Sub
End Class
