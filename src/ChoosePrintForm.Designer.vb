<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ChoosePrintForm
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(ChoosePrintForm))
        Me.gbActivation = New System.Windows.Forms.GroupBox()
        Me.txtPartIn = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RadioAuthorization = New System.Windows.Forms.RadioButton()
        Me.RadioChildCare = New System.Windows.Forms.RadioButton()
        Me.RadioDocuments = New System.Windows.Forms.RadioButton()
        Me.RadioNanny = New System.Windows.Forms.RadioButton()
        Me.RadioSchool = New System.Windows.Forms.RadioButton()
        Me.RadioMedical = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextSubtitle = New System.Windows.Forms.TextBox()
        Me.TextTitle = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TextDetails = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RadioFlyer = New System.Windows.Forms.RadioButton()
        Me.RadioEmergency = New System.Windows.Forms.RadioButton()
        Me.lblActivationInstructions = New System.Windows.Forms.Label()
        Me.FlashChosenCancelButton = New System.Windows.Forms.Button()
        Me.FlashChosenOkButton = New System.Windows.Forms.Button()
        Me.gbActivation.SuspendLayout()
        Me.SuspendLayout()
        '
        'gbActivation
        '
        Me.gbActivation.Controls.Add(Me.txtPartIn)
        Me.gbActivation.Controls.Add(Me.Label4)
        Me.gbActivation.Controls.Add(Me.RadioAuthorization)
        Me.gbActivation.Controls.Add(Me.RadioChildCare)
        Me.gbActivation.Controls.Add(Me.RadioDocuments)
        Me.gbActivation.Controls.Add(Me.RadioNanny)
        Me.gbActivation.Controls.Add(Me.RadioSchool)
        Me.gbActivation.Controls.Add(Me.RadioMedical)
        Me.gbActivation.Controls.Add(Me.Label3)
        Me.gbActivation.Controls.Add(Me.TextSubtitle)
        Me.gbActivation.Controls.Add(Me.TextTitle)
        Me.gbActivation.Controls.Add(Me.Label2)
        Me.gbActivation.Controls.Add(Me.Label1)
        Me.gbActivation.Controls.Add(Me.TextDetails)
        Me.gbActivation.Controls.Add(Me.Label12)
        Me.gbActivation.Controls.Add(Me.RadioFlyer)
        Me.gbActivation.Controls.Add(Me.RadioEmergency)
        Me.gbActivation.Controls.Add(Me.lblActivationInstructions)
        Me.gbActivation.Location = New System.Drawing.Point(12, 26)
        Me.gbActivation.Name = "gbActivation"
        Me.gbActivation.Size = New System.Drawing.Size(613, 446)
        Me.gbActivation.TabIndex = 15
        Me.gbActivation.TabStop = False
        Me.gbActivation.Text = "Choose Print Option"
        '
        'txtPartIn
        '
        Me.txtPartIn.Location = New System.Drawing.Point(251, 406)
        Me.txtPartIn.Name = "txtPartIn"
        Me.txtPartIn.Size = New System.Drawing.Size(345, 20)
        Me.txtPartIn.TabIndex = 104
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(88, 409)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(158, 13)
        Me.Label4.TabIndex = 105
        Me.Label4.Text = "Authorization for Participation in:"
        '
        'RadioAuthorization
        '
        Me.RadioAuthorization.AutoSize = True
        Me.RadioAuthorization.Location = New System.Drawing.Point(9, 383)
        Me.RadioAuthorization.Name = "RadioAuthorization"
        Me.RadioAuthorization.Size = New System.Drawing.Size(152, 17)
        Me.RadioAuthorization.TabIndex = 103
        Me.RadioAuthorization.TabStop = True
        Me.RadioAuthorization.Text = "Medical Authorization Form"
        Me.RadioAuthorization.UseVisualStyleBackColor = True
        '
        'RadioChildCare
        '
        Me.RadioChildCare.AutoSize = True
        Me.RadioChildCare.Location = New System.Drawing.Point(9, 360)
        Me.RadioChildCare.Name = "RadioChildCare"
        Me.RadioChildCare.Size = New System.Drawing.Size(130, 17)
        Me.RadioChildCare.TabIndex = 103
        Me.RadioChildCare.TabStop = True
        Me.RadioChildCare.Text = "Child Care Instructions"
        Me.RadioChildCare.UseVisualStyleBackColor = True
        '
        'RadioDocuments
        '
        Me.RadioDocuments.AutoSize = True
        Me.RadioDocuments.Location = New System.Drawing.Point(9, 291)
        Me.RadioDocuments.Name = "RadioDocuments"
        Me.RadioDocuments.Size = New System.Drawing.Size(98, 17)
        Me.RadioDocuments.TabIndex = 102
        Me.RadioDocuments.TabStop = True
        Me.RadioDocuments.Text = "Documents List"
        Me.RadioDocuments.UseVisualStyleBackColor = True
        '
        'RadioNanny
        '
        Me.RadioNanny.AutoSize = True
        Me.RadioNanny.Location = New System.Drawing.Point(9, 100)
        Me.RadioNanny.Name = "RadioNanny"
        Me.RadioNanny.Size = New System.Drawing.Size(171, 17)
        Me.RadioNanny.TabIndex = 101
        Me.RadioNanny.TabStop = True
        Me.RadioNanny.Text = "Babysitter / Nanny  Information"
        Me.RadioNanny.UseVisualStyleBackColor = True
        '
        'RadioSchool
        '
        Me.RadioSchool.AutoSize = True
        Me.RadioSchool.Location = New System.Drawing.Point(9, 77)
        Me.RadioSchool.Name = "RadioSchool"
        Me.RadioSchool.Size = New System.Drawing.Size(148, 17)
        Me.RadioSchool.TabIndex = 100
        Me.RadioSchool.TabStop = True
        Me.RadioSchool.Text = "School / Camp Enrollment"
        Me.RadioSchool.UseVisualStyleBackColor = True
        '
        'RadioMedical
        '
        Me.RadioMedical.AutoSize = True
        Me.RadioMedical.Location = New System.Drawing.Point(9, 123)
        Me.RadioMedical.Name = "RadioMedical"
        Me.RadioMedical.Size = New System.Drawing.Size(141, 17)
        Me.RadioMedical.TabIndex = 99
        Me.RadioMedical.TabStop = True
        Me.RadioMedical.Text = "Print Medical Information"
        Me.RadioMedical.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(26, 320)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(570, 26)
        Me.Label3.TabIndex = 98
        Me.Label3.Text = "Note: ID cards and flyers use the upper left photo on the photo tab.  To change y" & _
            "ou may upload a different photo to this location."
        '
        'TextSubtitle
        '
        Me.TextSubtitle.Location = New System.Drawing.Point(142, 192)
        Me.TextSubtitle.Name = "TextSubtitle"
        Me.TextSubtitle.Size = New System.Drawing.Size(454, 20)
        Me.TextSubtitle.TabIndex = 4
        '
        'TextTitle
        '
        Me.TextTitle.Location = New System.Drawing.Point(142, 170)
        Me.TextTitle.Name = "TextTitle"
        Me.TextTitle.Size = New System.Drawing.Size(454, 20)
        Me.TextTitle.TabIndex = 3
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(26, 192)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 13)
        Me.Label2.TabIndex = 95
        Me.Label2.Text = "Subtitle (Below image)"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(26, 170)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(98, 13)
        Me.Label1.TabIndex = 94
        Me.Label1.Text = "Title (Above image)"
        '
        'TextDetails
        '
        Me.TextDetails.AcceptsReturn = True
        Me.TextDetails.BackColor = System.Drawing.SystemColors.Window
        Me.TextDetails.HideSelection = False
        Me.TextDetails.Location = New System.Drawing.Point(142, 215)
        Me.TextDetails.Multiline = True
        Me.TextDetails.Name = "TextDetails"
        Me.TextDetails.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextDetails.Size = New System.Drawing.Size(454, 70)
        Me.TextDetails.TabIndex = 5
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(26, 215)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(70, 13)
        Me.Label12.TabIndex = 93
        Me.Label12.Text = "Detailed Text"
        '
        'RadioFlyer
        '
        Me.RadioFlyer.AutoSize = True
        Me.RadioFlyer.Location = New System.Drawing.Point(9, 146)
        Me.RadioFlyer.Name = "RadioFlyer"
        Me.RadioFlyer.Size = New System.Drawing.Size(341, 17)
        Me.RadioFlyer.TabIndex = 2
        Me.RadioFlyer.TabStop = True
        Me.RadioFlyer.Text = "Print Emergency Flyer - please enter the required information below:"
        Me.RadioFlyer.UseVisualStyleBackColor = True
        '
        'RadioEmergency
        '
        Me.RadioEmergency.AutoSize = True
        Me.RadioEmergency.Location = New System.Drawing.Point(9, 54)
        Me.RadioEmergency.Name = "RadioEmergency"
        Me.RadioEmergency.Size = New System.Drawing.Size(279, 17)
        Me.RadioEmergency.TabIndex = 1
        Me.RadioEmergency.TabStop = True
        Me.RadioEmergency.Text = "Print emergency report including wallet sized ID cards."
        Me.RadioEmergency.UseVisualStyleBackColor = True
        '
        'lblActivationInstructions
        '
        Me.lblActivationInstructions.Location = New System.Drawing.Point(6, 25)
        Me.lblActivationInstructions.Name = "lblActivationInstructions"
        Me.lblActivationInstructions.Size = New System.Drawing.Size(606, 26)
        Me.lblActivationInstructions.TabIndex = 13
        Me.lblActivationInstructions.Text = "Multiple printing options are available.  Please make your selection and enter an" & _
            "y required information using the form below."
        '
        'FlashChosenCancelButton
        '
        Me.FlashChosenCancelButton.Location = New System.Drawing.Point(321, 478)
        Me.FlashChosenCancelButton.Name = "FlashChosenCancelButton"
        Me.FlashChosenCancelButton.Size = New System.Drawing.Size(112, 25)
        Me.FlashChosenCancelButton.TabIndex = 7
        Me.FlashChosenCancelButton.Text = "Cancel"
        Me.FlashChosenCancelButton.UseVisualStyleBackColor = True
        '
        'FlashChosenOkButton
        '
        Me.FlashChosenOkButton.Location = New System.Drawing.Point(203, 478)
        Me.FlashChosenOkButton.Name = "FlashChosenOkButton"
        Me.FlashChosenOkButton.Size = New System.Drawing.Size(112, 25)
        Me.FlashChosenOkButton.TabIndex = 6
        Me.FlashChosenOkButton.Text = "Ok"
        Me.FlashChosenOkButton.UseVisualStyleBackColor = True
        '
        'ChoosePrintForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(637, 512)
        Me.Controls.Add(Me.FlashChosenCancelButton)
        Me.Controls.Add(Me.FlashChosenOkButton)
        Me.Controls.Add(Me.gbActivation)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "ChoosePrintForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Choose Print Options"
        Me.gbActivation.ResumeLayout(False)
        Me.gbActivation.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents gbActivation As System.Windows.Forms.GroupBox
    Friend WithEvents lblActivationInstructions As System.Windows.Forms.Label
    Friend WithEvents RadioFlyer As System.Windows.Forms.RadioButton
    Friend WithEvents RadioEmergency As System.Windows.Forms.RadioButton
    Friend WithEvents TextDetails As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextSubtitle As System.Windows.Forms.TextBox
    Friend WithEvents TextTitle As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents FlashChosenCancelButton As System.Windows.Forms.Button
    Friend WithEvents FlashChosenOkButton As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents RadioMedical As System.Windows.Forms.RadioButton
    Friend WithEvents RadioNanny As System.Windows.Forms.RadioButton
    Friend WithEvents RadioSchool As System.Windows.Forms.RadioButton
    Friend WithEvents RadioDocuments As System.Windows.Forms.RadioButton
    Friend WithEvents RadioAuthorization As System.Windows.Forms.RadioButton
    Friend WithEvents RadioChildCare As System.Windows.Forms.RadioButton
    Friend WithEvents txtPartIn As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
End Class
