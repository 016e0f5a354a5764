''' <summary>
''' A dialog with two buttons: one closes the form, the other calls MainForm.OpenHelp; the
''' constructor only builds the designer-defined controls.
''' </summary>
Public Class BrowserForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    Public Sub New()

        ' This call is required by the designer.
        InitializeComponent()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        MainForm.OpenHelp()
    End Sub
End Class
