<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CurrentHealthInformationControl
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
        Me.lblCurrentHealthInformationHeader = New System.Windows.Forms.Label
        Me.lblCurrentPhysician = New System.Windows.Forms.Label
        Me.lblPhysicianName = New System.Windows.Forms.Label
        Me.txtPhysicianName = New System.Windows.Forms.TextBox
        Me.lblPracticeName = New System.Windows.Forms.Label
        Me.txtPracticeName = New System.Windows.Forms.TextBox
        Me.lblPhysicianAddress = New System.Windows.Forms.Label
        Me.txtPhysicianAddress = New System.Windows.Forms.TextBox
        Me.lblPhysicianCity = New System.Windows.Forms.Label
        Me.txtPhysicianCity = New System.Windows.Forms.TextBox
        Me.lblPhysicianState = New System.Windows.Forms.Label
        Me.txtPhysicianState = New System.Windows.Forms.TextBox
        Me.lblPhysicianZip = New System.Windows.Forms.Label
        Me.lblPhysicianPhone = New System.Windows.Forms.Label
        Me.lblPhysicianFax = New System.Windows.Forms.Label
        Me.lblAddMedContacts = New System.Windows.Forms.Label
        Me.lblAddMedName1 = New System.Windows.Forms.Label
        Me.txtAddMedName1 = New System.Windows.Forms.TextBox
        Me.lblAddMedPhone1 = New System.Windows.Forms.Label
        Me.lblAddMedName2 = New System.Windows.Forms.Label
        Me.txtAddMedName2 = New System.Windows.Forms.TextBox
        Me.lblAddMedPhone2 = New System.Windows.Forms.Label
        Me.lblAddDetPhone2 = New System.Windows.Forms.Label
        Me.txtAddDetName2 = New System.Windows.Forms.TextBox
        Me.lblAddDetName2 = New System.Windows.Forms.Label
        Me.lblAddDetPhone1 = New System.Windows.Forms.Label
        Me.txtAddDetName1 = New System.Windows.Forms.TextBox
        Me.lblAddDetName1 = New System.Windows.Forms.Label
        Me.lblAddDetContacts = New System.Windows.Forms.Label
        Me.lblDentistFax = New System.Windows.Forms.Label
        Me.lblDentistPhone = New System.Windows.Forms.Label
        Me.lblDentistZip = New System.Windows.Forms.Label
        Me.txtDentistState = New System.Windows.Forms.TextBox
        Me.lblDentistState = New System.Windows.Forms.Label
        Me.txtDentistCity = New System.Windows.Forms.TextBox
        Me.lblDentistCity = New System.Windows.Forms.Label
        Me.txtDentistAddress = New System.Windows.Forms.TextBox
        Me.lblDentistAddress = New System.Windows.Forms.Label
        Me.txtDentistName = New System.Windows.Forms.TextBox
        Me.lblDentistName = New System.Windows.Forms.Label
        Me.lblCurrentDentist = New System.Windows.Forms.Label
        Me.msktxtPhysicianPhone = New System.Windows.Forms.MaskedTextBox
        Me.msktxtPhysicianFax = New System.Windows.Forms.MaskedTextBox
        Me.msktxtAddMedPhone1 = New System.Windows.Forms.MaskedTextBox
        Me.msktxtAddMedPhone2 = New System.Windows.Forms.MaskedTextBox
        Me.msktxtPhysicianZip = New System.Windows.Forms.MaskedTextBox
        Me.msktxtDentistZip = New System.Windows.Forms.MaskedTextBox
        Me.msktxtDentistPhone = New System.Windows.Forms.MaskedTextBox
        Me.msktxtDentistFax = New System.Windows.Forms.MaskedTextBox
        Me.msktxtAddDetPhone1 = New System.Windows.Forms.MaskedTextBox
        Me.msktxtAddDetPhone2 = New System.Windows.Forms.MaskedTextBox
        Me.msktxtAddMedPhone3 = New System.Windows.Forms.MaskedTextBox
        Me.lblAddMedPhone3 = New System.Windows.Forms.Label
        Me.txtAddMedName3 = New System.Windows.Forms.TextBox
        Me.lblAddMedName3 = New System.Windows.Forms.Label
        Me.msktxtAddMedPhone4 = New System.Windows.Forms.MaskedTextBox
        Me.lblAddMedPhone4 = New System.Windows.Forms.Label
        Me.txtAddMedName4 = New System.Windows.Forms.TextBox
        Me.lblAddMedName4 = New System.Windows.Forms.Label
        Me.txtDentistPracticeName = New System.Windows.Forms.TextBox
        Me.lblDentistPracticeName = New System.Windows.Forms.Label
        Me.msktxtAddOtherPhone4 = New System.Windows.Forms.MaskedTextBox
        Me.lblAddOtherPhone4 = New System.Windows.Forms.Label
        Me.txtAddOtherName4 = New System.Windows.Forms.TextBox
        Me.lblAddOtherName4 = New System.Windows.Forms.Label
        Me.msktxtAddOtherPhone3 = New System.Windows.Forms.MaskedTextBox
        Me.lblAddOtherPhone3 = New System.Windows.Forms.Label
        Me.txtAddOtherName3 = New System.Windows.Forms.TextBox
        Me.lblAddOtherName3 = New System.Windows.Forms.Label
        Me.msktxtAddOtherPhone2 = New System.Windows.Forms.MaskedTextBox
        Me.msktxtAddOtherPhone1 = New System.Windows.Forms.MaskedTextBox
        Me.lblAddOtherPhone2 = New System.Windows.Forms.Label
        Me.txtAddOtherName2 = New System.Windows.Forms.TextBox
        Me.lblAddOtherName2 = New System.Windows.Forms.Label
        Me.lblAddOtherPhone1 = New System.Windows.Forms.Label
        Me.txtAddOtherName1 = New System.Windows.Forms.TextBox
        Me.lblAddOtherName1 = New System.Windows.Forms.Label
        Me.lblAddOtherContacts = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'lblCurrentHealthInformationHeader
        '
        Me.lblCurrentHealthInformationHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblCurrentHealthInformationHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblCurrentHealthInformationHeader.Image = My.Resources.Resources.newheaders1_2
        Me.lblCurrentHealthInformationHeader.Location = New System.Drawing.Point(15, 55)
        Me.lblCurrentHealthInformationHeader.Name = "lblCurrentHealthInformationHeader"
        Me.lblCurrentHealthInformationHeader.Size = New System.Drawing.Size(549, 30)
        Me.lblCurrentHealthInformationHeader.TabIndex = 0
        Me.lblCurrentHealthInformationHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblCurrentPhysician
        '
        Me.lblCurrentPhysician.AutoSize = True
        Me.lblCurrentPhysician.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblCurrentPhysician.Location = New System.Drawing.Point(22, 95)
        Me.lblCurrentPhysician.Name = "lblCurrentPhysician"
        Me.lblCurrentPhysician.Size = New System.Drawing.Size(110, 13)
        Me.lblCurrentPhysician.TabIndex = 0
        Me.lblCurrentPhysician.Text = "Current Physician:"
        '
        'lblPhysicianName
        '
        Me.lblPhysicianName.AutoSize = True
        Me.lblPhysicianName.Location = New System.Drawing.Point(39, 119)
        Me.lblPhysicianName.Name = "lblPhysicianName"
        Me.lblPhysicianName.Size = New System.Drawing.Size(38, 13)
        Me.lblPhysicianName.TabIndex = 0
        Me.lblPhysicianName.Text = "Name:"
        '
        'txtPhysicianName
        '
        Me.txtPhysicianName.Location = New System.Drawing.Point(78, 116)
        Me.txtPhysicianName.MaxLength = 50
        Me.txtPhysicianName.Name = "txtPhysicianName"
        Me.txtPhysicianName.Size = New System.Drawing.Size(481, 20)
        Me.txtPhysicianName.TabIndex = 1
        '
        'lblPracticeName
        '
        Me.lblPracticeName.AutoSize = True
        Me.lblPracticeName.Location = New System.Drawing.Point(39, 148)
        Me.lblPracticeName.Name = "lblPracticeName"
        Me.lblPracticeName.Size = New System.Drawing.Size(80, 13)
        Me.lblPracticeName.TabIndex = 0
        Me.lblPracticeName.Text = "Practice Name:"
        '
        'txtPracticeName
        '
        Me.txtPracticeName.Location = New System.Drawing.Point(124, 145)
        Me.txtPracticeName.MaxLength = 50
        Me.txtPracticeName.Name = "txtPracticeName"
        Me.txtPracticeName.Size = New System.Drawing.Size(435, 20)
        Me.txtPracticeName.TabIndex = 2
        '
        'lblPhysicianAddress
        '
        Me.lblPhysicianAddress.AutoSize = True
        Me.lblPhysicianAddress.Location = New System.Drawing.Point(39, 177)
        Me.lblPhysicianAddress.Name = "lblPhysicianAddress"
        Me.lblPhysicianAddress.Size = New System.Drawing.Size(48, 13)
        Me.lblPhysicianAddress.TabIndex = 0
        Me.lblPhysicianAddress.Text = "Address:"
        '
        'txtPhysicianAddress
        '
        Me.txtPhysicianAddress.Location = New System.Drawing.Point(94, 174)
        Me.txtPhysicianAddress.MaxLength = 50
        Me.txtPhysicianAddress.Name = "txtPhysicianAddress"
        Me.txtPhysicianAddress.Size = New System.Drawing.Size(465, 20)
        Me.txtPhysicianAddress.TabIndex = 3
        '
        'lblPhysicianCity
        '
        Me.lblPhysicianCity.AutoSize = True
        Me.lblPhysicianCity.Location = New System.Drawing.Point(39, 206)
        Me.lblPhysicianCity.Name = "lblPhysicianCity"
        Me.lblPhysicianCity.Size = New System.Drawing.Size(27, 13)
        Me.lblPhysicianCity.TabIndex = 0
        Me.lblPhysicianCity.Text = "City:"
        '
        'txtPhysicianCity
        '
        Me.txtPhysicianCity.Location = New System.Drawing.Point(72, 203)
        Me.txtPhysicianCity.MaxLength = 50
        Me.txtPhysicianCity.Name = "txtPhysicianCity"
        Me.txtPhysicianCity.Size = New System.Drawing.Size(209, 20)
        Me.txtPhysicianCity.TabIndex = 4
        '
        'lblPhysicianState
        '
        Me.lblPhysicianState.AutoSize = True
        Me.lblPhysicianState.Location = New System.Drawing.Point(288, 206)
        Me.lblPhysicianState.Name = "lblPhysicianState"
        Me.lblPhysicianState.Size = New System.Drawing.Size(35, 13)
        Me.lblPhysicianState.TabIndex = 0
        Me.lblPhysicianState.Text = "State:"
        '
        'txtPhysicianState
        '
        Me.txtPhysicianState.Location = New System.Drawing.Point(329, 203)
        Me.txtPhysicianState.MaxLength = 50
        Me.txtPhysicianState.Name = "txtPhysicianState"
        Me.txtPhysicianState.Size = New System.Drawing.Size(66, 20)
        Me.txtPhysicianState.TabIndex = 5
        '
        'lblPhysicianZip
        '
        Me.lblPhysicianZip.AutoSize = True
        Me.lblPhysicianZip.Location = New System.Drawing.Point(412, 206)
        Me.lblPhysicianZip.Name = "lblPhysicianZip"
        Me.lblPhysicianZip.Size = New System.Drawing.Size(25, 13)
        Me.lblPhysicianZip.TabIndex = 0
        Me.lblPhysicianZip.Text = "Zip:"
        '
        'lblPhysicianPhone
        '
        Me.lblPhysicianPhone.AutoSize = True
        Me.lblPhysicianPhone.Location = New System.Drawing.Point(39, 235)
        Me.lblPhysicianPhone.Name = "lblPhysicianPhone"
        Me.lblPhysicianPhone.Size = New System.Drawing.Size(41, 13)
        Me.lblPhysicianPhone.TabIndex = 0
        Me.lblPhysicianPhone.Text = "Phone:"
        '
        'lblPhysicianFax
        '
        Me.lblPhysicianFax.AutoSize = True
        Me.lblPhysicianFax.Location = New System.Drawing.Point(288, 235)
        Me.lblPhysicianFax.Name = "lblPhysicianFax"
        Me.lblPhysicianFax.Size = New System.Drawing.Size(27, 13)
        Me.lblPhysicianFax.TabIndex = 0
        Me.lblPhysicianFax.Text = "Fax:"
        '
        'lblAddMedContacts
        '
        Me.lblAddMedContacts.AutoSize = True
        Me.lblAddMedContacts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblAddMedContacts.Location = New System.Drawing.Point(22, 263)
        Me.lblAddMedContacts.Name = "lblAddMedContacts"
        Me.lblAddMedContacts.Size = New System.Drawing.Size(169, 13)
        Me.lblAddMedContacts.TabIndex = 0
        Me.lblAddMedContacts.Text = "Additional Medical Contacts:"
        '
        'lblAddMedName1
        '
        Me.lblAddMedName1.AutoSize = True
        Me.lblAddMedName1.Location = New System.Drawing.Point(39, 292)
        Me.lblAddMedName1.Name = "lblAddMedName1"
        Me.lblAddMedName1.Size = New System.Drawing.Size(38, 13)
        Me.lblAddMedName1.TabIndex = 0
        Me.lblAddMedName1.Text = "Name:"
        '
        'txtAddMedName1
        '
        Me.txtAddMedName1.Location = New System.Drawing.Point(86, 289)
        Me.txtAddMedName1.MaxLength = 50
        Me.txtAddMedName1.Name = "txtAddMedName1"
        Me.txtAddMedName1.Size = New System.Drawing.Size(195, 20)
        Me.txtAddMedName1.TabIndex = 9
        '
        'lblAddMedPhone1
        '
        Me.lblAddMedPhone1.AutoSize = True
        Me.lblAddMedPhone1.Location = New System.Drawing.Point(288, 292)
        Me.lblAddMedPhone1.Name = "lblAddMedPhone1"
        Me.lblAddMedPhone1.Size = New System.Drawing.Size(41, 13)
        Me.lblAddMedPhone1.TabIndex = 0
        Me.lblAddMedPhone1.Text = "Phone:"
        '
        'lblAddMedName2
        '
        Me.lblAddMedName2.AutoSize = True
        Me.lblAddMedName2.Location = New System.Drawing.Point(39, 321)
        Me.lblAddMedName2.Name = "lblAddMedName2"
        Me.lblAddMedName2.Size = New System.Drawing.Size(38, 13)
        Me.lblAddMedName2.TabIndex = 0
        Me.lblAddMedName2.Text = "Name:"
        '
        'txtAddMedName2
        '
        Me.txtAddMedName2.Location = New System.Drawing.Point(86, 318)
        Me.txtAddMedName2.MaxLength = 50
        Me.txtAddMedName2.Name = "txtAddMedName2"
        Me.txtAddMedName2.Size = New System.Drawing.Size(195, 20)
        Me.txtAddMedName2.TabIndex = 11
        '
        'lblAddMedPhone2
        '
        Me.lblAddMedPhone2.AutoSize = True
        Me.lblAddMedPhone2.Location = New System.Drawing.Point(287, 321)
        Me.lblAddMedPhone2.Name = "lblAddMedPhone2"
        Me.lblAddMedPhone2.Size = New System.Drawing.Size(41, 13)
        Me.lblAddMedPhone2.TabIndex = 0
        Me.lblAddMedPhone2.Text = "Phone:"
        '
        'lblAddDetPhone2
        '
        Me.lblAddDetPhone2.AutoSize = True
        Me.lblAddDetPhone2.Location = New System.Drawing.Point(287, 627)
        Me.lblAddDetPhone2.Name = "lblAddDetPhone2"
        Me.lblAddDetPhone2.Size = New System.Drawing.Size(41, 13)
        Me.lblAddDetPhone2.TabIndex = 0
        Me.lblAddDetPhone2.Text = "Phone:"
        '
        'txtAddDetName2
        '
        Me.txtAddDetName2.Location = New System.Drawing.Point(86, 624)
        Me.txtAddDetName2.MaxLength = 50
        Me.txtAddDetName2.Name = "txtAddDetName2"
        Me.txtAddDetName2.Size = New System.Drawing.Size(195, 20)
        Me.txtAddDetName2.TabIndex = 27
        '
        'lblAddDetName2
        '
        Me.lblAddDetName2.AutoSize = True
        Me.lblAddDetName2.Location = New System.Drawing.Point(39, 627)
        Me.lblAddDetName2.Name = "lblAddDetName2"
        Me.lblAddDetName2.Size = New System.Drawing.Size(38, 13)
        Me.lblAddDetName2.TabIndex = 0
        Me.lblAddDetName2.Text = "Name:"
        '
        'lblAddDetPhone1
        '
        Me.lblAddDetPhone1.AutoSize = True
        Me.lblAddDetPhone1.Location = New System.Drawing.Point(288, 598)
        Me.lblAddDetPhone1.Name = "lblAddDetPhone1"
        Me.lblAddDetPhone1.Size = New System.Drawing.Size(41, 13)
        Me.lblAddDetPhone1.TabIndex = 0
        Me.lblAddDetPhone1.Text = "Phone:"
        '
        'txtAddDetName1
        '
        Me.txtAddDetName1.Location = New System.Drawing.Point(86, 595)
        Me.txtAddDetName1.MaxLength = 50
        Me.txtAddDetName1.Name = "txtAddDetName1"
        Me.txtAddDetName1.Size = New System.Drawing.Size(195, 20)
        Me.txtAddDetName1.TabIndex = 25
        '
        'lblAddDetName1
        '
        Me.lblAddDetName1.AutoSize = True
        Me.lblAddDetName1.Location = New System.Drawing.Point(39, 598)
        Me.lblAddDetName1.Name = "lblAddDetName1"
        Me.lblAddDetName1.Size = New System.Drawing.Size(38, 13)
        Me.lblAddDetName1.TabIndex = 0
        Me.lblAddDetName1.Text = "Name:"
        '
        'lblAddDetContacts
        '
        Me.lblAddDetContacts.AutoSize = True
        Me.lblAddDetContacts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblAddDetContacts.Location = New System.Drawing.Point(22, 569)
        Me.lblAddDetContacts.Name = "lblAddDetContacts"
        Me.lblAddDetContacts.Size = New System.Drawing.Size(165, 13)
        Me.lblAddDetContacts.TabIndex = 0
        Me.lblAddDetContacts.Text = "Additional Dentist Contacts:"
        '
        'lblDentistFax
        '
        Me.lblDentistFax.AutoSize = True
        Me.lblDentistFax.Location = New System.Drawing.Point(288, 542)
        Me.lblDentistFax.Name = "lblDentistFax"
        Me.lblDentistFax.Size = New System.Drawing.Size(27, 13)
        Me.lblDentistFax.TabIndex = 0
        Me.lblDentistFax.Text = "Fax:"
        '
        'lblDentistPhone
        '
        Me.lblDentistPhone.AutoSize = True
        Me.lblDentistPhone.Location = New System.Drawing.Point(39, 542)
        Me.lblDentistPhone.Name = "lblDentistPhone"
        Me.lblDentistPhone.Size = New System.Drawing.Size(41, 13)
        Me.lblDentistPhone.TabIndex = 0
        Me.lblDentistPhone.Text = "Phone:"
        '
        'lblDentistZip
        '
        Me.lblDentistZip.AutoSize = True
        Me.lblDentistZip.Location = New System.Drawing.Point(412, 513)
        Me.lblDentistZip.Name = "lblDentistZip"
        Me.lblDentistZip.Size = New System.Drawing.Size(25, 13)
        Me.lblDentistZip.TabIndex = 0
        Me.lblDentistZip.Text = "Zip:"
        '
        'txtDentistState
        '
        Me.txtDentistState.Location = New System.Drawing.Point(329, 510)
        Me.txtDentistState.MaxLength = 50
        Me.txtDentistState.Name = "txtDentistState"
        Me.txtDentistState.Size = New System.Drawing.Size(66, 20)
        Me.txtDentistState.TabIndex = 21
        '
        'lblDentistState
        '
        Me.lblDentistState.AutoSize = True
        Me.lblDentistState.Location = New System.Drawing.Point(288, 513)
        Me.lblDentistState.Name = "lblDentistState"
        Me.lblDentistState.Size = New System.Drawing.Size(35, 13)
        Me.lblDentistState.TabIndex = 0
        Me.lblDentistState.Text = "State:"
        '
        'txtDentistCity
        '
        Me.txtDentistCity.Location = New System.Drawing.Point(72, 510)
        Me.txtDentistCity.MaxLength = 50
        Me.txtDentistCity.Name = "txtDentistCity"
        Me.txtDentistCity.Size = New System.Drawing.Size(209, 20)
        Me.txtDentistCity.TabIndex = 20
        '
        'lblDentistCity
        '
        Me.lblDentistCity.AutoSize = True
        Me.lblDentistCity.Location = New System.Drawing.Point(39, 513)
        Me.lblDentistCity.Name = "lblDentistCity"
        Me.lblDentistCity.Size = New System.Drawing.Size(27, 13)
        Me.lblDentistCity.TabIndex = 0
        Me.lblDentistCity.Text = "City:"
        '
        'txtDentistAddress
        '
        Me.txtDentistAddress.Location = New System.Drawing.Point(94, 481)
        Me.txtDentistAddress.MaxLength = 50
        Me.txtDentistAddress.Name = "txtDentistAddress"
        Me.txtDentistAddress.Size = New System.Drawing.Size(465, 20)
        Me.txtDentistAddress.TabIndex = 19
        '
        'lblDentistAddress
        '
        Me.lblDentistAddress.AutoSize = True
        Me.lblDentistAddress.Location = New System.Drawing.Point(39, 484)
        Me.lblDentistAddress.Name = "lblDentistAddress"
        Me.lblDentistAddress.Size = New System.Drawing.Size(48, 13)
        Me.lblDentistAddress.TabIndex = 0
        Me.lblDentistAddress.Text = "Address:"
        '
        'txtDentistName
        '
        Me.txtDentistName.Location = New System.Drawing.Point(78, 428)
        Me.txtDentistName.MaxLength = 50
        Me.txtDentistName.Name = "txtDentistName"
        Me.txtDentistName.Size = New System.Drawing.Size(481, 20)
        Me.txtDentistName.TabIndex = 17
        '
        'lblDentistName
        '
        Me.lblDentistName.AutoSize = True
        Me.lblDentistName.Location = New System.Drawing.Point(39, 431)
        Me.lblDentistName.Name = "lblDentistName"
        Me.lblDentistName.Size = New System.Drawing.Size(38, 13)
        Me.lblDentistName.TabIndex = 0
        Me.lblDentistName.Text = "Name:"
        '
        'lblCurrentDentist
        '
        Me.lblCurrentDentist.AutoSize = True
        Me.lblCurrentDentist.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblCurrentDentist.Location = New System.Drawing.Point(22, 402)
        Me.lblCurrentDentist.Name = "lblCurrentDentist"
        Me.lblCurrentDentist.Size = New System.Drawing.Size(96, 13)
        Me.lblCurrentDentist.TabIndex = 0
        Me.lblCurrentDentist.Text = "Current Dentist:"
        '
        'msktxtPhysicianPhone
        '
        Me.msktxtPhysicianPhone.Location = New System.Drawing.Point(86, 232)
        Me.msktxtPhysicianPhone.Mask = "(999) 000-0000"
        Me.msktxtPhysicianPhone.Name = "msktxtPhysicianPhone"
        Me.msktxtPhysicianPhone.Size = New System.Drawing.Size(195, 20)
        Me.msktxtPhysicianPhone.TabIndex = 7
        '
        'msktxtPhysicianFax
        '
        Me.msktxtPhysicianFax.Location = New System.Drawing.Point(329, 232)
        Me.msktxtPhysicianFax.Mask = "(999) 000-0000"
        Me.msktxtPhysicianFax.Name = "msktxtPhysicianFax"
        Me.msktxtPhysicianFax.Size = New System.Drawing.Size(230, 20)
        Me.msktxtPhysicianFax.TabIndex = 8
        '
        'msktxtAddMedPhone1
        '
        Me.msktxtAddMedPhone1.Location = New System.Drawing.Point(329, 289)
        Me.msktxtAddMedPhone1.Mask = "(999) 000-0000"
        Me.msktxtAddMedPhone1.Name = "msktxtAddMedPhone1"
        Me.msktxtAddMedPhone1.Size = New System.Drawing.Size(230, 20)
        Me.msktxtAddMedPhone1.TabIndex = 10
        '
        'msktxtAddMedPhone2
        '
        Me.msktxtAddMedPhone2.Location = New System.Drawing.Point(329, 318)
        Me.msktxtAddMedPhone2.Mask = "(999) 000-0000"
        Me.msktxtAddMedPhone2.Name = "msktxtAddMedPhone2"
        Me.msktxtAddMedPhone2.Size = New System.Drawing.Size(230, 20)
        Me.msktxtAddMedPhone2.TabIndex = 12
        '
        'msktxtPhysicianZip
        '
        Me.msktxtPhysicianZip.Location = New System.Drawing.Point(443, 203)
        Me.msktxtPhysicianZip.Mask = "00000-9999"
        Me.msktxtPhysicianZip.Name = "msktxtPhysicianZip"
        Me.msktxtPhysicianZip.Size = New System.Drawing.Size(116, 20)
        Me.msktxtPhysicianZip.TabIndex = 6
        '
        'msktxtDentistZip
        '
        Me.msktxtDentistZip.Location = New System.Drawing.Point(443, 510)
        Me.msktxtDentistZip.Mask = "00000-9999"
        Me.msktxtDentistZip.Name = "msktxtDentistZip"
        Me.msktxtDentistZip.Size = New System.Drawing.Size(116, 20)
        Me.msktxtDentistZip.TabIndex = 22
        '
        'msktxtDentistPhone
        '
        Me.msktxtDentistPhone.Location = New System.Drawing.Point(86, 539)
        Me.msktxtDentistPhone.Mask = "(999) 000-0000"
        Me.msktxtDentistPhone.Name = "msktxtDentistPhone"
        Me.msktxtDentistPhone.Size = New System.Drawing.Size(195, 20)
        Me.msktxtDentistPhone.TabIndex = 23
        '
        'msktxtDentistFax
        '
        Me.msktxtDentistFax.Location = New System.Drawing.Point(329, 539)
        Me.msktxtDentistFax.Mask = "(999) 000-0000"
        Me.msktxtDentistFax.Name = "msktxtDentistFax"
        Me.msktxtDentistFax.Size = New System.Drawing.Size(230, 20)
        Me.msktxtDentistFax.TabIndex = 24
        '
        'msktxtAddDetPhone1
        '
        Me.msktxtAddDetPhone1.Location = New System.Drawing.Point(329, 595)
        Me.msktxtAddDetPhone1.Mask = "(999) 000-0000"
        Me.msktxtAddDetPhone1.Name = "msktxtAddDetPhone1"
        Me.msktxtAddDetPhone1.Size = New System.Drawing.Size(230, 20)
        Me.msktxtAddDetPhone1.TabIndex = 26
        '
        'msktxtAddDetPhone2
        '
        Me.msktxtAddDetPhone2.Location = New System.Drawing.Point(329, 624)
        Me.msktxtAddDetPhone2.Mask = "(999) 000-0000"
        Me.msktxtAddDetPhone2.Name = "msktxtAddDetPhone2"
        Me.msktxtAddDetPhone2.Size = New System.Drawing.Size(230, 20)
        Me.msktxtAddDetPhone2.TabIndex = 28
        '
        'msktxtAddMedPhone3
        '
        Me.msktxtAddMedPhone3.Location = New System.Drawing.Point(329, 344)
        Me.msktxtAddMedPhone3.Mask = "(999) 000-0000"
        Me.msktxtAddMedPhone3.Name = "msktxtAddMedPhone3"
        Me.msktxtAddMedPhone3.Size = New System.Drawing.Size(230, 20)
        Me.msktxtAddMedPhone3.TabIndex = 14
        '
        'lblAddMedPhone3
        '
        Me.lblAddMedPhone3.AutoSize = True
        Me.lblAddMedPhone3.Location = New System.Drawing.Point(287, 347)
        Me.lblAddMedPhone3.Name = "lblAddMedPhone3"
        Me.lblAddMedPhone3.Size = New System.Drawing.Size(41, 13)
        Me.lblAddMedPhone3.TabIndex = 0
        Me.lblAddMedPhone3.Text = "Phone:"
        '
        'txtAddMedName3
        '
        Me.txtAddMedName3.Location = New System.Drawing.Point(86, 344)
        Me.txtAddMedName3.MaxLength = 50
        Me.txtAddMedName3.Name = "txtAddMedName3"
        Me.txtAddMedName3.Size = New System.Drawing.Size(195, 20)
        Me.txtAddMedName3.TabIndex = 13
        '
        'lblAddMedName3
        '
        Me.lblAddMedName3.AutoSize = True
        Me.lblAddMedName3.Location = New System.Drawing.Point(39, 347)
        Me.lblAddMedName3.Name = "lblAddMedName3"
        Me.lblAddMedName3.Size = New System.Drawing.Size(38, 13)
        Me.lblAddMedName3.TabIndex = 0
        Me.lblAddMedName3.Text = "Name:"
        '
        'msktxtAddMedPhone4
        '
        Me.msktxtAddMedPhone4.Location = New System.Drawing.Point(329, 370)
        Me.msktxtAddMedPhone4.Mask = "(999) 000-0000"
        Me.msktxtAddMedPhone4.Name = "msktxtAddMedPhone4"
        Me.msktxtAddMedPhone4.Size = New System.Drawing.Size(230, 20)
        Me.msktxtAddMedPhone4.TabIndex = 16
        '
        'lblAddMedPhone4
        '
        Me.lblAddMedPhone4.AutoSize = True
        Me.lblAddMedPhone4.Location = New System.Drawing.Point(287, 373)
        Me.lblAddMedPhone4.Name = "lblAddMedPhone4"
        Me.lblAddMedPhone4.Size = New System.Drawing.Size(41, 13)
        Me.lblAddMedPhone4.TabIndex = 0
        Me.lblAddMedPhone4.Text = "Phone:"
        '
        'txtAddMedName4
        '
        Me.txtAddMedName4.Location = New System.Drawing.Point(86, 370)
        Me.txtAddMedName4.MaxLength = 50
        Me.txtAddMedName4.Name = "txtAddMedName4"
        Me.txtAddMedName4.Size = New System.Drawing.Size(195, 20)
        Me.txtAddMedName4.TabIndex = 15
        '
        'lblAddMedName4
        '
        Me.lblAddMedName4.AutoSize = True
        Me.lblAddMedName4.Location = New System.Drawing.Point(39, 373)
        Me.lblAddMedName4.Name = "lblAddMedName4"
        Me.lblAddMedName4.Size = New System.Drawing.Size(38, 13)
        Me.lblAddMedName4.TabIndex = 0
        Me.lblAddMedName4.Text = "Name:"
        '
        'txtDentistPracticeName
        '
        Me.txtDentistPracticeName.Location = New System.Drawing.Point(124, 454)
        Me.txtDentistPracticeName.MaxLength = 50
        Me.txtDentistPracticeName.Name = "txtDentistPracticeName"
        Me.txtDentistPracticeName.Size = New System.Drawing.Size(435, 20)
        Me.txtDentistPracticeName.TabIndex = 18
        '
        'lblDentistPracticeName
        '
        Me.lblDentistPracticeName.AutoSize = True
        Me.lblDentistPracticeName.Location = New System.Drawing.Point(39, 457)
        Me.lblDentistPracticeName.Name = "lblDentistPracticeName"
        Me.lblDentistPracticeName.Size = New System.Drawing.Size(80, 13)
        Me.lblDentistPracticeName.TabIndex = 0
        Me.lblDentistPracticeName.Text = "Practice Name:"
        '
        'msktxtAddOtherPhone4
        '
        Me.msktxtAddOtherPhone4.Location = New System.Drawing.Point(329, 764)
        Me.msktxtAddOtherPhone4.Mask = "(999) 000-0000"
        Me.msktxtAddOtherPhone4.Name = "msktxtAddOtherPhone4"
        Me.msktxtAddOtherPhone4.Size = New System.Drawing.Size(230, 20)
        Me.msktxtAddOtherPhone4.TabIndex = 36
        '
        'lblAddOtherPhone4
        '
        Me.lblAddOtherPhone4.AutoSize = True
        Me.lblAddOtherPhone4.Location = New System.Drawing.Point(287, 767)
        Me.lblAddOtherPhone4.Name = "lblAddOtherPhone4"
        Me.lblAddOtherPhone4.Size = New System.Drawing.Size(41, 13)
        Me.lblAddOtherPhone4.TabIndex = 0
        Me.lblAddOtherPhone4.Text = "Phone:"
        '
        'txtAddOtherName4
        '
        Me.txtAddOtherName4.Location = New System.Drawing.Point(86, 764)
        Me.txtAddOtherName4.MaxLength = 50
        Me.txtAddOtherName4.Name = "txtAddOtherName4"
        Me.txtAddOtherName4.Size = New System.Drawing.Size(195, 20)
        Me.txtAddOtherName4.TabIndex = 35
        '
        'lblAddOtherName4
        '
        Me.lblAddOtherName4.AutoSize = True
        Me.lblAddOtherName4.Location = New System.Drawing.Point(39, 767)
        Me.lblAddOtherName4.Name = "lblAddOtherName4"
        Me.lblAddOtherName4.Size = New System.Drawing.Size(38, 13)
        Me.lblAddOtherName4.TabIndex = 0
        Me.lblAddOtherName4.Text = "Name:"
        '
        'msktxtAddOtherPhone3
        '
        Me.msktxtAddOtherPhone3.Location = New System.Drawing.Point(329, 738)
        Me.msktxtAddOtherPhone3.Mask = "(999) 000-0000"
        Me.msktxtAddOtherPhone3.Name = "msktxtAddOtherPhone3"
        Me.msktxtAddOtherPhone3.Size = New System.Drawing.Size(230, 20)
        Me.msktxtAddOtherPhone3.TabIndex = 34
        '
        'lblAddOtherPhone3
        '
        Me.lblAddOtherPhone3.AutoSize = True
        Me.lblAddOtherPhone3.Location = New System.Drawing.Point(287, 741)
        Me.lblAddOtherPhone3.Name = "lblAddOtherPhone3"
        Me.lblAddOtherPhone3.Size = New System.Drawing.Size(41, 13)
        Me.lblAddOtherPhone3.TabIndex = 0
        Me.lblAddOtherPhone3.Text = "Phone:"
        '
        'txtAddOtherName3
        '
        Me.txtAddOtherName3.Location = New System.Drawing.Point(86, 738)
        Me.txtAddOtherName3.MaxLength = 50
        Me.txtAddOtherName3.Name = "txtAddOtherName3"
        Me.txtAddOtherName3.Size = New System.Drawing.Size(195, 20)
        Me.txtAddOtherName3.TabIndex = 33
        '
        'lblAddOtherName3
        '
        Me.lblAddOtherName3.AutoSize = True
        Me.lblAddOtherName3.Location = New System.Drawing.Point(39, 741)
        Me.lblAddOtherName3.Name = "lblAddOtherName3"
        Me.lblAddOtherName3.Size = New System.Drawing.Size(38, 13)
        Me.lblAddOtherName3.TabIndex = 0
        Me.lblAddOtherName3.Text = "Name:"
        '
        'msktxtAddOtherPhone2
        '
        Me.msktxtAddOtherPhone2.Location = New System.Drawing.Point(329, 712)
        Me.msktxtAddOtherPhone2.Mask = "(999) 000-0000"
        Me.msktxtAddOtherPhone2.Name = "msktxtAddOtherPhone2"
        Me.msktxtAddOtherPhone2.Size = New System.Drawing.Size(230, 20)
        Me.msktxtAddOtherPhone2.TabIndex = 32
        '
        'msktxtAddOtherPhone1
        '
        Me.msktxtAddOtherPhone1.Location = New System.Drawing.Point(329, 683)
        Me.msktxtAddOtherPhone1.Mask = "(999) 000-0000"
        Me.msktxtAddOtherPhone1.Name = "msktxtAddOtherPhone1"
        Me.msktxtAddOtherPhone1.Size = New System.Drawing.Size(230, 20)
        Me.msktxtAddOtherPhone1.TabIndex = 30
        '
        'lblAddOtherPhone2
        '
        Me.lblAddOtherPhone2.AutoSize = True
        Me.lblAddOtherPhone2.Location = New System.Drawing.Point(287, 715)
        Me.lblAddOtherPhone2.Name = "lblAddOtherPhone2"
        Me.lblAddOtherPhone2.Size = New System.Drawing.Size(41, 13)
        Me.lblAddOtherPhone2.TabIndex = 0
        Me.lblAddOtherPhone2.Text = "Phone:"
        '
        'txtAddOtherName2
        '
        Me.txtAddOtherName2.Location = New System.Drawing.Point(86, 712)
        Me.txtAddOtherName2.MaxLength = 50
        Me.txtAddOtherName2.Name = "txtAddOtherName2"
        Me.txtAddOtherName2.Size = New System.Drawing.Size(195, 20)
        Me.txtAddOtherName2.TabIndex = 31
        '
        'lblAddOtherName2
        '
        Me.lblAddOtherName2.AutoSize = True
        Me.lblAddOtherName2.Location = New System.Drawing.Point(39, 715)
        Me.lblAddOtherName2.Name = "lblAddOtherName2"
        Me.lblAddOtherName2.Size = New System.Drawing.Size(38, 13)
        Me.lblAddOtherName2.TabIndex = 0
        Me.lblAddOtherName2.Text = "Name:"
        '
        'lblAddOtherPhone1
        '
        Me.lblAddOtherPhone1.AutoSize = True
        Me.lblAddOtherPhone1.Location = New System.Drawing.Point(288, 686)
        Me.lblAddOtherPhone1.Name = "lblAddOtherPhone1"
        Me.lblAddOtherPhone1.Size = New System.Drawing.Size(41, 13)
        Me.lblAddOtherPhone1.TabIndex = 0
        Me.lblAddOtherPhone1.Text = "Phone:"
        '
        'txtAddOtherName1
        '
        Me.txtAddOtherName1.Location = New System.Drawing.Point(86, 683)
        Me.txtAddOtherName1.MaxLength = 50
        Me.txtAddOtherName1.Name = "txtAddOtherName1"
        Me.txtAddOtherName1.Size = New System.Drawing.Size(195, 20)
        Me.txtAddOtherName1.TabIndex = 29
        '
        'lblAddOtherName1
        '
        Me.lblAddOtherName1.AutoSize = True
        Me.lblAddOtherName1.Location = New System.Drawing.Point(39, 686)
        Me.lblAddOtherName1.Name = "lblAddOtherName1"
        Me.lblAddOtherName1.Size = New System.Drawing.Size(38, 13)
        Me.lblAddOtherName1.TabIndex = 0
        Me.lblAddOtherName1.Text = "Name:"
        '
        'lblAddOtherContacts
        '
        Me.lblAddOtherContacts.AutoSize = True
        Me.lblAddOtherContacts.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblAddOtherContacts.Location = New System.Drawing.Point(22, 659)
        Me.lblAddOtherContacts.Name = "lblAddOtherContacts"
        Me.lblAddOtherContacts.Size = New System.Drawing.Size(162, 13)
        Me.lblAddOtherContacts.TabIndex = 0
        Me.lblAddOtherContacts.Text = "Other Emergency Contacts:"
        '
        'CurrentHealthInformationControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.msktxtAddOtherPhone4)
        Me.Controls.Add(Me.lblAddOtherPhone4)
        Me.Controls.Add(Me.txtAddOtherName4)
        Me.Controls.Add(Me.lblAddOtherName4)
        Me.Controls.Add(Me.msktxtAddOtherPhone3)
        Me.Controls.Add(Me.lblAddOtherPhone3)
        Me.Controls.Add(Me.txtAddOtherName3)
        Me.Controls.Add(Me.lblAddOtherName3)
        Me.Controls.Add(Me.msktxtAddOtherPhone2)
        Me.Controls.Add(Me.msktxtAddOtherPhone1)
        Me.Controls.Add(Me.lblAddOtherPhone2)
        Me.Controls.Add(Me.txtAddOtherName2)
        Me.Controls.Add(Me.lblAddOtherName2)
        Me.Controls.Add(Me.lblAddOtherPhone1)
        Me.Controls.Add(Me.txtAddOtherName1)
        Me.Controls.Add(Me.lblAddOtherName1)
        Me.Controls.Add(Me.lblAddOtherContacts)
        Me.Controls.Add(Me.txtDentistPracticeName)
        Me.Controls.Add(Me.lblDentistPracticeName)
        Me.Controls.Add(Me.msktxtAddMedPhone4)
        Me.Controls.Add(Me.lblAddMedPhone4)
        Me.Controls.Add(Me.txtAddMedName4)
        Me.Controls.Add(Me.lblAddMedName4)
        Me.Controls.Add(Me.msktxtAddMedPhone3)
        Me.Controls.Add(Me.lblAddMedPhone3)
        Me.Controls.Add(Me.txtAddMedName3)
        Me.Controls.Add(Me.lblAddMedName3)
        Me.Controls.Add(Me.msktxtAddDetPhone2)
        Me.Controls.Add(Me.msktxtAddDetPhone1)
        Me.Controls.Add(Me.msktxtDentistFax)
        Me.Controls.Add(Me.msktxtDentistPhone)
        Me.Controls.Add(Me.msktxtDentistZip)
        Me.Controls.Add(Me.msktxtPhysicianZip)
        Me.Controls.Add(Me.msktxtAddMedPhone2)
        Me.Controls.Add(Me.msktxtAddMedPhone1)
        Me.Controls.Add(Me.msktxtPhysicianFax)
        Me.Controls.Add(Me.msktxtPhysicianPhone)
        Me.Controls.Add(Me.lblAddDetPhone2)
        Me.Controls.Add(Me.txtAddDetName2)
        Me.Controls.Add(Me.lblAddDetName2)
        Me.Controls.Add(Me.lblAddDetPhone1)
        Me.Controls.Add(Me.txtAddDetName1)
        Me.Controls.Add(Me.lblAddDetName1)
        Me.Controls.Add(Me.lblAddDetContacts)
        Me.Controls.Add(Me.lblDentistFax)
        Me.Controls.Add(Me.lblDentistPhone)
        Me.Controls.Add(Me.lblDentistZip)
        Me.Controls.Add(Me.txtDentistState)
        Me.Controls.Add(Me.lblDentistState)
        Me.Controls.Add(Me.txtDentistCity)
        Me.Controls.Add(Me.lblDentistCity)
        Me.Controls.Add(Me.txtDentistAddress)
        Me.Controls.Add(Me.lblDentistAddress)
        Me.Controls.Add(Me.txtDentistName)
        Me.Controls.Add(Me.lblDentistName)
        Me.Controls.Add(Me.lblCurrentDentist)
        Me.Controls.Add(Me.lblAddMedPhone2)
        Me.Controls.Add(Me.txtAddMedName2)
        Me.Controls.Add(Me.lblAddMedName2)
        Me.Controls.Add(Me.lblAddMedPhone1)
        Me.Controls.Add(Me.txtAddMedName1)
        Me.Controls.Add(Me.lblAddMedName1)
        Me.Controls.Add(Me.lblAddMedContacts)
        Me.Controls.Add(Me.lblPhysicianFax)
        Me.Controls.Add(Me.lblPhysicianPhone)
        Me.Controls.Add(Me.lblPhysicianZip)
        Me.Controls.Add(Me.txtPhysicianState)
        Me.Controls.Add(Me.lblPhysicianState)
        Me.Controls.Add(Me.txtPhysicianCity)
        Me.Controls.Add(Me.lblPhysicianCity)
        Me.Controls.Add(Me.txtPhysicianAddress)
        Me.Controls.Add(Me.lblPhysicianAddress)
        Me.Controls.Add(Me.txtPracticeName)
        Me.Controls.Add(Me.lblPracticeName)
        Me.Controls.Add(Me.txtPhysicianName)
        Me.Controls.Add(Me.lblPhysicianName)
        Me.Controls.Add(Me.lblCurrentPhysician)
        Me.Controls.Add(Me.lblCurrentHealthInformationHeader)
        Me.Name = "CurrentHealthInformationControl"
        Me.Size = New System.Drawing.Size(580, 809)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents lblCurrentHealthInformationHeader As System.Windows.Forms.Label
    Friend WithEvents lblCurrentPhysician As System.Windows.Forms.Label
    Friend WithEvents lblPhysicianName As System.Windows.Forms.Label
    Friend WithEvents txtPhysicianName As System.Windows.Forms.TextBox
    Friend WithEvents lblPracticeName As System.Windows.Forms.Label
    Friend WithEvents txtPracticeName As System.Windows.Forms.TextBox
    Friend WithEvents lblPhysicianAddress As System.Windows.Forms.Label
    Friend WithEvents txtPhysicianAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblPhysicianCity As System.Windows.Forms.Label
    Friend WithEvents txtPhysicianCity As System.Windows.Forms.TextBox
    Friend WithEvents lblPhysicianState As System.Windows.Forms.Label
    Friend WithEvents txtPhysicianState As System.Windows.Forms.TextBox
    Friend WithEvents lblPhysicianZip As System.Windows.Forms.Label
    Friend WithEvents lblPhysicianPhone As System.Windows.Forms.Label
    Friend WithEvents lblPhysicianFax As System.Windows.Forms.Label
    Friend WithEvents lblAddMedContacts As System.Windows.Forms.Label
    Friend WithEvents lblAddMedName1 As System.Windows.Forms.Label
    Friend WithEvents txtAddMedName1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddMedPhone1 As System.Windows.Forms.Label
    Friend WithEvents lblAddMedName2 As System.Windows.Forms.Label
    Friend WithEvents txtAddMedName2 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddMedPhone2 As System.Windows.Forms.Label
    Friend WithEvents lblAddDetPhone2 As System.Windows.Forms.Label
    Friend WithEvents txtAddDetName2 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddDetName2 As System.Windows.Forms.Label
    Friend WithEvents lblAddDetPhone1 As System.Windows.Forms.Label
    Friend WithEvents txtAddDetName1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddDetName1 As System.Windows.Forms.Label
    Friend WithEvents lblAddDetContacts As System.Windows.Forms.Label
    Friend WithEvents lblDentistFax As System.Windows.Forms.Label
    Friend WithEvents lblDentistPhone As System.Windows.Forms.Label
    Friend WithEvents lblDentistZip As System.Windows.Forms.Label
    Friend WithEvents txtDentistState As System.Windows.Forms.TextBox
    Friend WithEvents lblDentistState As System.Windows.Forms.Label
    Friend WithEvents txtDentistCity As System.Windows.Forms.TextBox
    Friend WithEvents lblDentistCity As System.Windows.Forms.Label
    Friend WithEvents txtDentistAddress As System.Windows.Forms.TextBox
    Friend WithEvents lblDentistAddress As System.Windows.Forms.Label
    Friend WithEvents txtDentistName As System.Windows.Forms.TextBox
    Friend WithEvents lblDentistName As System.Windows.Forms.Label
    Friend WithEvents lblCurrentDentist As System.Windows.Forms.Label
    Friend WithEvents msktxtPhysicianPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtPhysicianFax As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtAddMedPhone1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtAddMedPhone2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtPhysicianZip As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtDentistZip As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtDentistPhone As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtDentistFax As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtAddDetPhone1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtAddDetPhone2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtAddMedPhone3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblAddMedPhone3 As System.Windows.Forms.Label
    Friend WithEvents txtAddMedName3 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddMedName3 As System.Windows.Forms.Label
    Friend WithEvents msktxtAddMedPhone4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblAddMedPhone4 As System.Windows.Forms.Label
    Friend WithEvents txtAddMedName4 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddMedName4 As System.Windows.Forms.Label
    Friend WithEvents txtDentistPracticeName As System.Windows.Forms.TextBox
    Friend WithEvents lblDentistPracticeName As System.Windows.Forms.Label
    Friend WithEvents msktxtAddOtherPhone4 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblAddOtherPhone4 As System.Windows.Forms.Label
    Friend WithEvents txtAddOtherName4 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddOtherName4 As System.Windows.Forms.Label
    Friend WithEvents msktxtAddOtherPhone3 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblAddOtherPhone3 As System.Windows.Forms.Label
    Friend WithEvents txtAddOtherName3 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddOtherName3 As System.Windows.Forms.Label
    Friend WithEvents msktxtAddOtherPhone2 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents msktxtAddOtherPhone1 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents lblAddOtherPhone2 As System.Windows.Forms.Label
    Friend WithEvents txtAddOtherName2 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddOtherName2 As System.Windows.Forms.Label
    Friend WithEvents lblAddOtherPhone1 As System.Windows.Forms.Label
    Friend WithEvents txtAddOtherName1 As System.Windows.Forms.TextBox
    Friend WithEvents lblAddOtherName1 As System.Windows.Forms.Label
    Friend WithEvents lblAddOtherContacts As System.Windows.Forms.Label
End Class
