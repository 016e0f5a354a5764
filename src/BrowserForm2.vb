''' <summary>
''' Both buttons close the embedded browser: they remove the panel control at
''' MainForm.BrowserFormId, reset that id to -1, show or hide the welcome screen based on
''' isEftFileOpen, then blank the page.
''' </summary>
Public Class BrowserForm2
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click, Button2.Click
        With MainForm.SplitContainer1.Panel2
            If MainForm.BrowserFormId > -1 Then
                If MainForm.BrowserFormId >= .Controls.Count Then MainForm.BrowserFormId = .Controls.Count - 1
                .Controls.RemoveAt(MainForm.BrowserFormId)
                MainForm.BrowserFormId = -1
            End If
            If MainForm.isEftFileOpen Then
                MainForm.HideWelcomeScreen()
            Else
                MainForm.ShowWelcomeScreen()
            End If
        End With
        WebBrowser1.Url = New Uri("about:blank")
    End Sub
End Class
