''' <summary>
''' Gives two ways out of an expired demo: launching the purchase address stored in settings, or
''' opening the preferences dialog modally with its Tag set to the DEMOEXPIRED marker.
''' </summary>
Public Class DemoExpiredForm
    Public DEMO_EXPIRED As String = "DEMOEXPIRED"
    Private Sub btnPurchase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPurchase.Click
        Process.Start(My.Settings.ActivationPurchaseURL)
    End Sub

    Private Sub btnEnterCode_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnterCode.Click
        Dim oForm As New PreferencesForm
        oForm.Tag = DEMO_EXPIRED
        oForm.ShowDialog()
    End Sub
End Class
