Partial Public Class MainForm

    'EmergencyButton_Click
    '---------------------
    'Event handler. Issues an alert for the open record: runs the checks, asks for confirmation, zips the
    'record (AlertUtils.IssueAlert), uploads the zip to the alert web service, shows the answer and opens the
    'page with the steps that remain.
    Private Sub EmergencyButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EmergencyButton.Click, EmergencyToolStripMenuItem.Click
        Dim refusal As String = AlertRefusal()
        If refusal IsNot Nothing Then
            MessageBox.Show(refusal, Constants.C_APP_WARNING, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        If MessageBox.Show(Constants.C_WARN_INITIATE_ALERT, Constants.C_TITLE_INITIATE_ALERT, MessageBoxButtons.YesNo, MessageBoxIcon.Warning) <> DialogResult.Yes Then
            MessageBox.Show(Constants.C_MSG_ALERT_CANCELLED, Constants.C_TITLE_INITIATE_ALERT)
            Return
        End If

        Dim activationCode As String = Activation.GetActivationCode()
        Dim progDlg As ThreadedProgressIndicatorForm = New ThreadedProgressIndicatorForm
        progDlg.Title = Constants.C_TITLE_INITIATE_ALERT
        progDlg.Message = Constants.C_MSG_INITIATE_ALERT & vbCrLf & Constants.C_MSG_ATTEMPT_MULTIPART
        progDlg.Display()
        AlertUtils.IssueAlert(EFTTmpPath())
        Dim result As String = AlertUtils.uploadFileUsingWebService(activationCode)
        progDlg.Close()

        ' The upload never throws: a failure comes back as C_ERR_FILE_UPLOAD_NOT_COMPLETED and the reason.
        Dim uploaded As Boolean = Not result.StartsWith(Constants.C_ERR_FILE_UPLOAD_NOT_COMPLETED)
        MessageBox.Show(result & vbCrLf & Constants.C_MSG_COMPLETE_ALERT_PROCESS, Constants.C_TITLE_INITIATE_ALERT, MessageBoxButtons.OK, _
                        If(uploaded, MessageBoxIcon.Information, MessageBoxIcon.Error))

        ' Without a web-service upload the steps page takes the zip (also copied to the desktop) by its form.
        Dim stepsUrl As String = Constants.C_GALROVIO_URL & "/" & Constants.C_URL_PART_STEP1_ACTIVATION_CODE & activationCode
        If uploaded Then stepsUrl &= Constants.C_URL_PART_WEBSERVICE
        stepsUrl &= Constants.C_URL_PART_LOCAL_LAW_ENF & ConfigUtils.ReadSetting(Constants.C_SETTING_LAW_ENFORCEMENT_EMAIL)
        WebUtils.LaunchWebBrowser(stepsUrl)
    End Sub

    ''' <summary>
    ''' The message that refuses the alert, or Nothing when every check passes. The trial check comes
    ''' first: alerts do not work in the trial, whatever the record.
    ''' </summary>
    Friend Function AlertRefusal() As String
        If Not Activation.IsLifePrintsEndUserApplicationActivated() Then Return Constants.C_ERR_TRIAL_MODE_ALERT
        If Not WebUtils.IsInternetConnectionAvailable() Then Return Constants.C_ERR_NOT_CONNECTED
        If Not isEftFileOpen Then Return Constants.C_ERR_EFT_NOT_OPEN
        If FileUtils.MustForceSaveAsDialog() Then Return Constants.C_ERR_EFT_NOT_SAVED
        If (My.Application.Info.DirectoryPath + "\demo.eft").Equals(sOpenedFile, StringComparison.OrdinalIgnoreCase) Then Return Constants.C_ERR_DEMO_EFT
        Return Nothing
    End Function

End Class
