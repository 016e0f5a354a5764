Partial Class MainForm
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(MainForm))
        '
        'ContactsPrevButton
        '
        Me.ContactsPrevButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.ContactsPrevButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ContactsPrevButton.FlatAppearance.BorderSize = 0
        Me.ContactsPrevButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.ContactsPrevButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.ContactsPrevButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ContactsPrevButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ContactsPrevButton.Location = New System.Drawing.Point(500, 36)
        Me.ContactsPrevButton.Margin = New System.Windows.Forms.Padding(1)
        Me.ContactsPrevButton.Name = "ContactsPrevButton"
        Me.ContactsPrevButton.Size = New System.Drawing.Size(54, 20)
        Me.ContactsPrevButton.TabIndex = 241
        Me.ContactsPrevButton.UseVisualStyleBackColor = False
        '
        'WhiteWizardBar5
        '
        Me.WhiteWizardBar5.BackColor = System.Drawing.Color.Transparent
        Me.WhiteWizardBar5.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WhiteWizardBar5.Dock = System.Windows.Forms.DockStyle.Top
        Me.WhiteWizardBar5.Image = My.Resources.Resources.step5
        Me.WhiteWizardBar5.Location = New System.Drawing.Point(3, 3)
        Me.WhiteWizardBar5.Margin = New System.Windows.Forms.Padding(0)
        Me.WhiteWizardBar5.Name = "WhiteWizardBar5"
        Me.WhiteWizardBar5.Size = New System.Drawing.Size(1059, 60)
        Me.WhiteWizardBar5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.WhiteWizardBar5.TabIndex = 214
        Me.WhiteWizardBar5.TabStop = False
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.BackColor = System.Drawing.Color.Transparent
        Me.Label108.Location = New System.Drawing.Point(19, 706)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(38, 13)
        Me.Label108.TabIndex = 0
        Me.Label108.Text = "Phone"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.BackColor = System.Drawing.Color.Transparent
        Me.Label109.Location = New System.Drawing.Point(19, 552)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(35, 13)
        Me.Label109.TabIndex = 0
        Me.Label109.Text = "Name"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.BackColor = System.Drawing.Color.Transparent
        Me.Label105.Location = New System.Drawing.Point(19, 417)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(105, 13)
        Me.Label105.TabIndex = 0
        Me.Label105.Text = "Email Address Friend"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.BackColor = System.Drawing.Color.Transparent
        Me.Label87.Location = New System.Drawing.Point(19, 329)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(101, 13)
        Me.Label87.TabIndex = 0
        Me.Label87.Text = "Home Phone Friend"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.BackColor = System.Drawing.Color.Transparent
        Me.Label86.Location = New System.Drawing.Point(19, 307)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(22, 13)
        Me.Label86.TabIndex = 0
        Me.Label86.Text = "Zip"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.BackColor = System.Drawing.Color.Transparent
        Me.Label85.Location = New System.Drawing.Point(19, 286)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(32, 13)
        Me.Label85.TabIndex = 0
        Me.Label85.Text = "State"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.BackColor = System.Drawing.Color.Transparent
        Me.Label84.Location = New System.Drawing.Point(19, 260)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(56, 13)
        Me.Label84.TabIndex = 0
        Me.Label84.Text = "City/Town"
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.BackColor = System.Drawing.Color.Transparent
        Me.Label73.Location = New System.Drawing.Point(19, 238)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(54, 13)
        Me.Label73.TabIndex = 0
        Me.Label73.Text = "Address 2"
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.BackColor = System.Drawing.Color.Transparent
        Me.Label63.Location = New System.Drawing.Point(19, 216)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(54, 13)
        Me.Label63.TabIndex = 0
        Me.Label63.Text = "Address 1"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.BackColor = System.Drawing.Color.Transparent
        Me.Label49.Location = New System.Drawing.Point(19, 194)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(78, 13)
        Me.Label49.TabIndex = 0
        Me.Label49.Text = "Mother's Name"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.Transparent
        Me.Label47.Location = New System.Drawing.Point(19, 172)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(75, 13)
        Me.Label47.TabIndex = 0
        Me.Label47.Text = "Father's Name"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(19, 150)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(58, 13)
        Me.Label53.TabIndex = 0
        Me.Label53.Text = "Last Name"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.BackColor = System.Drawing.Color.Transparent
        Me.Label54.Location = New System.Drawing.Point(19, 128)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(57, 13)
        Me.Label54.TabIndex = 0
        Me.Label54.Text = "First Name"
        '
        'TabPageMedicalInformation
        '
        Me.TabPageMedicalInformation.AutoScroll = True
        Me.TabPageMedicalInformation.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TabPageMedicalInformation.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPageMedicalInformation.Controls.Add(Me.MedicalNextButton)
        Me.TabPageMedicalInformation.Controls.Add(Me.ImmunizationRecordsControl1)
        Me.TabPageMedicalInformation.Controls.Add(Me.MedicalPrevButton)
        Me.TabPageMedicalInformation.Controls.Add(Me.WhiteWizardBar6)
        Me.TabPageMedicalInformation.Controls.Add(Me.PatientHealthInformationControl1)
        Me.TabPageMedicalInformation.Controls.Add(Me.InsuranceInformationControl1)
        Me.TabPageMedicalInformation.Controls.Add(Me.FamilyHistoryControl1)
        Me.TabPageMedicalInformation.Controls.Add(Me.CurrentHealthInformationControl1)
        Me.TabPageMedicalInformation.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.TabPageMedicalInformation.Location = New System.Drawing.Point(4, 19)
        Me.TabPageMedicalInformation.Name = "TabPageMedicalInformation"
        Me.TabPageMedicalInformation.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageMedicalInformation.Size = New System.Drawing.Size(598, 525)
        Me.TabPageMedicalInformation.TabIndex = 5
        Me.TabPageMedicalInformation.Text = "Medical Info"
        Me.TabPageMedicalInformation.UseVisualStyleBackColor = True
        '
        'MedicalNextButton
        '
        Me.MedicalNextButton.BackColor = System.Drawing.Color.Transparent
        Me.MedicalNextButton.BackgroundImage = My.Resources.Resources.btn_next
        Me.MedicalNextButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.MedicalNextButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MedicalNextButton.FlatAppearance.BorderSize = 0
        Me.MedicalNextButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.MedicalNextButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MedicalNextButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MedicalNextButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedicalNextButton.Location = New System.Drawing.Point(500, 12)
        Me.MedicalNextButton.Margin = New System.Windows.Forms.Padding(1)
        Me.MedicalNextButton.Name = "MedicalNextButton"
        Me.MedicalNextButton.Size = New System.Drawing.Size(54, 20)
        Me.MedicalNextButton.TabIndex = 220
        Me.MedicalNextButton.UseVisualStyleBackColor = False
        '
        'ImmunizationRecordsControl1
        '
        Me.ImmunizationRecordsControl1.BackColor = System.Drawing.SystemColors.Window
        Me.ImmunizationRecordsControl1.DTP1Date = "  .  ."
        Me.ImmunizationRecordsControl1.DTP2Date = "  .  ."
        Me.ImmunizationRecordsControl1.DTP3Date = "  .  ."
        Me.ImmunizationRecordsControl1.DTP4Date = "  .  ."
        Me.ImmunizationRecordsControl1.DTP5Date = "  .  ."
        Me.ImmunizationRecordsControl1.DTPBoosterDate = "  .  ."
        Me.ImmunizationRecordsControl1.HepatitisA1Date = "  .  ."
        Me.ImmunizationRecordsControl1.HepatitisA2Date = "  .  ."
        Me.ImmunizationRecordsControl1.HepatitisB1Date = "  .  ."
        Me.ImmunizationRecordsControl1.HepatitisB2Date = "  .  ."
        Me.ImmunizationRecordsControl1.HepatitisB3Date = "  .  ."
        Me.ImmunizationRecordsControl1.HIB1Date = "  .  ."
        Me.ImmunizationRecordsControl1.HIB2Date = "  .  ."
        Me.ImmunizationRecordsControl1.HIB3Date = "  .  ."
        Me.ImmunizationRecordsControl1.HIB4Date = "  .  ."
        Me.ImmunizationRecordsControl1.Location = New System.Drawing.Point(5, 1081)
        Me.ImmunizationRecordsControl1.MMR1Date = "  .  ."
        Me.ImmunizationRecordsControl1.MMR2Date = "  .  ."
        Me.ImmunizationRecordsControl1.Name = "ImmunizationRecordsControl1"
        Me.ImmunizationRecordsControl1.Polio1Date = "  .  ."
        Me.ImmunizationRecordsControl1.Polio2Date = "  .  ."
        Me.ImmunizationRecordsControl1.Polio3Date = "  .  ."
        Me.ImmunizationRecordsControl1.Polio4Date = "  .  ."
        Me.ImmunizationRecordsControl1.Polio5Date = "  .  ."
        Me.ImmunizationRecordsControl1.Size = New System.Drawing.Size(570, 508)
        Me.ImmunizationRecordsControl1.TabIndex = 2
        Me.ImmunizationRecordsControl1.Varicella1Date = "  .  ."
        Me.ImmunizationRecordsControl1.Varicella2Date = "  .  ."
        '
        'MedicalPrevButton
        '
        Me.MedicalPrevButton.BackColor = System.Drawing.Color.Transparent
        Me.MedicalPrevButton.BackgroundImage = CType(resources.GetObject("MedicalPrevButton.BackgroundImage"), System.Drawing.Image)
        Me.MedicalPrevButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.MedicalPrevButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.MedicalPrevButton.FlatAppearance.BorderSize = 0
        Me.MedicalPrevButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.MedicalPrevButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.MedicalPrevButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.MedicalPrevButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MedicalPrevButton.Location = New System.Drawing.Point(500, 36)
        Me.MedicalPrevButton.Margin = New System.Windows.Forms.Padding(0)
        Me.MedicalPrevButton.Name = "MedicalPrevButton"
        Me.MedicalPrevButton.Size = New System.Drawing.Size(54, 20)
        Me.MedicalPrevButton.TabIndex = 217
        Me.MedicalPrevButton.UseVisualStyleBackColor = False
        '
        'WhiteWizardBar6
        '
        Me.WhiteWizardBar6.BackColor = System.Drawing.Color.Transparent
        Me.WhiteWizardBar6.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WhiteWizardBar6.Dock = System.Windows.Forms.DockStyle.Top
        Me.WhiteWizardBar6.Image = My.Resources.Resources.step6
        Me.WhiteWizardBar6.Location = New System.Drawing.Point(3, 3)
        Me.WhiteWizardBar6.Margin = New System.Windows.Forms.Padding(0)
        Me.WhiteWizardBar6.Name = "WhiteWizardBar6"
        Me.WhiteWizardBar6.Size = New System.Drawing.Size(575, 60)
        Me.WhiteWizardBar6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.WhiteWizardBar6.TabIndex = 110
        Me.WhiteWizardBar6.TabStop = False
        '
        'PatientHealthInformationControl1
        '
        Me.PatientHealthInformationControl1.BackColor = System.Drawing.SystemColors.Window
        Me.PatientHealthInformationControl1.BloodPreasureDate1 = "  .  ."
        Me.PatientHealthInformationControl1.BloodPreasureDate10 = "  .  ."
        Me.PatientHealthInformationControl1.BloodPreasureDate2 = "  .  ."
        Me.PatientHealthInformationControl1.BloodPreasureDate3 = "  .  ."
        Me.PatientHealthInformationControl1.BloodPreasureDate4 = "  .  ."
        Me.PatientHealthInformationControl1.BloodPreasureDate5 = "  .  ."
        Me.PatientHealthInformationControl1.BloodPreasureDate6 = "  .  ."
        Me.PatientHealthInformationControl1.BloodPreasureDate7 = "  .  ."
        Me.PatientHealthInformationControl1.BloodPreasureDate8 = "  .  ."
        Me.PatientHealthInformationControl1.BloodPreasureDate9 = "  .  ."
        Me.PatientHealthInformationControl1.BloodPreasureReadingA1 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingA10 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingA2 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingA3 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingA4 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingA5 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingA6 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingA7 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingA8 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingA9 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingB1 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingB10 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingB2 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingB3 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingB4 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingB5 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingB6 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingB7 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingB8 = ""
        Me.PatientHealthInformationControl1.BloodPreasureReadingB9 = ""
        Me.PatientHealthInformationControl1.BloodSugarDate1 = "  .  ."
        Me.PatientHealthInformationControl1.BloodSugarDate10 = "  .  ."
        Me.PatientHealthInformationControl1.BloodSugarDate2 = "  .  ."
        Me.PatientHealthInformationControl1.BloodSugarDate3 = "  .  ."
        Me.PatientHealthInformationControl1.BloodSugarDate4 = "  .  ."
        Me.PatientHealthInformationControl1.BloodSugarDate5 = "  .  ."
        Me.PatientHealthInformationControl1.BloodSugarDate6 = "  .  ."
        Me.PatientHealthInformationControl1.BloodSugarDate7 = "  .  ."
        Me.PatientHealthInformationControl1.BloodSugarDate8 = "  .  ."
        Me.PatientHealthInformationControl1.BloodSugarDate9 = "  .  ."
        Me.PatientHealthInformationControl1.BloodSugarReading1 = ""
        Me.PatientHealthInformationControl1.BloodSugarReading10 = ""
        Me.PatientHealthInformationControl1.BloodSugarReading2 = ""
        Me.PatientHealthInformationControl1.BloodSugarReading3 = ""
        Me.PatientHealthInformationControl1.BloodSugarReading4 = ""
        Me.PatientHealthInformationControl1.BloodSugarReading5 = ""
        Me.PatientHealthInformationControl1.BloodSugarReading6 = ""
        Me.PatientHealthInformationControl1.BloodSugarReading7 = ""
        Me.PatientHealthInformationControl1.BloodSugarReading8 = ""
        Me.PatientHealthInformationControl1.BloodSugarReading9 = ""
        Me.PatientHealthInformationControl1.BloodType = ""
        Me.PatientHealthInformationControl1.CholesterolDate1 = "  .  ."
        Me.PatientHealthInformationControl1.CholesterolDate10 = "  .  ."
        Me.PatientHealthInformationControl1.CholesterolDate2 = "  .  ."
        Me.PatientHealthInformationControl1.CholesterolDate3 = "  .  ."
        Me.PatientHealthInformationControl1.CholesterolDate4 = "  .  ."
        Me.PatientHealthInformationControl1.CholesterolDate5 = "  .  ."
        Me.PatientHealthInformationControl1.CholesterolDate6 = "  .  ."
        Me.PatientHealthInformationControl1.CholesterolDate7 = "  .  ."
        Me.PatientHealthInformationControl1.CholesterolDate8 = "  .  ."
        Me.PatientHealthInformationControl1.CholesterolDate9 = "  .  ."
        Me.PatientHealthInformationControl1.CholesterolHDL1 = ""
        Me.PatientHealthInformationControl1.CholesterolHDL10 = ""
        Me.PatientHealthInformationControl1.CholesterolHDL2 = ""
        Me.PatientHealthInformationControl1.CholesterolHDL3 = ""
        Me.PatientHealthInformationControl1.CholesterolHDL4 = ""
        Me.PatientHealthInformationControl1.CholesterolHDL5 = ""
        Me.PatientHealthInformationControl1.CholesterolHDL6 = ""
        Me.PatientHealthInformationControl1.CholesterolHDL7 = ""
        Me.PatientHealthInformationControl1.CholesterolHDL8 = ""
        Me.PatientHealthInformationControl1.CholesterolHDL9 = ""
        Me.PatientHealthInformationControl1.CholesterolLDL1 = ""
        Me.PatientHealthInformationControl1.CholesterolLDL10 = ""
        Me.PatientHealthInformationControl1.CholesterolLDL2 = ""
        Me.PatientHealthInformationControl1.CholesterolLDL3 = ""
        Me.PatientHealthInformationControl1.CholesterolLDL4 = ""
        Me.PatientHealthInformationControl1.CholesterolLDL5 = ""
        Me.PatientHealthInformationControl1.CholesterolLDL6 = ""
        Me.PatientHealthInformationControl1.CholesterolLDL7 = ""
        Me.PatientHealthInformationControl1.CholesterolLDL8 = ""
        Me.PatientHealthInformationControl1.CholesterolLDL9 = ""
        Me.PatientHealthInformationControl1.ComplaintsAffect = ""
        Me.PatientHealthInformationControl1.CurrentPainAches = False
        Me.PatientHealthInformationControl1.CurrentPainBurning = False
        Me.PatientHealthInformationControl1.CurrentPainDull = False
        Me.PatientHealthInformationControl1.CurrentPainGrippingConstricting = False
        Me.PatientHealthInformationControl1.CurrentPainNumbness = False
        Me.PatientHealthInformationControl1.CurrentPainSharpDull = False
        Me.PatientHealthInformationControl1.CurrentPainSharpShooting = False
        Me.PatientHealthInformationControl1.CurrentPainShooting = False
        Me.PatientHealthInformationControl1.CurrentPainSoreness = False
        Me.PatientHealthInformationControl1.CurrentPainThrobbingGnawing = False
        Me.PatientHealthInformationControl1.CurrentPainTingling = False
        Me.PatientHealthInformationControl1.CurrentPainWeakness = False
        Me.PatientHealthInformationControl1.DescribeHowProblemBegan = ""
        Me.PatientHealthInformationControl1.DoYouWork = False
        Me.PatientHealthInformationControl1.Location = New System.Drawing.Point(6, 2008)
        Me.PatientHealthInformationControl1.MajorComplaints = ""
        Me.PatientHealthInformationControl1.MajorComplaints3 = ""
        Me.PatientHealthInformationControl1.Name = "PatientHealthInformationControl1"
        Me.PatientHealthInformationControl1.PastAbdominalPain = False
        Me.PatientHealthInformationControl1.PastAngina = False
        Me.PatientHealthInformationControl1.PastArthritis = False
        Me.PatientHealthInformationControl1.PastAsthma = False
        Me.PatientHealthInformationControl1.PastBladderInfection = False
        Me.PatientHealthInformationControl1.PastBloodDisorder = False
        Me.PatientHealthInformationControl1.PastCancer = False
        Me.PatientHealthInformationControl1.PastChestPain = False
        Me.PatientHealthInformationControl1.PastChronicCough = False
        Me.PatientHealthInformationControl1.PastChronicSinusitis = False
        Me.PatientHealthInformationControl1.PastColitis = False
        Me.PatientHealthInformationControl1.PastConvulsions = False
        Me.PatientHealthInformationControl1.PastDepression = False
        Me.PatientHealthInformationControl1.PastDiabetes = False
        Me.PatientHealthInformationControl1.PastDifficultySwallowing = False
        Me.PatientHealthInformationControl1.PastDizziness = False
        Me.PatientHealthInformationControl1.PastEmphysema = False
        Me.PatientHealthInformationControl1.PastExcessiveThirst = False
        Me.PatientHealthInformationControl1.PastFainting = False
        Me.PatientHealthInformationControl1.PastFrequentUrination = False
        Me.PatientHealthInformationControl1.PastGeneralFatigue = False
        Me.PatientHealthInformationControl1.PastHandPain = False
        Me.PatientHealthInformationControl1.PastHeadache = False
        Me.PatientHealthInformationControl1.PastHeartAttack = False
        Me.PatientHealthInformationControl1.PastHighBloodPressure = False
        Me.PatientHealthInformationControl1.PastJawPain = False
        Me.PatientHealthInformationControl1.PastLossOfAppetite = False
        Me.PatientHealthInformationControl1.PastLowBackPain = False
        Me.PatientHealthInformationControl1.PastMiddleBackPain = False
        Me.PatientHealthInformationControl1.PastNeckPain = False
        Me.PatientHealthInformationControl1.PastPainfulUrination = False
        Me.PatientHealthInformationControl1.PastPainInAnkle = False
        Me.PatientHealthInformationControl1.PastPainInLowerLeg = False
        Me.PatientHealthInformationControl1.PastPainInUpperArms = False
        Me.PatientHealthInformationControl1.PastPainInUpperLeg = False
        Me.PatientHealthInformationControl1.PastRapidHeartBeat = False
        Me.PatientHealthInformationControl1.PastShoulderPain = False
        Me.PatientHealthInformationControl1.PastStroke = False
        Me.PatientHealthInformationControl1.PastSwelling = False
        Me.PatientHealthInformationControl1.PastTinnitus = False
        Me.PatientHealthInformationControl1.PastUlcer = False
        Me.PatientHealthInformationControl1.PatientsInitials = ""
        Me.PatientHealthInformationControl1.PresentAbdominalPain = False
        Me.PatientHealthInformationControl1.PresentAngina = False
        Me.PatientHealthInformationControl1.PresentArthritis = False
        Me.PatientHealthInformationControl1.PresentAsthma = False
        Me.PatientHealthInformationControl1.PresentBladderInfection = False
        Me.PatientHealthInformationControl1.PresentBloodDisorder = False
        Me.PatientHealthInformationControl1.PresentCancer = False
        Me.PatientHealthInformationControl1.PresentChestPain = False
        Me.PatientHealthInformationControl1.PresentChronicCough = False
        Me.PatientHealthInformationControl1.PresentChronicSinusitis = False
        Me.PatientHealthInformationControl1.PresentColitis = False
        Me.PatientHealthInformationControl1.PresentConvulsions = False
        Me.PatientHealthInformationControl1.PresentDepression = False
        Me.PatientHealthInformationControl1.PresentDiabetes = False
        Me.PatientHealthInformationControl1.PresentDifficultySwallowing = False
        Me.PatientHealthInformationControl1.PresentDizziness = False
        Me.PatientHealthInformationControl1.PresentEmphysema = False
        Me.PatientHealthInformationControl1.PresentExcessiveThirst = False
        Me.PatientHealthInformationControl1.PresentFainting = False
        Me.PatientHealthInformationControl1.PresentFrequentUrination = False
        Me.PatientHealthInformationControl1.PresentGeneralFatigue = False
        Me.PatientHealthInformationControl1.PresentHandPain = False
        Me.PatientHealthInformationControl1.PresentHeadache = False
        Me.PatientHealthInformationControl1.PresentHeartAttack = False
        Me.PatientHealthInformationControl1.PresentHighBloodPressure = False
        Me.PatientHealthInformationControl1.PresentJawPain = False
        Me.PatientHealthInformationControl1.PresentLossOfAppetite = False
        Me.PatientHealthInformationControl1.PresentLowBackPain = False
        Me.PatientHealthInformationControl1.PresentMiddleBackPain = False
        Me.PatientHealthInformationControl1.PresentNeckPain = False
        Me.PatientHealthInformationControl1.PresentPainfulUrination = False
        Me.PatientHealthInformationControl1.PresentPainInAnkle = False
        Me.PatientHealthInformationControl1.PresentPainInLowerLeg = False
        Me.PatientHealthInformationControl1.PresentPainInUpperArms = False
        Me.PatientHealthInformationControl1.PresentPainInUpperLeg = False
        Me.PatientHealthInformationControl1.PresentRapidHeartBeat = False
        Me.PatientHealthInformationControl1.PresentShoulderPain = False
        Me.PatientHealthInformationControl1.PresentStroke = False
        Me.PatientHealthInformationControl1.PresentSwelling = False
        Me.PatientHealthInformationControl1.PresentTinnitus = False
        Me.PatientHealthInformationControl1.PresentUlcer = False
        Me.PatientHealthInformationControl1.ProblemBegan = ""
        Me.PatientHealthInformationControl1.ProblemBetterInactivity = False
        Me.PatientHealthInformationControl1.ProblemBetterLyingDown = False
        Me.PatientHealthInformationControl1.ProblemBetterMovementExercise = False
        Me.PatientHealthInformationControl1.ProblemBetterNothing = False
        Me.PatientHealthInformationControl1.ProblemBetterOther = False
        Me.PatientHealthInformationControl1.ProblemBetterOtherDescription = ""
        Me.PatientHealthInformationControl1.ProblemBetterSitting = False
        Me.PatientHealthInformationControl1.ProblemBetterStanding = False
        Me.PatientHealthInformationControl1.ProblemBetterWalking = False
        Me.PatientHealthInformationControl1.ProblemWorseInactivity = False
        Me.PatientHealthInformationControl1.ProblemWorseLyingDown = False
        Me.PatientHealthInformationControl1.ProblemWorseMovementExercise = False
        Me.PatientHealthInformationControl1.ProblemWorseNothing = False
        Me.PatientHealthInformationControl1.ProblemWorseOther = False
        Me.PatientHealthInformationControl1.ProblemWorseOtherDescription = ""
        Me.PatientHealthInformationControl1.ProblemWorseSitting = False
        Me.PatientHealthInformationControl1.ProblemWorseStanding = False
        Me.PatientHealthInformationControl1.ProblemWorseWalking = False
        Me.PatientHealthInformationControl1.PSADate1 = "  .  ."
        Me.PatientHealthInformationControl1.PSADate10 = "  .  ."
        Me.PatientHealthInformationControl1.PSADate2 = "  .  ."
        Me.PatientHealthInformationControl1.PSADate3 = "  .  ."
        Me.PatientHealthInformationControl1.PSADate4 = "  .  ."
        Me.PatientHealthInformationControl1.PSADate5 = "  .  ."
        Me.PatientHealthInformationControl1.PSADate6 = "  .  ."
        Me.PatientHealthInformationControl1.PSADate7 = "  .  ."
        Me.PatientHealthInformationControl1.PSADate8 = "  .  ."
        Me.PatientHealthInformationControl1.PSADate9 = "  .  ."
        Me.PatientHealthInformationControl1.PSAReading1 = ""
        Me.PatientHealthInformationControl1.PSAReading10 = ""
        Me.PatientHealthInformationControl1.PSAReading2 = ""
        Me.PatientHealthInformationControl1.PSAReading3 = ""
        Me.PatientHealthInformationControl1.PSAReading4 = ""
        Me.PatientHealthInformationControl1.PSAReading5 = ""
        Me.PatientHealthInformationControl1.PSAReading6 = ""
        Me.PatientHealthInformationControl1.PSAReading7 = ""
        Me.PatientHealthInformationControl1.PSAReading8 = ""
        Me.PatientHealthInformationControl1.PSAReading9 = ""
        Me.PatientHealthInformationControl1.Size = New System.Drawing.Size(570, 3146)
        Me.PatientHealthInformationControl1.TabIndex = 4
        Me.PatientHealthInformationControl1.TreatedPreviouslyByChiropractor = False
        Me.PatientHealthInformationControl1.TreatedPreviouslyByMD = False
        Me.PatientHealthInformationControl1.TreatedPreviouslyByOccupationalTherapist = False
        Me.PatientHealthInformationControl1.TreatedPreviouslyByOther = False
        Me.PatientHealthInformationControl1.TreatedPreviouslyByOtherDescription = ""
        Me.PatientHealthInformationControl1.TreatedPreviouslyByPhysicalTherapist = False
        Me.PatientHealthInformationControl1.TreatedPreviouslyForSameCondition = False
        Me.PatientHealthInformationControl1.TreatementReceivedOther = False
        Me.PatientHealthInformationControl1.TreatementReceivedOtherDescription = ""
        Me.PatientHealthInformationControl1.TreatmentReceivedAcupuncture = False
        Me.PatientHealthInformationControl1.TreatmentReceivedChiropractic = False
        Me.PatientHealthInformationControl1.TreatmentReceivedMedicine = False
        Me.PatientHealthInformationControl1.TreatmentReceivedOccupationalTherapy = False
        Me.PatientHealthInformationControl1.TreatmentReceivedPhysicalTherapy = False
        Me.PatientHealthInformationControl1.TreatmentReceivedSpinalInjections = False
        Me.PatientHealthInformationControl1.TreatmentReceivedSurgery = False
        Me.PatientHealthInformationControl1.TreatmentReceivedXRay = False
        Me.PatientHealthInformationControl1.Treatments = ""
        Me.PatientHealthInformationControl1.WorkType = ""
        '
        'InsuranceInformationControl1
        '
        Me.InsuranceInformationControl1.Address = ""
        Me.InsuranceInformationControl1.BackColor = System.Drawing.SystemColors.Window
        Me.InsuranceInformationControl1.InsuranceCompany = ""
        Me.InsuranceInformationControl1.InsuredName = ""
        Me.InsuranceInformationControl1.Location = New System.Drawing.Point(0, 1617)
        Me.InsuranceInformationControl1.Name = "InsuranceInformationControl1"
        Me.InsuranceInformationControl1.Phone = "(   )    -"
        Me.InsuranceInformationControl1.Policy = ""
        Me.InsuranceInformationControl1.PolicyGroup = ""
        Me.InsuranceInformationControl1.RelationshipToInsured = ""
        Me.InsuranceInformationControl1.SIAddress = ""
        Me.InsuranceInformationControl1.SIInsuranceCompany = ""
        Me.InsuranceInformationControl1.SIInsuredName = ""
        Me.InsuranceInformationControl1.SIPhone = "(   )    -"
        Me.InsuranceInformationControl1.SIPolicy = ""
        Me.InsuranceInformationControl1.SIPolicyGroup = ""
        Me.InsuranceInformationControl1.SISSN = "   -  -"
        Me.InsuranceInformationControl1.Size = New System.Drawing.Size(570, 389)
        Me.InsuranceInformationControl1.SSN = "   -  -"
        Me.InsuranceInformationControl1.TabIndex = 3
        '
        'FamilyHistoryControl1
        '
        Me.FamilyHistoryControl1.BackColor = System.Drawing.SystemColors.Window
        Me.FamilyHistoryControl1.BrotherBackFlag = False
        Me.FamilyHistoryControl1.BrotherCancerFlag = False
        Me.FamilyHistoryControl1.BrotherDiabetesFlag = False
        Me.FamilyHistoryControl1.BrotherHeartFlag = False
        Me.FamilyHistoryControl1.BrotherKidneyFlag = False
        Me.FamilyHistoryControl1.BrotherOtherConditions = ""
        Me.FamilyHistoryControl1.BrotherOtherFlag = False
        Me.FamilyHistoryControl1.FatherBackFlag = False
        Me.FamilyHistoryControl1.FatherCancerFlag = False
        Me.FamilyHistoryControl1.FatherDiabetesFlag = False
        Me.FamilyHistoryControl1.FatherHeartFlag = False
        Me.FamilyHistoryControl1.FatherKidneyFlag = False
        Me.FamilyHistoryControl1.FatherOtherConditions = ""
        Me.FamilyHistoryControl1.FatherOtherFlag = False
        Me.FamilyHistoryControl1.Location = New System.Drawing.Point(5, 848)
        Me.FamilyHistoryControl1.MotherBackFlag = False
        Me.FamilyHistoryControl1.MotherCancerFlag = False
        Me.FamilyHistoryControl1.MotherDiabetesFlag = False
        Me.FamilyHistoryControl1.MotherHeartFlag = False
        Me.FamilyHistoryControl1.MotherKidneyFlag = False
        Me.FamilyHistoryControl1.MotherOtherConditions = ""
        Me.FamilyHistoryControl1.MotherOtherFlag = False
        Me.FamilyHistoryControl1.Name = "FamilyHistoryControl1"
        Me.FamilyHistoryControl1.SisterBackFlag = False
        Me.FamilyHistoryControl1.SisterCancerFlag = False
        Me.FamilyHistoryControl1.SisterDiabetesFlag = False
        Me.FamilyHistoryControl1.SisterHeartFlag = False
        Me.FamilyHistoryControl1.SisterKidneyFlag = False
        Me.FamilyHistoryControl1.SisterOtherConditions = ""
        Me.FamilyHistoryControl1.SisterOtherFlag = False
        Me.FamilyHistoryControl1.Size = New System.Drawing.Size(570, 207)
        Me.FamilyHistoryControl1.TabIndex = 1
        '
        'CurrentHealthInformationControl1
        '
        Me.CurrentHealthInformationControl1.AddDetName1 = ""
        Me.CurrentHealthInformationControl1.AddDetName2 = ""
        Me.CurrentHealthInformationControl1.AddDetPhone1 = "(   )    -"
        Me.CurrentHealthInformationControl1.AddDetPhone2 = "(   )    -"
        Me.CurrentHealthInformationControl1.AddMedName1 = ""
        Me.CurrentHealthInformationControl1.AddMedName2 = ""
        Me.CurrentHealthInformationControl1.AddMedName3 = ""
        Me.CurrentHealthInformationControl1.AddMedName4 = ""
        Me.CurrentHealthInformationControl1.AddMedPhone1 = "(   )    -"
        Me.CurrentHealthInformationControl1.AddMedPhone2 = "(   )    -"
        Me.CurrentHealthInformationControl1.AddMedPhone3 = "(   )    -"
        Me.CurrentHealthInformationControl1.AddMedPhone4 = "(   )    -"
        Me.CurrentHealthInformationControl1.AddOtherName1 = ""
        Me.CurrentHealthInformationControl1.AddOtherName2 = ""
        Me.CurrentHealthInformationControl1.AddOtherName3 = ""
        Me.CurrentHealthInformationControl1.AddOtherName4 = ""
        Me.CurrentHealthInformationControl1.AddOtherPhone1 = "(   )    -"
        Me.CurrentHealthInformationControl1.AddOtherPhone2 = "(   )    -"
        Me.CurrentHealthInformationControl1.AddOtherPhone3 = "(   )    -"
        Me.CurrentHealthInformationControl1.AddOtherPhone4 = "(   )    -"
        Me.CurrentHealthInformationControl1.BackColor = System.Drawing.Color.Transparent
        Me.CurrentHealthInformationControl1.DentistAddress = ""
        Me.CurrentHealthInformationControl1.DentistCity = ""
        Me.CurrentHealthInformationControl1.DentistFax = "(   )    -"
        Me.CurrentHealthInformationControl1.DentistName = ""
        Me.CurrentHealthInformationControl1.DentistPhone = "(   )    -"
        Me.CurrentHealthInformationControl1.DentistPracticeName = ""
        Me.CurrentHealthInformationControl1.DentistState = ""
        Me.CurrentHealthInformationControl1.DentistZip = "     -"
        Me.CurrentHealthInformationControl1.Location = New System.Drawing.Point(-5, 18)
        Me.CurrentHealthInformationControl1.Name = "CurrentHealthInformationControl1"
        Me.CurrentHealthInformationControl1.PhysicianAddress = ""
        Me.CurrentHealthInformationControl1.PhysicianCity = ""
        Me.CurrentHealthInformationControl1.PhysicianFax = "(   )    -"
        Me.CurrentHealthInformationControl1.PhysicianName = ""
        Me.CurrentHealthInformationControl1.PhysicianPhone = "(   )    -"
        Me.CurrentHealthInformationControl1.PhysicianState = ""
        Me.CurrentHealthInformationControl1.PhysicianZip = "     -"
        Me.CurrentHealthInformationControl1.PracticeName = ""
        Me.CurrentHealthInformationControl1.Size = New System.Drawing.Size(570, 802)
        Me.CurrentHealthInformationControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TabPage1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage1.Controls.Add(Me.btnVideoXls)
        Me.TabPage1.Controls.Add(Me.VideoTabNextButton)
        Me.TabPage1.Controls.Add(Me.VideoTabPrevButton)
        Me.TabPage1.Controls.Add(Me.WhiteWizardBar7)
        Me.TabPage1.Controls.Add(Me.btnDetailsView2)
        Me.TabPage1.Controls.Add(Me.btnIconView2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.VideosTabDeleteFile)
        Me.TabPage1.Controls.Add(Me.VideosTabFileList)
        Me.TabPage1.Controls.Add(Me.VideosTabUpload)
        Me.TabPage1.Location = New System.Drawing.Point(4, 19)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(598, 525)
        Me.TabPage1.TabIndex = 6
        Me.TabPage1.Text = "Video"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'btnVideoXls
        '
        Me.btnVideoXls.BackgroundImage = My.Resources.Resources.xls
        Me.btnVideoXls.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnVideoXls.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnVideoXls.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnVideoXls.FlatAppearance.BorderSize = 0
        Me.btnVideoXls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnVideoXls.Location = New System.Drawing.Point(528, 476)
        Me.btnVideoXls.Margin = New System.Windows.Forms.Padding(0)
        Me.btnVideoXls.Name = "btnVideoXls"
        Me.btnVideoXls.Size = New System.Drawing.Size(26, 24)
        Me.btnVideoXls.TabIndex = 0
        Me.btnVideoXls.UseVisualStyleBackColor = True
        '
        'VideoTabNextButton
        '
        Me.VideoTabNextButton.BackColor = System.Drawing.Color.Transparent
        Me.VideoTabNextButton.BackgroundImage = My.Resources.Resources.btn_next
        Me.VideoTabNextButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.VideoTabNextButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VideoTabNextButton.FlatAppearance.BorderSize = 0
        Me.VideoTabNextButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.VideoTabNextButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.VideoTabNextButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideoTabNextButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoTabNextButton.Location = New System.Drawing.Point(500, 12)
        Me.VideoTabNextButton.Margin = New System.Windows.Forms.Padding(1)
        Me.VideoTabNextButton.Name = "VideoTabNextButton"
        Me.VideoTabNextButton.Size = New System.Drawing.Size(54, 20)
        Me.VideoTabNextButton.TabIndex = 1
        Me.VideoTabNextButton.UseVisualStyleBackColor = False
        '
        'VideoTabPrevButton
        '
        Me.VideoTabPrevButton.BackColor = System.Drawing.Color.Transparent
        Me.VideoTabPrevButton.BackgroundImage = CType(resources.GetObject("VideoTabPrevButton.BackgroundImage"), System.Drawing.Image)
        Me.VideoTabPrevButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.VideoTabPrevButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.VideoTabPrevButton.FlatAppearance.BorderSize = 0
        Me.VideoTabPrevButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.VideoTabPrevButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.VideoTabPrevButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideoTabPrevButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VideoTabPrevButton.Location = New System.Drawing.Point(500, 36)
        Me.VideoTabPrevButton.Margin = New System.Windows.Forms.Padding(0)
        Me.VideoTabPrevButton.Name = "VideoTabPrevButton"
        Me.VideoTabPrevButton.Size = New System.Drawing.Size(54, 20)
        Me.VideoTabPrevButton.TabIndex = 2
        Me.VideoTabPrevButton.UseVisualStyleBackColor = False
        '
        'WhiteWizardBar7
        '
        Me.WhiteWizardBar7.BackColor = System.Drawing.Color.Transparent
        Me.WhiteWizardBar7.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WhiteWizardBar7.Dock = System.Windows.Forms.DockStyle.Top
        Me.WhiteWizardBar7.Image = My.Resources.Resources.step7
        Me.WhiteWizardBar7.Location = New System.Drawing.Point(3, 3)
        Me.WhiteWizardBar7.Margin = New System.Windows.Forms.Padding(0)
        Me.WhiteWizardBar7.Name = "WhiteWizardBar7"
        Me.WhiteWizardBar7.Size = New System.Drawing.Size(592, 60)
        Me.WhiteWizardBar7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.WhiteWizardBar7.TabIndex = 215
        Me.WhiteWizardBar7.TabStop = False
        '
        'btnDetailsView2
        '
        Me.btnDetailsView2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnDetailsView2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetailsView2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnDetailsView2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDetailsView2.Image = CType(resources.GetObject("btnDetailsView2.Image"), System.Drawing.Image)
        Me.btnDetailsView2.Location = New System.Drawing.Point(55, 476)
        Me.btnDetailsView2.Name = "btnDetailsView2"
        Me.btnDetailsView2.Size = New System.Drawing.Size(24, 22)
        Me.btnDetailsView2.TabIndex = 5
        Me.RaceToolTip.SetToolTip(Me.btnDetailsView2, "Show Detailed View")
        Me.btnDetailsView2.UseVisualStyleBackColor = False
        '
        'btnIconView2
        '
        Me.btnIconView2.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnIconView2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnIconView2.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnIconView2.FlatAppearance.BorderSize = 0
        Me.btnIconView2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIconView2.Image = CType(resources.GetObject("btnIconView2.Image"), System.Drawing.Image)
        Me.btnIconView2.Location = New System.Drawing.Point(23, 476)
        Me.btnIconView2.Name = "btnIconView2"
        Me.btnIconView2.Size = New System.Drawing.Size(24, 22)
        Me.btnIconView2.TabIndex = 4
        Me.RaceToolTip.SetToolTip(Me.btnIconView2, "Show Items As Icons")
        Me.btnIconView2.UseVisualStyleBackColor = False
        '
        'Button1
        '
        Me.Button1.AutoSize = True
        Me.Button1.BackColor = System.Drawing.SystemColors.ControlLight
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.Location = New System.Drawing.Point(113, 477)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(120, 25)
        Me.Button1.TabIndex = 6
        Me.Button1.Text = "View Video"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'VideosTabDeleteFile
        '
        Me.VideosTabDeleteFile.AutoSize = True
        Me.VideosTabDeleteFile.BackColor = System.Drawing.SystemColors.ControlLight
        Me.VideosTabDeleteFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideosTabDeleteFile.Location = New System.Drawing.Point(365, 477)
        Me.VideosTabDeleteFile.Name = "VideosTabDeleteFile"
        Me.VideosTabDeleteFile.Size = New System.Drawing.Size(120, 25)
        Me.VideosTabDeleteFile.TabIndex = 8
        Me.VideosTabDeleteFile.Text = "Remove File.."
        Me.VideosTabDeleteFile.UseVisualStyleBackColor = False
        '
        'VideosTabFileList
        '
        Me.VideosTabFileList.AllowDrop = True
        Me.VideosTabFileList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader5, Me.ColumnHeader6, Me.ColumnHeader7, Me.ColumnHeader8})
        Me.VideosTabFileList.FullRowSelect = True
        Me.VideosTabFileList.GridLines = True
        Me.VideosTabFileList.LargeImageList = Me.ikonos
        Me.VideosTabFileList.Location = New System.Drawing.Point(8, 72)
        Me.VideosTabFileList.MultiSelect = False
        Me.VideosTabFileList.Name = "VideosTabFileList"
        Me.VideosTabFileList.ShowGroups = False
        Me.VideosTabFileList.Size = New System.Drawing.Size(584, 388)
        Me.VideosTabFileList.TabIndex = 3
        Me.VideosTabFileList.UseCompatibleStateImageBehavior = False
        Me.VideosTabFileList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader5
        '
        Me.ColumnHeader5.Text = "Name"
        Me.ColumnHeader5.Width = 241
        '
        'ColumnHeader6
        '
        Me.ColumnHeader6.Text = "Size"
        Me.ColumnHeader6.Width = 86
        '
        'ColumnHeader7
        '
        Me.ColumnHeader7.Text = "Type"
        Me.ColumnHeader7.Width = 117
        '
        'ColumnHeader8
        '
        Me.ColumnHeader8.Text = "Date"
        Me.ColumnHeader8.Width = 111
        '
        'ikonos
        '
        Me.ikonos.ImageStream = CType(resources.GetObject("ikonos.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ikonos.TransparentColor = System.Drawing.Color.Transparent
        Me.ikonos.Images.SetKeyName(0, "aac")
        Me.ikonos.Images.SetKeyName(1, "aif")
        Me.ikonos.Images.SetKeyName(2, "avi")
        Me.ikonos.Images.SetKeyName(3, "bmp")
        Me.ikonos.Images.SetKeyName(4, "doc")
        Me.ikonos.Images.SetKeyName(5, "exe")
        Me.ikonos.Images.SetKeyName(6, "genericBlue")
        Me.ikonos.Images.SetKeyName(7, "genericGray")
        Me.ikonos.Images.SetKeyName(8, "genericOrange")
        Me.ikonos.Images.SetKeyName(9, "genericRed")
        Me.ikonos.Images.SetKeyName(10, "genericTurquesa")
        Me.ikonos.Images.SetKeyName(11, "gif")
        Me.ikonos.Images.SetKeyName(12, "help")
        Me.ikonos.Images.SetKeyName(13, "jpg")
        Me.ikonos.Images.SetKeyName(14, "mov")
        Me.ikonos.Images.SetKeyName(15, "mp2")
        Me.ikonos.Images.SetKeyName(16, "mp3")
        Me.ikonos.Images.SetKeyName(17, "mp4")
        Me.ikonos.Images.SetKeyName(18, "mpg")
        Me.ikonos.Images.SetKeyName(19, "pdf")
        Me.ikonos.Images.SetKeyName(20, "php")
        Me.ikonos.Images.SetKeyName(21, "pic")
        Me.ikonos.Images.SetKeyName(22, "png")
        Me.ikonos.Images.SetKeyName(23, "pps")
        Me.ikonos.Images.SetKeyName(24, "ppt")
        Me.ikonos.Images.SetKeyName(25, "rar")
        Me.ikonos.Images.SetKeyName(26, "rtf")
        Me.ikonos.Images.SetKeyName(27, "tif")
        Me.ikonos.Images.SetKeyName(28, "ttf")
        Me.ikonos.Images.SetKeyName(29, "txt")
        Me.ikonos.Images.SetKeyName(30, "warning")
        Me.ikonos.Images.SetKeyName(31, "wav")
        Me.ikonos.Images.SetKeyName(32, "xls")
        Me.ikonos.Images.SetKeyName(33, "zip")
        '
        'VideosTabUpload
        '
        Me.VideosTabUpload.AutoSize = True
        Me.VideosTabUpload.BackColor = System.Drawing.SystemColors.ControlLight
        Me.VideosTabUpload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.VideosTabUpload.Location = New System.Drawing.Point(239, 477)
        Me.VideosTabUpload.Name = "VideosTabUpload"
        Me.VideosTabUpload.Size = New System.Drawing.Size(120, 25)
        Me.VideosTabUpload.TabIndex = 7
        Me.VideosTabUpload.Text = "Add Video.."
        Me.VideosTabUpload.UseVisualStyleBackColor = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.TabPage2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.TabPage2.Controls.Add(Me.btnDocsXls)
        Me.TabPage2.Controls.Add(Me.DocsTabPrevButton)
        Me.TabPage2.Controls.Add(Me.WhiteWizardBar8)
        Me.TabPage2.Controls.Add(Me.btnDetailsView)
        Me.TabPage2.Controls.Add(Me.btnIconView)
        Me.TabPage2.Controls.Add(Me.Label152)
        Me.TabPage2.Controls.Add(Me.DocumentsTabDeleteFile)
        Me.TabPage2.Controls.Add(Me.DocumentsTabRead)
        Me.TabPage2.Controls.Add(Me.DocumentsTabUpload)
        Me.TabPage2.Controls.Add(Me.DocumentsTabFileList)
        Me.TabPage2.Location = New System.Drawing.Point(4, 19)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(598, 525)
        Me.TabPage2.TabIndex = 7
        Me.TabPage2.Text = "Docs"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'btnDocsXls
        '
        Me.btnDocsXls.BackgroundImage = My.Resources.Resources.xls
        Me.btnDocsXls.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.btnDocsXls.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDocsXls.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.btnDocsXls.FlatAppearance.BorderSize = 0
        Me.btnDocsXls.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDocsXls.Location = New System.Drawing.Point(528, 476)
        Me.btnDocsXls.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDocsXls.Name = "btnDocsXls"
        Me.btnDocsXls.Size = New System.Drawing.Size(26, 24)
        Me.btnDocsXls.TabIndex = 8
        Me.btnDocsXls.UseVisualStyleBackColor = True
        '
        'DocsTabPrevButton
        '
        Me.DocsTabPrevButton.BackColor = System.Drawing.Color.Transparent
        Me.DocsTabPrevButton.BackgroundImage = CType(resources.GetObject("DocsTabPrevButton.BackgroundImage"), System.Drawing.Image)
        Me.DocsTabPrevButton.BackgroundImageLayout = System.Windows.Forms.ImageLayout.None
        Me.DocsTabPrevButton.Cursor = System.Windows.Forms.Cursors.Hand
        Me.DocsTabPrevButton.FlatAppearance.BorderColor = System.Drawing.Color.White
        Me.DocsTabPrevButton.FlatAppearance.BorderSize = 0
        Me.DocsTabPrevButton.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Transparent
        Me.DocsTabPrevButton.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Transparent
        Me.DocsTabPrevButton.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DocsTabPrevButton.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DocsTabPrevButton.Location = New System.Drawing.Point(500, 36)
        Me.DocsTabPrevButton.Margin = New System.Windows.Forms.Padding(0)
        Me.DocsTabPrevButton.Name = "DocsTabPrevButton"
        Me.DocsTabPrevButton.Size = New System.Drawing.Size(54, 20)
        Me.DocsTabPrevButton.TabIndex = 2
        Me.DocsTabPrevButton.UseVisualStyleBackColor = False
        '
        'WhiteWizardBar8
        '
        Me.WhiteWizardBar8.BackColor = System.Drawing.Color.Transparent
        Me.WhiteWizardBar8.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.WhiteWizardBar8.Dock = System.Windows.Forms.DockStyle.Top
        Me.WhiteWizardBar8.Image = My.Resources.Resources.step8
        Me.WhiteWizardBar8.Location = New System.Drawing.Point(3, 3)
        Me.WhiteWizardBar8.Margin = New System.Windows.Forms.Padding(0)
        Me.WhiteWizardBar8.Name = "WhiteWizardBar8"
        Me.WhiteWizardBar8.Size = New System.Drawing.Size(592, 60)
        Me.WhiteWizardBar8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.WhiteWizardBar8.TabIndex = 215
        Me.WhiteWizardBar8.TabStop = False
        '
        'btnDetailsView
        '
        Me.btnDetailsView.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnDetailsView.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnDetailsView.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnDetailsView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDetailsView.Image = My.Resources.Resources.doc_listview
        Me.btnDetailsView.Location = New System.Drawing.Point(55, 476)
        Me.btnDetailsView.Name = "btnDetailsView"
        Me.btnDetailsView.Size = New System.Drawing.Size(24, 22)
        Me.btnDetailsView.TabIndex = 4
        Me.RaceToolTip.SetToolTip(Me.btnDetailsView, "Show Detailed View")
        Me.btnDetailsView.UseVisualStyleBackColor = False
        '
        'btnIconView
        '
        Me.btnIconView.BackColor = System.Drawing.SystemColors.ControlLight
        Me.btnIconView.FlatAppearance.BorderColor = System.Drawing.SystemColors.ControlDarkDark
        Me.btnIconView.FlatAppearance.BorderSize = 0
        Me.btnIconView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnIconView.Image = My.Resources.Resources.doc_iconview
        Me.btnIconView.Location = New System.Drawing.Point(23, 476)
        Me.btnIconView.Name = "btnIconView"
        Me.btnIconView.Size = New System.Drawing.Size(24, 22)
        Me.btnIconView.TabIndex = 3
        Me.RaceToolTip.SetToolTip(Me.btnIconView, "Show Items As Icon")
        Me.btnIconView.UseVisualStyleBackColor = False
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Location = New System.Drawing.Point(6, 442)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(222, 13)
        Me.Label152.TabIndex = 0
        Me.Label152.Text = "Note: Right Click on Item to Change Category"
        '
        'DocumentsTabDeleteFile
        '
        Me.DocumentsTabDeleteFile.AutoSize = True
        Me.DocumentsTabDeleteFile.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DocumentsTabDeleteFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DocumentsTabDeleteFile.Location = New System.Drawing.Point(365, 477)
        Me.DocumentsTabDeleteFile.Name = "DocumentsTabDeleteFile"
        Me.DocumentsTabDeleteFile.Size = New System.Drawing.Size(120, 25)
        Me.DocumentsTabDeleteFile.TabIndex = 7
        Me.DocumentsTabDeleteFile.Text = "Remove File.."
        Me.DocumentsTabDeleteFile.UseVisualStyleBackColor = False
        '
        'DocumentsTabRead
        '
        Me.DocumentsTabRead.AutoSize = True
        Me.DocumentsTabRead.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DocumentsTabRead.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DocumentsTabRead.Location = New System.Drawing.Point(113, 477)
        Me.DocumentsTabRead.Name = "DocumentsTabRead"
        Me.DocumentsTabRead.Size = New System.Drawing.Size(120, 25)
        Me.DocumentsTabRead.TabIndex = 5
        Me.DocumentsTabRead.Text = "View Document"
        Me.DocumentsTabRead.UseVisualStyleBackColor = False
        '
        'DocumentsTabUpload
        '
        Me.DocumentsTabUpload.AutoSize = True
        Me.DocumentsTabUpload.BackColor = System.Drawing.SystemColors.ControlLight
        Me.DocumentsTabUpload.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.DocumentsTabUpload.Location = New System.Drawing.Point(239, 477)
        Me.DocumentsTabUpload.Name = "DocumentsTabUpload"
        Me.DocumentsTabUpload.Size = New System.Drawing.Size(120, 25)
        Me.DocumentsTabUpload.TabIndex = 6
        Me.DocumentsTabUpload.Text = "Add File.."
        Me.DocumentsTabUpload.UseVisualStyleBackColor = False
        '
        'DocumentsTabFileList
        '
        Me.DocumentsTabFileList.AllowDrop = True
        Me.DocumentsTabFileList.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3, Me.ColumnHeader9, Me.ColumnHeader4})
        Me.DocumentsTabFileList.ContextMenuStrip = Me.ContextMenuStrip1
        Me.DocumentsTabFileList.FullRowSelect = True
        Me.DocumentsTabFileList.GridLines = True
        Me.DocumentsTabFileList.LargeImageList = Me.ikonos
        Me.DocumentsTabFileList.Location = New System.Drawing.Point(8, 72)
        Me.DocumentsTabFileList.MultiSelect = False
        Me.DocumentsTabFileList.Name = "DocumentsTabFileList"
        Me.DocumentsTabFileList.ShowGroups = False
        Me.DocumentsTabFileList.Size = New System.Drawing.Size(584, 367)
        Me.DocumentsTabFileList.TabIndex = 1
        Me.DocumentsTabFileList.UseCompatibleStateImageBehavior = False
        Me.DocumentsTabFileList.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Name"
        Me.ColumnHeader1.Width = 186
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Size"
        Me.ColumnHeader2.Width = 85
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Type"
        Me.ColumnHeader3.Width = 117
        '
        'ColumnHeader9
        '
        Me.ColumnHeader9.DisplayIndex = 4
        Me.ColumnHeader9.Text = "Category"
    End Sub

End Class
