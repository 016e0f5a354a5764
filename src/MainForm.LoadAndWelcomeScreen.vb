Partial Public Class MainForm

    ''' <summary>
    ''' demoMode is set before the welcome screen appears, and the activation prompt below is shown
    ''' only when the program is not activated.
    ''' </summary>
    Private Sub MainForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        demoMode = Not Activation.IsLifePrintsEndUserApplicationActivated()
        ShowWelcomeScreen()

        ' ActivationWarning's buttons return Ignore (go on in trial), Retry (purchase) or Yes (enter a code).
        If demoMode Then
            Select Case ActivationWarning.ShowDialog()
                Case DialogResult.Retry
                    WebUtils.LaunchWebBrowser(My.Settings.ActivationPurchaseURL)
                Case DialogResult.Yes
                    ActivateNowToolStripMenuItem_Click(sender, e)
            End Select
        End If
    End Sub

    Private Sub ActivateNowToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActivateNowToolStripMenuItem.Click
        Dim oForm As New PreferencesForm
        oForm.ShowDialog()
        ' demoMode is read again once the preferences dialog closes, so a code entered there
        ' changes the mode at once.
        demoMode = Not Activation.IsLifePrintsEndUserApplicationActivated()
    End Sub

    ''' <summary>
    ''' The welcome panel and TabControl1 are swapped, so only one of them is visible at a time.
    ''' </summary>
    Public Sub ShowWelcomeScreen()
        TabControl1.Visible = False
        Panel3_debeseliai.Visible = True
    End Sub

    Public Sub HideWelcomeScreen()
        Panel3_debeseliai.Visible = False
        TabControl1.Visible = True
    End Sub

End Class
