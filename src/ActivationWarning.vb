''' <summary>
''' On load, fills the label with the free-trial days remaining, asking
''' Activation.GetDemoDaysRemaining for the count each time the form loads.
''' </summary>
Public Class ActivationWarning

    Private Sub ActivationWarning_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SetDemoDaysRemainingMessage()
    End Sub

    Private Sub SetDemoDaysRemainingMessage()
        Me.lblDemoDaysRemaining.Text = String.Format("There are {0} days remaining in the Free Trial.", Activation.GetDemoDaysRemaining())
    End Sub

End Class
