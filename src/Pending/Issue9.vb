' TEMPORARY placeholders so the frame builds; issue 9 replaces this file.
Partial Public Class MainForm
    Public Function PromptForFlashDriveSave() As Boolean
        Return False
    End Function
    Public Sub UpdateFlashButton_Click(ByVal sender As Object, ByVal e As EventArgs)
    End Sub
End Class
