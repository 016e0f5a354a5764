''' <summary>
''' Asks for a password and compares it exactly with the stored CurrentPassword setting, after
''' decrypting that setting with the key in My.Settings. A match sets DialogResult to OK and closes
''' the form, while each mismatch counts toward a limit of three attempts.
''' </summary>
Public Class LoginForm

    Private m_LoginAttempts As Integer = 0

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

    Private Sub btnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOK.Click

        m_LoginAttempts += 1

        If txtPassword.Text.Equals(SecurityUtils.DecryptString128Bit(ConfigUtils.ReadSetting("CurrentPassword"), My.Settings.Key)) Then

            Me.DialogResult = DialogResult.OK
            Me.Close()

        Else
            ' The form is hidden while the error box is up and is shown again only after the first
            ' and second failures, because the third failure closes it.
            Me.Hide()
            If m_LoginAttempts < 3 Then

                ValidationUtils.ErrBox("Invalid Password")
                Me.Show()

            Else

                ValidationUtils.ErrBox("Invalid Password: Too many attempts...Application Closing.")
                Me.Close()

            End If
            txtPassword.Text = String.Empty
            ' Enter (AcceptButton) moves the focus to btnOK; the next try is typed in the box again.
            txtPassword.Focus()

        End If
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub


    Private Sub LoginForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        txtPassword.Focus()
    End Sub

    Private Sub LoginForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated
        txtPassword.Focus()
    End Sub
End Class
