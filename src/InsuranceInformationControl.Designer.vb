<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class InsuranceInformationControl
    Inherits System.Windows.Forms.UserControl

    'UserControl overrides dispose to clean up the component list.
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(InsuranceInformationControl))
        Me.lblInsuranceInformationHeader = New System.Windows.Forms.Label
        Me.lblInsuredName = New System.Windows.Forms.Label
        Me.lblSINameOfInsuranceCompany = New System.Windows.Forms.Label
        Me.lblSIlInsuredName = New System.Windows.Forms.Label
        Me.lblSIAddress = New System.Windows.Forms.Label
        Me.lblSecondardInsurance = New System.Windows.Forms.Label
        Me.lblPatientsRelationship = New System.Windows.Forms.Label
        Me.lblSIInsurancePhone = New System.Windows.Forms.Label
        Me.lblPolicyNumber = New System.Windows.Forms.Label
        Me.lblInsurancePhone = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.lblNameOfInsuranceCompany = New System.Windows.Forms.Label
        Me.lblSSN = New System.Windows.Forms.Label
        Me.lblSISSN = New System.Windows.Forms.Label
        Me.lblSIPolicyNumber = New System.Windows.Forms.Label
        Me.msktxtSISSN = New System.Windows.Forms.MaskedTextBox
        Me.msktxtSSN = New System.Windows.Forms.MaskedTextBox
        Me.msktxtSIPhone = New System.Windows.Forms.MaskedTextBox
        Me.msktxtPhone = New System.Windows.Forms.MaskedTextBox
        Me.txtInsuredName = New System.Windows.Forms.TextBox
        Me.txtSIInsuredName = New System.Windows.Forms.TextBox
        Me.txtInsuranceCompanyName = New System.Windows.Forms.TextBox
        Me.txtSIInsuranceCompanyName = New System.Windows.Forms.TextBox
        Me.txtAddress = New System.Windows.Forms.TextBox
        Me.txtSIAddress = New System.Windows.Forms.TextBox
        Me.txtPolicyNumber = New System.Windows.Forms.TextBox
        Me.txtSIPolicyNumber = New System.Windows.Forms.TextBox
        Me.panRelationship = New System.Windows.Forms.Panel
        Me.txtPatientRelationshipOther = New System.Windows.Forms.TextBox
        Me.rbPatientRelationshipOther = New System.Windows.Forms.RadioButton
        Me.rbPatientRelationshipChild = New System.Windows.Forms.RadioButton
        Me.rbPatientRelationshipSpouse = New System.Windows.Forms.RadioButton
        Me.rbPatientRelationshipSelf = New System.Windows.Forms.RadioButton
        Me.txtPolicyGroup = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtSIPolicyGroup = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.panRelationship.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblInsuranceInformationHeader
        '
        Me.lblInsuranceInformationHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblInsuranceInformationHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInsuranceInformationHeader.Image = CType(resources.GetObject("lblInsuranceInformationHeader.Image"), System.Drawing.Image)
        Me.lblInsuranceInformationHeader.Location = New System.Drawing.Point(15, 0)
        Me.lblInsuranceInformationHeader.Name = "lblInsuranceInformationHeader"
        Me.lblInsuranceInformationHeader.Size = New System.Drawing.Size(549, 30)
        Me.lblInsuranceInformationHeader.TabIndex = 0
        Me.lblInsuranceInformationHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblInsuredName
        '
        Me.lblInsuredName.AutoSize = True
        Me.lblInsuredName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblInsuredName.Location = New System.Drawing.Point(3, 45)
        Me.lblInsuredName.Name = "lblInsuredName"
        Me.lblInsuredName.Size = New System.Drawing.Size(92, 13)
        Me.lblInsuredName.TabIndex = 0
        Me.lblInsuredName.Text = "1. Insured's Name"
        '
        'lblSINameOfInsuranceCompany
        '
        Me.lblSINameOfInsuranceCompany.AutoSize = True
        Me.lblSINameOfInsuranceCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblSINameOfInsuranceCompany.Location = New System.Drawing.Point(4, 267)
        Me.lblSINameOfInsuranceCompany.Name = "lblSINameOfInsuranceCompany"
        Me.lblSINameOfInsuranceCompany.Size = New System.Drawing.Size(162, 13)
        Me.lblSINameOfInsuranceCompany.TabIndex = 0
        Me.lblSINameOfInsuranceCompany.Text = "10. Name of Insurance Company"
        '
        'lblSIlInsuredName
        '
        Me.lblSIlInsuredName.AutoSize = True
        Me.lblSIlInsuredName.Location = New System.Drawing.Point(155, 235)
        Me.lblSIlInsuredName.Name = "lblSIlInsuredName"
        Me.lblSIlInsuredName.Size = New System.Drawing.Size(92, 13)
        Me.lblSIlInsuredName.TabIndex = 0
        Me.lblSIlInsuredName.Text = "8. Insured's Name"
        '
        'lblSIAddress
        '
        Me.lblSIAddress.AutoSize = True
        Me.lblSIAddress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblSIAddress.Location = New System.Drawing.Point(4, 299)
        Me.lblSIAddress.Name = "lblSIAddress"
        Me.lblSIAddress.Size = New System.Drawing.Size(63, 13)
        Me.lblSIAddress.TabIndex = 0
        Me.lblSIAddress.Text = "11. Address"
        '
        'lblSecondardInsurance
        '
        Me.lblSecondardInsurance.AutoSize = True
        Me.lblSecondardInsurance.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblSecondardInsurance.Location = New System.Drawing.Point(4, 235)
        Me.lblSecondardInsurance.Name = "lblSecondardInsurance"
        Me.lblSecondardInsurance.Size = New System.Drawing.Size(127, 13)
        Me.lblSecondardInsurance.TabIndex = 0
        Me.lblSecondardInsurance.Text = "Secondary Insurance"
        '
        'lblPatientsRelationship
        '
        Me.lblPatientsRelationship.AutoSize = True
        Me.lblPatientsRelationship.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblPatientsRelationship.Location = New System.Drawing.Point(3, 77)
        Me.lblPatientsRelationship.Name = "lblPatientsRelationship"
        Me.lblPatientsRelationship.Size = New System.Drawing.Size(170, 13)
        Me.lblPatientsRelationship.TabIndex = 0
        Me.lblPatientsRelationship.Text = "3. Patient's Relationship to Insured"
        '
        'lblSIInsurancePhone
        '
        Me.lblSIInsurancePhone.AutoSize = True
        Me.lblSIInsurancePhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblSIInsurancePhone.Location = New System.Drawing.Point(4, 331)
        Me.lblSIInsurancePhone.Name = "lblSIInsurancePhone"
        Me.lblSIInsurancePhone.Size = New System.Drawing.Size(116, 13)
        Me.lblSIInsurancePhone.TabIndex = 0
        Me.lblSIInsurancePhone.Text = "12. Insurance Phone #"
        '
        'lblPolicyNumber
        '
        Me.lblPolicyNumber.AutoSize = True
        Me.lblPolicyNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblPolicyNumber.Location = New System.Drawing.Point(285, 173)
        Me.lblPolicyNumber.Name = "lblPolicyNumber"
        Me.lblPolicyNumber.Size = New System.Drawing.Size(57, 13)
        Me.lblPolicyNumber.TabIndex = 0
        Me.lblPolicyNumber.Text = "7. Policy #"
        '
        'lblInsurancePhone
        '
        Me.lblInsurancePhone.AutoSize = True
        Me.lblInsurancePhone.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblInsurancePhone.Location = New System.Drawing.Point(3, 173)
        Me.lblInsurancePhone.Name = "lblInsurancePhone"
        Me.lblInsurancePhone.Size = New System.Drawing.Size(110, 13)
        Me.lblInsurancePhone.TabIndex = 0
        Me.lblInsurancePhone.Text = "6. Insurance Phone #"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.Label12.Location = New System.Drawing.Point(3, 141)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "5. Address"
        '
        'lblNameOfInsuranceCompany
        '
        Me.lblNameOfInsuranceCompany.AutoSize = True
        Me.lblNameOfInsuranceCompany.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblNameOfInsuranceCompany.Location = New System.Drawing.Point(3, 109)
        Me.lblNameOfInsuranceCompany.Name = "lblNameOfInsuranceCompany"
        Me.lblNameOfInsuranceCompany.Size = New System.Drawing.Size(156, 13)
        Me.lblNameOfInsuranceCompany.TabIndex = 0
        Me.lblNameOfInsuranceCompany.Text = "4. Name of Insurance Company"
        '
        'lblSSN
        '
        Me.lblSSN.AutoSize = True
        Me.lblSSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblSSN.Location = New System.Drawing.Point(438, 45)
        Me.lblSSN.Name = "lblSSN"
        Me.lblSSN.Size = New System.Drawing.Size(41, 13)
        Me.lblSSN.TabIndex = 0
        Me.lblSSN.Text = "2. SSN"
        '
        'lblSISSN
        '
        Me.lblSISSN.AutoSize = True
        Me.lblSISSN.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblSISSN.Location = New System.Drawing.Point(437, 235)
        Me.lblSISSN.Name = "lblSISSN"
        Me.lblSISSN.Size = New System.Drawing.Size(41, 13)
        Me.lblSISSN.TabIndex = 0
        Me.lblSISSN.Text = "9. SSN"
        '
        'lblSIPolicyNumber
        '
        Me.lblSIPolicyNumber.AutoSize = True
        Me.lblSIPolicyNumber.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblSIPolicyNumber.Location = New System.Drawing.Point(279, 331)
        Me.lblSIPolicyNumber.Name = "lblSIPolicyNumber"
        Me.lblSIPolicyNumber.Size = New System.Drawing.Size(63, 13)
        Me.lblSIPolicyNumber.TabIndex = 0
        Me.lblSIPolicyNumber.Text = "13. Policy #"
        '
        'msktxtSISSN
        '
        Me.msktxtSISSN.Location = New System.Drawing.Point(484, 232)
        Me.msktxtSISSN.Mask = "000-00-0000"
        Me.msktxtSISSN.Name = "msktxtSISSN"
        Me.msktxtSISSN.Size = New System.Drawing.Size(74, 20)
        Me.msktxtSISSN.TabIndex = 10
        '
        'msktxtSSN
        '
        Me.msktxtSSN.Location = New System.Drawing.Point(485, 42)
        Me.msktxtSSN.Mask = "000-00-0000"
        Me.msktxtSSN.Name = "msktxtSSN"
        Me.msktxtSSN.Size = New System.Drawing.Size(74, 20)
        Me.msktxtSSN.TabIndex = 2
        '
        'msktxtSIPhone
        '
        Me.msktxtSIPhone.Location = New System.Drawing.Point(126, 328)
        Me.msktxtSIPhone.Mask = "(999) 000-0000"
        Me.msktxtSIPhone.Name = "msktxtSIPhone"
        Me.msktxtSIPhone.Size = New System.Drawing.Size(82, 20)
        Me.msktxtSIPhone.TabIndex = 13
        '
        'msktxtPhone
        '
        Me.msktxtPhone.Location = New System.Drawing.Point(127, 170)
        Me.msktxtPhone.Mask = "(999) 000-0000"
        Me.msktxtPhone.Name = "msktxtPhone"
        Me.msktxtPhone.Size = New System.Drawing.Size(82, 20)
        Me.msktxtPhone.TabIndex = 6
        '
        'txtInsuredName
        '
        Me.txtInsuredName.Location = New System.Drawing.Point(101, 42)
        Me.txtInsuredName.MaxLength = 50
        Me.txtInsuredName.Name = "txtInsuredName"
        Me.txtInsuredName.Size = New System.Drawing.Size(171, 20)
        Me.txtInsuredName.TabIndex = 1
        '
        'txtSIInsuredName
        '
        Me.txtSIInsuredName.Location = New System.Drawing.Point(253, 232)
        Me.txtSIInsuredName.MaxLength = 50
        Me.txtSIInsuredName.Name = "txtSIInsuredName"
        Me.txtSIInsuredName.Size = New System.Drawing.Size(171, 20)
        Me.txtSIInsuredName.TabIndex = 9
        '
        'txtInsuranceCompanyName
        '
        Me.txtInsuranceCompanyName.Location = New System.Drawing.Point(182, 106)
        Me.txtInsuranceCompanyName.MaxLength = 50
        Me.txtInsuranceCompanyName.Name = "txtInsuranceCompanyName"
        Me.txtInsuranceCompanyName.Size = New System.Drawing.Size(377, 20)
        Me.txtInsuranceCompanyName.TabIndex = 4
        '
        'txtSIInsuranceCompanyName
        '
        Me.txtSIInsuranceCompanyName.Location = New System.Drawing.Point(181, 267)
        Me.txtSIInsuranceCompanyName.MaxLength = 50
        Me.txtSIInsuranceCompanyName.Name = "txtSIInsuranceCompanyName"
        Me.txtSIInsuranceCompanyName.Size = New System.Drawing.Size(377, 20)
        Me.txtSIInsuranceCompanyName.TabIndex = 11
        '
        'txtAddress
        '
        Me.txtAddress.Location = New System.Drawing.Point(74, 138)
        Me.txtAddress.MaxLength = 50
        Me.txtAddress.Name = "txtAddress"
        Me.txtAddress.Size = New System.Drawing.Size(485, 20)
        Me.txtAddress.TabIndex = 5
        '
        'txtSIAddress
        '
        Me.txtSIAddress.Location = New System.Drawing.Point(73, 299)
        Me.txtSIAddress.MaxLength = 50
        Me.txtSIAddress.Name = "txtSIAddress"
        Me.txtSIAddress.Size = New System.Drawing.Size(485, 20)
        Me.txtSIAddress.TabIndex = 12
        '
        'txtPolicyNumber
        '
        Me.txtPolicyNumber.Location = New System.Drawing.Point(348, 170)
        Me.txtPolicyNumber.MaxLength = 50
        Me.txtPolicyNumber.Name = "txtPolicyNumber"
        Me.txtPolicyNumber.Size = New System.Drawing.Size(211, 20)
        Me.txtPolicyNumber.TabIndex = 7
        '
        'txtSIPolicyNumber
        '
        Me.txtSIPolicyNumber.Location = New System.Drawing.Point(347, 328)
        Me.txtSIPolicyNumber.MaxLength = 50
        Me.txtSIPolicyNumber.Name = "txtSIPolicyNumber"
        Me.txtSIPolicyNumber.Size = New System.Drawing.Size(211, 20)
        Me.txtSIPolicyNumber.TabIndex = 14
        '
        'panRelationship
        '
        Me.panRelationship.Controls.Add(Me.txtPatientRelationshipOther)
        Me.panRelationship.Controls.Add(Me.rbPatientRelationshipOther)
        Me.panRelationship.Controls.Add(Me.rbPatientRelationshipChild)
        Me.panRelationship.Controls.Add(Me.rbPatientRelationshipSpouse)
        Me.panRelationship.Controls.Add(Me.rbPatientRelationshipSelf)
        Me.panRelationship.Location = New System.Drawing.Point(179, 70)
        Me.panRelationship.Name = "panRelationship"
        Me.panRelationship.Size = New System.Drawing.Size(386, 30)
        Me.panRelationship.TabIndex = 3
        '
        'txtPatientRelationshipOther
        '
        Me.txtPatientRelationshipOther.Location = New System.Drawing.Point(256, 5)
        Me.txtPatientRelationshipOther.MaxLength = 50
        Me.txtPatientRelationshipOther.Name = "txtPatientRelationshipOther"
        Me.txtPatientRelationshipOther.Size = New System.Drawing.Size(124, 20)
        Me.txtPatientRelationshipOther.TabIndex = 4
        '
        'rbPatientRelationshipOther
        '
        Me.rbPatientRelationshipOther.AutoSize = True
        Me.rbPatientRelationshipOther.Location = New System.Drawing.Point(205, 6)
        Me.rbPatientRelationshipOther.Name = "rbPatientRelationshipOther"
        Me.rbPatientRelationshipOther.Size = New System.Drawing.Size(51, 17)
        Me.rbPatientRelationshipOther.TabIndex = 3
        Me.rbPatientRelationshipOther.Text = "Other"
        Me.rbPatientRelationshipOther.UseVisualStyleBackColor = True
        '
        'rbPatientRelationshipChild
        '
        Me.rbPatientRelationshipChild.AutoSize = True
        Me.rbPatientRelationshipChild.Location = New System.Drawing.Point(141, 6)
        Me.rbPatientRelationshipChild.Name = "rbPatientRelationshipChild"
        Me.rbPatientRelationshipChild.Size = New System.Drawing.Size(48, 17)
        Me.rbPatientRelationshipChild.TabIndex = 2
        Me.rbPatientRelationshipChild.Text = "Child"
        Me.rbPatientRelationshipChild.UseVisualStyleBackColor = True
        '
        'rbPatientRelationshipSpouse
        '
        Me.rbPatientRelationshipSpouse.AutoSize = True
        Me.rbPatientRelationshipSpouse.Location = New System.Drawing.Point(64, 6)
        Me.rbPatientRelationshipSpouse.Name = "rbPatientRelationshipSpouse"
        Me.rbPatientRelationshipSpouse.Size = New System.Drawing.Size(61, 17)
        Me.rbPatientRelationshipSpouse.TabIndex = 1
        Me.rbPatientRelationshipSpouse.Text = "Spouse"
        Me.rbPatientRelationshipSpouse.UseVisualStyleBackColor = True
        '
        'rbPatientRelationshipSelf
        '
        Me.rbPatientRelationshipSelf.AutoSize = True
        Me.rbPatientRelationshipSelf.Location = New System.Drawing.Point(3, 6)
        Me.rbPatientRelationshipSelf.Name = "rbPatientRelationshipSelf"
        Me.rbPatientRelationshipSelf.Size = New System.Drawing.Size(43, 17)
        Me.rbPatientRelationshipSelf.TabIndex = 0
        Me.rbPatientRelationshipSelf.Text = "Self"
        Me.rbPatientRelationshipSelf.UseVisualStyleBackColor = True
        '
        'txtPolicyGroup
        '
        Me.txtPolicyGroup.Location = New System.Drawing.Point(347, 196)
        Me.txtPolicyGroup.MaxLength = 50
        Me.txtPolicyGroup.Name = "txtPolicyGroup"
        Me.txtPolicyGroup.Size = New System.Drawing.Size(211, 20)
        Me.txtPolicyGroup.TabIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(295, 199)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Group #"
        '
        'txtSIPolicyGroup
        '
        Me.txtSIPolicyGroup.Location = New System.Drawing.Point(347, 354)
        Me.txtSIPolicyGroup.MaxLength = 50
        Me.txtSIPolicyGroup.Name = "txtSIPolicyGroup"
        Me.txtSIPolicyGroup.Size = New System.Drawing.Size(211, 20)
        Me.txtSIPolicyGroup.TabIndex = 15
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(296, 357)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Group #"
        '
        'InsuranceInformationControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtSIPolicyGroup)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtPolicyGroup)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.panRelationship)
        Me.Controls.Add(Me.txtSIPolicyNumber)
        Me.Controls.Add(Me.txtPolicyNumber)
        Me.Controls.Add(Me.txtSIAddress)
        Me.Controls.Add(Me.txtAddress)
        Me.Controls.Add(Me.txtSIInsuranceCompanyName)
        Me.Controls.Add(Me.txtInsuranceCompanyName)
        Me.Controls.Add(Me.txtSIInsuredName)
        Me.Controls.Add(Me.txtInsuredName)
        Me.Controls.Add(Me.msktxtPhone)
        Me.Controls.Add(Me.msktxtSIPhone)
        Me.Controls.Add(Me.msktxtSSN)
        Me.Controls.Add(Me.msktxtSISSN)
        Me.Controls.Add(Me.lblSIPolicyNumber)
        Me.Controls.Add(Me.lblSISSN)
        Me.Controls.Add(Me.lblSSN)
        Me.Controls.Add(Me.lblNameOfInsuranceCompany)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.lblInsurancePhone)
        Me.Controls.Add(Me.lblPolicyNumber)
        Me.Controls.Add(Me.lblSIInsurancePhone)
        Me.Controls.Add(Me.lblPatientsRelationship)
        Me.Controls.Add(Me.lblSecondardInsurance)
        Me.Controls.Add(Me.lblSIAddress)
        Me.Controls.Add(Me.lblSIlInsuredName)
        Me.Controls.Add(Me.lblSINameOfInsuranceCompany)
        Me.Controls.Add(Me.lblInsuredName)
        Me.Controls.Add(Me.lblInsuranceInformationHeader)
        Me.Name = "InsuranceInformationControl"
        Me.Size = New System.Drawing.Size(580, 387)
        Me.panRelationship.ResumeLayout(False)
        Me.panRelationship.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblInsuranceInformationHeader As System.Windows.Forms.Label
    Friend WithEvents lblInsuredName As System.Windows.Forms.Label
    Friend WithEvents lblSINameOfInsuranceCompany As System.Windows.Forms.Label
    Friend WithEvents lblSIlInsuredName As System.Windows.Forms.Label
    Friend WithEvents lblSIAddress As System.Windows.Forms.Label
    Friend WithEvents lblSecondardInsurance As System.Windows.Forms.Label
    Friend WithEvents lblPatientsRelationship As System.Windows.Forms.Label
    Friend WithEvents lblSIInsurancePhone As System.Windows.Forms.Label
    Friend WithEvents lblPolicyNumber As System.Windows.Forms.Label
    Friend WithEvents lblInsurancePhone As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents lblNameOfInsuranceCompany As System.Windows.Forms.Label
    Friend WithEvents lblSSN As System.Windows.Forms.Label
    Friend WithEvents lblSISSN As System.Windows.Forms.Label
    Friend WithEvents lblSIPolicyNumber As System.Windows.Forms.Label
    Friend WithEvents msktxtSISSN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtSSN As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtSIPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents txtInsuredName As System.Windows.Forms.TextBox
    Friend WithEvents txtSIInsuredName As System.Windows.Forms.TextBox
    Friend WithEvents txtInsuranceCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents txtSIInsuranceCompanyName As System.Windows.Forms.TextBox
    Friend WithEvents txtAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtSIAddress As System.Windows.Forms.TextBox
    Friend WithEvents txtPolicyNumber As System.Windows.Forms.TextBox
    Friend WithEvents txtSIPolicyNumber As System.Windows.Forms.TextBox
    Friend WithEvents panRelationship As System.Windows.Forms.Panel
    Friend WithEvents txtPatientRelationshipOther As System.Windows.Forms.TextBox
    Friend WithEvents rbPatientRelationshipOther As System.Windows.Forms.RadioButton
    Friend WithEvents rbPatientRelationshipChild As System.Windows.Forms.RadioButton
    Friend WithEvents rbPatientRelationshipSpouse As System.Windows.Forms.RadioButton
    Friend WithEvents rbPatientRelationshipSelf As System.Windows.Forms.RadioButton
    Friend WithEvents txtPolicyGroup As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtSIPolicyGroup As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label


End Class
