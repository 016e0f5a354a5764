' TEMPORARY placeholders so the frame builds; issue 7 replaces this file.
Partial Public Class MainForm
    Public Sub DocumentsTabRead_Click(ByVal sender As Object, ByVal e As EventArgs, ByVal view As Boolean)
    End Sub
    Public Sub VideosTabRead_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
