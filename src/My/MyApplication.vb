Namespace My
Partial Friend Class MyApplication
  
    Private Sub MyApplication_Startup(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.StartupEventArgs) Handles Me.Startup
        ' Checked before log4net is configured, so the uninstall path writes no log entries; a /u
        ' switch ends the process here.
        CheckForUninstall()

        'Configure log4net for LogManager and add this configuration programmatically for loggning
        log4net.Config.XmlConfigurator.Configure()
        Logger.Info("LifePrints Application Started")

        'Check LifePrints registry keys paths, if they don't exist, save as few of them
        If Not Activation.LifePrintsRegistryKeysExist() Then
            Activation.CreateLifePrintsRegistryKeys()
        End If
        ' The per-user folder where ConfigUtils keeps its copy of the config (the login reads the
        ' password there); ConfigUtils does not create it.
        IO.Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "\GalroVio")

        '*************************************************************
        'Check Activation Status in the Operating System registry
        '*************************************************************
        If Not Activation.IsLifePrintsEndUserApplicationActivated() Then
            'Lets check for Demo Expiration
            If Activation.GetDemoDaysRemaining() <= 0 Then
                'Synchronously show DemoExpiredForm
                DemoExpiredForm.ShowDialog()

                '*************************************************************
                'Re-Check if the user activated LifePrints from the DemoExpiredForm.
                'If yes, then continue
                'If not, then Exit App
                '*************************************************************
                If Not Activation.IsLifePrintsEndUserApplicationActivated() Then
                    ' Environment.Exit ends the process at once, so the resolution check, splash,
                    ' login and main form never run.
                    Environment.Exit(0)
                End If
            End If
        End If

        '------------------------------------------------------------
        'Check resolution
        '------------------------------------------------------------
        Dim width As Integer = SystemInformation.PrimaryMonitorSize.Width
        Dim height As Integer = SystemInformation.PrimaryMonitorSize.Height
        ' Either dimension below the minimum exits; for example 1280x720 fails because 720 is
        ' under 768.
        If width < 1024 Or height < 768 Then
            MessageBox.Show("Life-Prints Application needs at least 1024x768 Screen Resolution to work properly." + vbCrLf + _
                            "You current resolution (" + width.ToString + "x" + height.ToString + ") is too small. Life-Prints Application will now exit.", "Information", _
                            MessageBoxButtons.OK)
            Environment.Exit(0)
        End If

        Dim bGoodFrameworks As Boolean = True

        '------------------------------------------------------------
        ' show splash, login form
        '------------------------------------------------------------
        If bGoodFrameworks Then
            Dim ob_login_form As LoginForm
            Dim mess As Windows.Forms.DialogResult

            Dim splash As New SplashForm
            splash.Show()
            splash.Refresh()

            ' Sleeping blocks the UI thread for three seconds, so the splash cannot repaint
            ' itself; the Refresh above draws it first.
            System.Threading.Thread.Sleep(3000)
            splash.Close()

            ob_login_form = New LoginForm
            mess = ob_login_form.ShowDialog()

            ' Any result other than OK or Cancel also falls through, and startup continues to the
            ' main form.
            If mess = Windows.Forms.DialogResult.OK Then
                ' proceed to main form...
            ElseIf mess = Windows.Forms.DialogResult.Cancel Then
                ' quit the program
                System.Environment.Exit(0)
            End If
        End If
    End Sub

    Private Sub MyApplication_Shutdown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shutdown
        Logger.Info("LifePrints Application Shutdown")
    End Sub

    Private Sub MyApplication_UnhandledException(ByVal sender As Object, ByVal e As Microsoft.VisualBasic.ApplicationServices.UnhandledExceptionEventArgs) Handles Me.UnhandledException
        MessageBox.Show(Constants.C_ERR_UNHANDLED_EXCEPTION, "Unhandled Exception", MessageBoxButtons.OK, MessageBoxIcon.Error)
        ' ExitApplication is left at its default, so the application still ends after this message
        ' and log entry.
        Logger.Err(e.Exception.Message + " " + e.Exception.StackTrace)
    End Sub

    Private Sub CheckForUninstall()
        Dim args() As String = Environment.GetCommandLineArgs
        For Each sArg As String In args
            ' Expects /u=<product code>, matched case-insensitively; the code goes to msiexec /x
            ' with reduced UI, which is started without waiting.
            If (sArg.Split("=")(0).ToLower = "/u") Then
                'Delete Registry Keys first that pertain to LifePrints
                Activation.RemoveLifePrintsRegistryKeys()
                Dim GUID As String = sArg.Split("=")(1)
                Dim folder As String = Environment.GetFolderPath(Environment.SpecialFolder.System)
                Dim startInfo As New ProcessStartInfo(folder & "\msiexec.exe", "/x " & GUID & " /qr")
                Process.Start(startInfo)
                Environment.Exit(0)
                End
            End If
        Next
    End Sub

End Class
End Namespace
