<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PreferencesForm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.grpActivation = New System.Windows.Forms.GroupBox
        Me.lblActivationCode = New System.Windows.Forms.Label
        Me.txtActivationCode = New System.Windows.Forms.TextBox
        Me.btnActivate = New System.Windows.Forms.Button
        Me.grpLawEnforcement = New System.Windows.Forms.GroupBox
        Me.lblLawEnforcementEmail = New System.Windows.Forms.Label
        Me.txtLawEnforcementEmail = New System.Windows.Forms.TextBox
        Me.btnOK = New System.Windows.Forms.Button
        Me.btnCancel = New System.Windows.Forms.Button
        Me.grpActivation.SuspendLayout()
        Me.grpLawEnforcement.SuspendLayout()
        Me.SuspendLayout()
        '
        'grpActivation
        '
        Me.grpActivation.Controls.Add(Me.lblActivationCode)
        Me.grpActivation.Controls.Add(Me.txtActivationCode)
        Me.grpActivation.Controls.Add(Me.btnActivate)
        Me.grpActivation.Location = New System.Drawing.Point(12, 12)
        Me.grpActivation.Name = "grpActivation"
        Me.grpActivation.Size = New System.Drawing.Size(400, 80)
        Me.grpActivation.TabIndex = 0
        Me.grpActivation.TabStop = False
        Me.grpActivation.Text = "Activation"
        '
        'lblActivationCode
        '
        Me.lblActivationCode.AutoSize = True
        Me.lblActivationCode.Location = New System.Drawing.Point(10, 22)
        Me.lblActivationCode.Name = "lblActivationCode"
        Me.lblActivationCode.Size = New System.Drawing.Size(85, 13)
        Me.lblActivationCode.TabIndex = 0
        Me.lblActivationCode.Text = "Activation Code:"
        '
        'txtActivationCode
        '
        Me.txtActivationCode.Location = New System.Drawing.Point(13, 42)
        Me.txtActivationCode.Name = "txtActivationCode"
        Me.txtActivationCode.Size = New System.Drawing.Size(280, 20)
        Me.txtActivationCode.TabIndex = 1
        '
        'btnActivate
        '
        Me.btnActivate.Location = New System.Drawing.Point(305, 40)
        Me.btnActivate.Name = "btnActivate"
        Me.btnActivate.Size = New System.Drawing.Size(85, 23)
        Me.btnActivate.TabIndex = 2
        Me.btnActivate.Text = "Activate"
        Me.btnActivate.UseVisualStyleBackColor = True
        '
        'grpLawEnforcement
        '
        Me.grpLawEnforcement.Controls.Add(Me.lblLawEnforcementEmail)
        Me.grpLawEnforcement.Controls.Add(Me.txtLawEnforcementEmail)
        Me.grpLawEnforcement.Location = New System.Drawing.Point(12, 100)
        Me.grpLawEnforcement.Name = "grpLawEnforcement"
        Me.grpLawEnforcement.Size = New System.Drawing.Size(400, 80)
        Me.grpLawEnforcement.TabIndex = 1
        Me.grpLawEnforcement.TabStop = False
        Me.grpLawEnforcement.Text = "Alerts"
        '
        'lblLawEnforcementEmail
        '
        Me.lblLawEnforcementEmail.AutoSize = True
        Me.lblLawEnforcementEmail.Location = New System.Drawing.Point(10, 22)
        Me.lblLawEnforcementEmail.Name = "lblLawEnforcementEmail"
        Me.lblLawEnforcementEmail.Size = New System.Drawing.Size(170, 13)
        Me.lblLawEnforcementEmail.TabIndex = 0
        Me.lblLawEnforcementEmail.Text = "Local Law Enforcement E-mail:"
        '
        'txtLawEnforcementEmail
        '
        Me.txtLawEnforcementEmail.Location = New System.Drawing.Point(13, 42)
        Me.txtLawEnforcementEmail.Name = "txtLawEnforcementEmail"
        Me.txtLawEnforcementEmail.Size = New System.Drawing.Size(377, 20)
        Me.txtLawEnforcementEmail.TabIndex = 1
        '
        'btnOK
        '
        Me.btnOK.Location = New System.Drawing.Point(246, 192)
        Me.btnOK.Name = "btnOK"
        Me.btnOK.Size = New System.Drawing.Size(80, 23)
        Me.btnOK.TabIndex = 2
        Me.btnOK.Text = "OK"
        Me.btnOK.UseVisualStyleBackColor = True
        '
        'btnCancel
        '
        Me.btnCancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btnCancel.Location = New System.Drawing.Point(332, 192)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(80, 23)
        Me.btnCancel.TabIndex = 3
        Me.btnCancel.Text = "Cancel"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'PreferencesForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.btnCancel
        Me.ClientSize = New System.Drawing.Size(424, 227)
        Me.Controls.Add(Me.grpActivation)
        Me.Controls.Add(Me.grpLawEnforcement)
        Me.Controls.Add(Me.btnOK)
        Me.Controls.Add(Me.btnCancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "PreferencesForm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Preferences"
        Me.grpActivation.ResumeLayout(False)
        Me.grpActivation.PerformLayout()
        Me.grpLawEnforcement.ResumeLayout(False)
        Me.grpLawEnforcement.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents grpActivation As System.Windows.Forms.GroupBox
    Friend WithEvents lblActivationCode As System.Windows.Forms.Label
    Friend WithEvents txtActivationCode As System.Windows.Forms.TextBox
    Friend WithEvents btnActivate As System.Windows.Forms.Button
    Friend WithEvents grpLawEnforcement As System.Windows.Forms.GroupBox
    Friend WithEvents lblLawEnforcementEmail As System.Windows.Forms.Label
    Friend WithEvents txtLawEnforcementEmail As System.Windows.Forms.TextBox
    Friend WithEvents btnOK As System.Windows.Forms.Button
    Friend WithEvents btnCancel As System.Windows.Forms.Button
End Class
