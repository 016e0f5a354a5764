''' <summary>
''' The preferences the program keeps: the activation code, handed to Activation, whose licence
''' check decides; and the law enforcement e-mail address, kept through ConfigUtils under
''' C_SETTING_LAW_ENFORCEMENT_EMAIL. Opened from DemoExpiredForm (Tag DEMO_EXPIRED) only the
''' activation code can be entered, as the program goes no further unless it is accepted.
''' </summary>
Public Class PreferencesForm
    ' The Tag DemoExpiredForm sets (its DEMO_EXPIRED).
    Private Const DEMO_EXPIRED As String = "DEMOEXPIRED"

    Private Sub PreferencesForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If DEMO_EXPIRED.Equals(Me.Tag) Then
            grpLawEnforcement.Enabled = False
        Else
            txtLawEnforcementEmail.Text = ConfigUtils.ReadSetting(Constants.C_SETTING_LAW_ENFORCEMENT_EMAIL)
        End If
    End Sub

    ''' <summary>
    ''' A refused code leaves the form open to try again; an accepted one closes it.
    ''' </summary>
    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        If Activation.ActivateWithCode(txtActivationCode.Text.Trim()) Then
            MessageBox.Show("The application has been activated.", Constants.C_APP_INFO, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Me.Close()
        Else
            MessageBox.Show("The activation code was not accepted.", Constants.C_APP_WARNING, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End If
    End Sub

    ''' <summary>
    ''' Saves the e-mail address (when it could be edited) and closes.
    ''' </summary>
    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click
        If grpLawEnforcement.Enabled Then
            ConfigUtils.WriteSetting(Constants.C_SETTING_LAW_ENFORCEMENT_EMAIL, txtLawEnforcementEmail.Text.Trim())
        End If
        Me.Close()
    End Sub
End Class
