Partial Class PatientHealthInformationControl
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PatientHealthInformationControl))
        Me.lblPatientHealthInformationHeader = New System.Windows.Forms.Label
        Me.lblMajorComplaints = New System.Windows.Forms.Label
        Me.lblCheckPresentPastSymptoms = New System.Windows.Forms.Label
        Me.txtMajorComplaints = New System.Windows.Forms.TextBox
        Me.lblPastCol1 = New System.Windows.Forms.Label
        Me.lblPresentCol1 = New System.Windows.Forms.Label
        Me.lblPresentCol2 = New System.Windows.Forms.Label
        Me.lblPastCol2 = New System.Windows.Forms.Label
        Me.chkPastNeckPain = New System.Windows.Forms.CheckBox
        Me.chkPastBloodDisorder = New System.Windows.Forms.CheckBox
        Me.chkPastLossOfAppetite = New System.Windows.Forms.CheckBox
        Me.chkPastChestPain = New System.Windows.Forms.CheckBox
        Me.chkPastRapidHeartBeat = New System.Windows.Forms.CheckBox
        Me.chkPastTinnitus = New System.Windows.Forms.CheckBox
        Me.chkPastJawPain = New System.Windows.Forms.CheckBox
        Me.chkPastSwellingJoints = New System.Windows.Forms.CheckBox
        Me.chkPastPainInAnkle = New System.Windows.Forms.CheckBox
        Me.chkPastPainInLowerLeg = New System.Windows.Forms.CheckBox
        Me.chkPastPainInUpperLeg = New System.Windows.Forms.CheckBox
        Me.chkPastHandPain = New System.Windows.Forms.CheckBox
        Me.chkPastPainInUpperArms = New System.Windows.Forms.CheckBox
        Me.chkPastShoulderPain = New System.Windows.Forms.CheckBox
        Me.chkPastFainting = New System.Windows.Forms.CheckBox
        Me.chkPastConvulsions = New System.Windows.Forms.CheckBox
        Me.chkPastDizziness = New System.Windows.Forms.CheckBox
        Me.chkPastHeadache = New System.Windows.Forms.CheckBox
        Me.chkPastLowBackPain = New System.Windows.Forms.CheckBox
        Me.chkPastMiddleBackPain = New System.Windows.Forms.CheckBox
        Me.chkPastChronicCough = New System.Windows.Forms.CheckBox
        Me.chkPastChronicSinusitis = New System.Windows.Forms.CheckBox
        Me.chkPastPainfulUrination = New System.Windows.Forms.CheckBox
        Me.chkPastFrequentUrination = New System.Windows.Forms.CheckBox
        Me.chkPastAbdominalPain = New System.Windows.Forms.CheckBox
        Me.chkPastDifficultySwallowing = New System.Windows.Forms.CheckBox
        Me.chkPastDepression = New System.Windows.Forms.CheckBox
        Me.chkPastHighBloodPressure = New System.Windows.Forms.CheckBox
        Me.chkPastAngina = New System.Windows.Forms.CheckBox
        Me.chkPastHeartAttack = New System.Windows.Forms.CheckBox
        Me.chkPastStroke = New System.Windows.Forms.CheckBox
        Me.chkPastAsthma = New System.Windows.Forms.CheckBox
        Me.chkPastCancer = New System.Windows.Forms.CheckBox
        Me.chkPastEmphysema = New System.Windows.Forms.CheckBox
        Me.chkPastArthritis = New System.Windows.Forms.CheckBox
        Me.chkPastDiabetes = New System.Windows.Forms.CheckBox
        Me.chkPastUlcer = New System.Windows.Forms.CheckBox
        Me.chkPastBladderInfection = New System.Windows.Forms.CheckBox
        Me.chkPastColitis = New System.Windows.Forms.CheckBox
        Me.chkPastExcessiveThirst = New System.Windows.Forms.CheckBox
        Me.chkPastGeneralFatigue = New System.Windows.Forms.CheckBox
        Me.chkPresentMiddleBackPain = New System.Windows.Forms.CheckBox
        Me.chkPresentLowBackPain = New System.Windows.Forms.CheckBox
        Me.chkPresentHeadache = New System.Windows.Forms.CheckBox
        Me.chkPresentDizziness = New System.Windows.Forms.CheckBox
        Me.chkPresentConvulsions = New System.Windows.Forms.CheckBox
        Me.chkPresentFainting = New System.Windows.Forms.CheckBox
        Me.chkPresentShoulderPain = New System.Windows.Forms.CheckBox
        Me.chkPresentPainInUpperArms = New System.Windows.Forms.CheckBox
        Me.chkPresentHandPain = New System.Windows.Forms.CheckBox
        Me.chkPresentPainInUpperLeg = New System.Windows.Forms.CheckBox
        Me.chkPresentPainInLowerLeg = New System.Windows.Forms.CheckBox
        Me.chkPresentPainInAnkle = New System.Windows.Forms.CheckBox
        Me.chkPresentSwellingJoints = New System.Windows.Forms.CheckBox
        Me.chkPresentJawPain = New System.Windows.Forms.CheckBox
        Me.chkPresentTinnitus = New System.Windows.Forms.CheckBox
        Me.chkPresentRapidHeartBeat = New System.Windows.Forms.CheckBox
        Me.chkPresentChestPain = New System.Windows.Forms.CheckBox
        Me.chkPresentLossOfAppetite = New System.Windows.Forms.CheckBox
        Me.chkPresentBloodDisorder = New System.Windows.Forms.CheckBox
        Me.chkPresentNeckPain = New System.Windows.Forms.CheckBox
        Me.chkPresentChronicCough = New System.Windows.Forms.CheckBox
        Me.chkPresentChronicSinusitis = New System.Windows.Forms.CheckBox
        Me.chkPresentGeneralFatigue = New System.Windows.Forms.CheckBox
        Me.chkPresentPainfulUrination = New System.Windows.Forms.CheckBox
        Me.chkPresentFrequentUrination = New System.Windows.Forms.CheckBox
        Me.chkPresentAbdominalPain = New System.Windows.Forms.CheckBox
        Me.chkPresentDifficultySwallowing = New System.Windows.Forms.CheckBox
        Me.chkPresentDepression = New System.Windows.Forms.CheckBox
        Me.chkPresentHighBloodPressure = New System.Windows.Forms.CheckBox
        Me.chkPresentAngina = New System.Windows.Forms.CheckBox
        Me.chkPresentHeartAttack = New System.Windows.Forms.CheckBox
        Me.chkPresentStroke = New System.Windows.Forms.CheckBox
        Me.chkPresentAsthma = New System.Windows.Forms.CheckBox
        Me.chkPresentCancer = New System.Windows.Forms.CheckBox
        Me.chkPresentEmphysema = New System.Windows.Forms.CheckBox
        Me.chkPresentArthritis = New System.Windows.Forms.CheckBox
        Me.chkPresentDiabetes = New System.Windows.Forms.CheckBox
        Me.chkPresentUlcer = New System.Windows.Forms.CheckBox
        Me.chkPresentBladderInfection = New System.Windows.Forms.CheckBox
        Me.chkPresentExcessiveThirst = New System.Windows.Forms.CheckBox
        Me.chkPresentColitis = New System.Windows.Forms.CheckBox
        Me.lblDescribePain = New System.Windows.Forms.Label
        Me.chkCurrentPainTingling = New System.Windows.Forms.CheckBox
        Me.chkCurrentPainBurning = New System.Windows.Forms.CheckBox
        Me.chkCurrentPainGripping = New System.Windows.Forms.CheckBox
        Me.chkCurrentPainShooting = New System.Windows.Forms.CheckBox
        Me.chkCurrentPainNumbness = New System.Windows.Forms.CheckBox
        Me.chkCurrentPainThrobbing = New System.Windows.Forms.CheckBox
        Me.chkCurrentPainWeakness = New System.Windows.Forms.CheckBox
        Me.chkCurrentPainSoreness = New System.Windows.Forms.CheckBox
        Me.chkCurrentPainDull = New System.Windows.Forms.CheckBox
        Me.chkCurrentPainAches = New System.Windows.Forms.CheckBox
        Me.chkCurrentPainSharpDull = New System.Windows.Forms.CheckBox
        Me.chkCurrentPainSharpShooting = New System.Windows.Forms.CheckBox
        Me.lblDidYourProblemBegin = New System.Windows.Forms.Label
        Me.lblDescribeHowProblemBegan = New System.Windows.Forms.Label
        Me.txtDescribeHowProblemBegan = New System.Windows.Forms.TextBox
        Me.txtProblemBeganOther = New System.Windows.Forms.TextBox
        Me.lblWhatTreatementReceived = New System.Windows.Forms.Label
        Me.chkTreatmentReceivedSurgery = New System.Windows.Forms.CheckBox
        Me.chkTreatmentReceivedOther = New System.Windows.Forms.CheckBox
        Me.chkTreatmentReceivedOccupationalTherapy = New System.Windows.Forms.CheckBox
        Me.chkTreatmentReceivedAcupuncture = New System.Windows.Forms.CheckBox
        Me.chkTreatmentReceivedXRay = New System.Windows.Forms.CheckBox
        Me.chkTreatmentReceivedMedicine = New System.Windows.Forms.CheckBox
        Me.chkTreatmentReceivedChiropractic = New System.Windows.Forms.CheckBox
        Me.chkTreatmentReceivedPhysicalTherapy = New System.Windows.Forms.CheckBox
        Me.chkTreatmentReceivedSpinalInjections = New System.Windows.Forms.CheckBox
        Me.txtTreatmentReceivedOther = New System.Windows.Forms.TextBox
        Me.lblTreatedPreviously = New System.Windows.Forms.Label
        Me.lblTreatedPreviouslyIfYes = New System.Windows.Forms.Label
        Me.panTreatedPreviously = New System.Windows.Forms.Panel
        Me.rbTreatedPreviouslyNo = New System.Windows.Forms.RadioButton
        Me.rbTreatedPreviouslyYes = New System.Windows.Forms.RadioButton
        Me.chkTreatedPreviouslyOther = New System.Windows.Forms.CheckBox
        Me.chkTreatedPreviouslyOccupationalTherapist = New System.Windows.Forms.CheckBox
        Me.chkTreatedPreviouslyPhysicalTherapist = New System.Windows.Forms.CheckBox
        Me.chkTreatedPreviouslyChiropractor = New System.Windows.Forms.CheckBox
        Me.chkTreatedPreviouslyMD = New System.Windows.Forms.CheckBox
        Me.txtTreatedPreviouslyOther = New System.Windows.Forms.TextBox
        Me.lblWhatMakesProblemBetter = New System.Windows.Forms.Label
        Me.chkProblemBetterOther = New System.Windows.Forms.CheckBox
        Me.chkProblemBetterNothing = New System.Windows.Forms.CheckBox
        Me.chkProblemBetterStanding = New System.Windows.Forms.CheckBox
        Me.chkProblemBetterWalking = New System.Windows.Forms.CheckBox
        Me.chkProblemBetterSitting = New System.Windows.Forms.CheckBox
        Me.chkProblemBetterInactivity = New System.Windows.Forms.CheckBox
        Me.chkProblemBetterLyingDown = New System.Windows.Forms.CheckBox
        Me.chkProblemBetterMovement = New System.Windows.Forms.CheckBox
        Me.txtProblemBetterOther = New System.Windows.Forms.TextBox
        Me.txtProblemWorseOther = New System.Windows.Forms.TextBox
        Me.chkProblemWorseMovement = New System.Windows.Forms.CheckBox
        Me.chkProblemWorseLyingDown = New System.Windows.Forms.CheckBox
        Me.chkProblemWorseInactivity = New System.Windows.Forms.CheckBox
        Me.chkProblemWorseSitting = New System.Windows.Forms.CheckBox
        Me.chkProblemWorseWalking = New System.Windows.Forms.CheckBox
        Me.chkProblemWorseStanding = New System.Windows.Forms.CheckBox
        Me.chkProblemWorseNothing = New System.Windows.Forms.CheckBox
        Me.chkProblemWorseOther = New System.Windows.Forms.CheckBox
        Me.lblWhatMakesProblemWorse = New System.Windows.Forms.Label
        Me.lblDoYouWork = New System.Windows.Forms.Label
        Me.panWork = New System.Windows.Forms.Panel
        Me.rbWorkNo = New System.Windows.Forms.RadioButton
        Me.rbWorkYes = New System.Windows.Forms.RadioButton
        Me.lblWorkIfYes = New System.Windows.Forms.Label
        Me.txtWorkOther = New System.Windows.Forms.TextBox
        Me.lblComplaintsAffectingWork = New System.Windows.Forms.Label
        Me.txtComplaintsAffectingWorkOther = New System.Windows.Forms.TextBox
        Me.txtInitials = New System.Windows.Forms.TextBox
        Me.lblInitials = New System.Windows.Forms.Label
        Me.panProblemBegan = New System.Windows.Forms.Panel
        Me.rbProblemBeganMultipleIncidents = New System.Windows.Forms.RadioButton
        Me.rbProblemBeganGradually = New System.Windows.Forms.RadioButton
        Me.rbProblemBeganNoSpecificReason = New System.Windows.Forms.RadioButton
        Me.rbProblemBeganOther = New System.Windows.Forms.RadioButton
        Me.rbProblemBeganDueToAnAccident = New System.Windows.Forms.RadioButton
        Me.panWorkType = New System.Windows.Forms.Panel
        Me.rbWorkTypeOther = New System.Windows.Forms.RadioButton
        Me.rbWorkTypeHeavyManualLabor = New System.Windows.Forms.RadioButton
        Me.rbWorkTypeManualLabor = New System.Windows.Forms.RadioButton
        Me.rbWorkTypeLightManualLabor = New System.Windows.Forms.RadioButton
        Me.rbWorkTypeSitting = New System.Windows.Forms.RadioButton
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.rbComplaintsAffectionSomePhysicalRestrictions = New System.Windows.Forms.RadioButton
        Me.rbComplaintsAffectionNeedLimitedAssistance = New System.Windows.Forms.RadioButton
        Me.rbComplaintsAffectionNeedNeedAssistanceOften = New System.Windows.Forms.RadioButton
        Me.rbComplaintsAffectSignificant = New System.Windows.Forms.RadioButton
        Me.rbComplaintsAffectCannotCareForSelf = New System.Windows.Forms.RadioButton
        Me.rbComplaintsAffectingOther = New System.Windows.Forms.RadioButton
        Me.rbComplaintsAffectionNoEffect = New System.Windows.Forms.RadioButton
        Me.txtMajorComplaints2 = New System.Windows.Forms.TextBox
        Me.lblMajorComplaints2 = New System.Windows.Forms.Label
        Me.lblSelDiag = New System.Windows.Forms.Label
        Me.lblBloodType = New System.Windows.Forms.Label
        Me.txtBloodType = New System.Windows.Forms.TextBox
        Me.lblBloodPreasure = New System.Windows.Forms.Label
        Me.lblBloodPreasureDate1 = New System.Windows.Forms.Label
        Me.lblBloodPreasureReadingA1 = New System.Windows.Forms.Label
        Me.lblBloodPreasureDate2 = New System.Windows.Forms.Label
        Me.txtBPReadingB3 = New System.Windows.Forms.TextBox
        Me.txtBPReadingB4 = New System.Windows.Forms.TextBox
        Me.txtBPReadingB5 = New System.Windows.Forms.TextBox
        Me.txtBPReadingB2 = New System.Windows.Forms.TextBox
        Me.txtBPReadingB1 = New System.Windows.Forms.TextBox
        Me.txtBPReadingA8 = New System.Windows.Forms.TextBox
        Me.txtBPReadingA9 = New System.Windows.Forms.TextBox
        Me.txtBPReadingA10 = New System.Windows.Forms.TextBox
        Me.txtBPReadingA7 = New System.Windows.Forms.TextBox
        Me.txtBPReadingA6 = New System.Windows.Forms.TextBox
        Me.txtBPReadingB8 = New System.Windows.Forms.TextBox
        Me.txtBPReadingB9 = New System.Windows.Forms.TextBox
        Me.txtBPReadingB10 = New System.Windows.Forms.TextBox
        Me.txtBPReadingB7 = New System.Windows.Forms.TextBox
        Me.txtBPReadingB6 = New System.Windows.Forms.TextBox
        Me.txtBSReading3 = New System.Windows.Forms.TextBox
        Me.txtBSReading4 = New System.Windows.Forms.TextBox
        Me.txtBSReading5 = New System.Windows.Forms.TextBox
        Me.txtBSReading2 = New System.Windows.Forms.TextBox
        Me.txtBSReading1 = New System.Windows.Forms.TextBox
        Me.txtBSReading8 = New System.Windows.Forms.TextBox
        Me.txtBSReading9 = New System.Windows.Forms.TextBox
        Me.txtBSReading10 = New System.Windows.Forms.TextBox
        Me.txtBSReading7 = New System.Windows.Forms.TextBox
        Me.txtBSReading6 = New System.Windows.Forms.TextBox
        Me.txtBPReadingA3 = New System.Windows.Forms.TextBox
        Me.txtBPReadingA4 = New System.Windows.Forms.TextBox
        Me.txtBPReadingA5 = New System.Windows.Forms.TextBox
        Me.txtBPReadingA2 = New System.Windows.Forms.TextBox
        Me.txtBPReadingA1 = New System.Windows.Forms.TextBox
        Me.lblBloodPreasureReadingA2 = New System.Windows.Forms.Label
        Me.lblBloodSugar = New System.Windows.Forms.Label
        Me.lblBloodSugarDate1 = New System.Windows.Forms.Label
        Me.lblBloodSugarReading1 = New System.Windows.Forms.Label
        Me.lblBloodSugarDate2 = New System.Windows.Forms.Label
        Me.lblBloodSugaReading2 = New System.Windows.Forms.Label
        Me.lblCholesterolLDL2 = New System.Windows.Forms.Label
        Me.txtCholLDL3 = New System.Windows.Forms.TextBox
        Me.txtCholLDL4 = New System.Windows.Forms.TextBox
        Me.txtCholLDL5 = New System.Windows.Forms.TextBox
        Me.txtCholLDL2 = New System.Windows.Forms.TextBox
        Me.txtCholLDL1 = New System.Windows.Forms.TextBox
        Me.txtCholHDL8 = New System.Windows.Forms.TextBox
        Me.txtCholHDL9 = New System.Windows.Forms.TextBox
        Me.txtCholHDL10 = New System.Windows.Forms.TextBox
        Me.txtCholHDL7 = New System.Windows.Forms.TextBox
        Me.txtCholHDL6 = New System.Windows.Forms.TextBox
        Me.txtCholLDL8 = New System.Windows.Forms.TextBox
        Me.txtCholLDL9 = New System.Windows.Forms.TextBox
        Me.txtCholLDL10 = New System.Windows.Forms.TextBox
        Me.txtCholLDL7 = New System.Windows.Forms.TextBox
        Me.txtCholLDL6 = New System.Windows.Forms.TextBox
        Me.txtCholHDL3 = New System.Windows.Forms.TextBox
        Me.txtCholHDL4 = New System.Windows.Forms.TextBox
        Me.txtCholHDL5 = New System.Windows.Forms.TextBox
        Me.txtCholHDL2 = New System.Windows.Forms.TextBox
        Me.txtCholHDL1 = New System.Windows.Forms.TextBox
        Me.lblCholesterolDate2 = New System.Windows.Forms.Label
        Me.lblCholesterolLDL1 = New System.Windows.Forms.Label
        Me.lblCholesterolDate1 = New System.Windows.Forms.Label
        Me.lblCholesterol = New System.Windows.Forms.Label
        Me.lblCholesterolHDL1 = New System.Windows.Forms.Label
        Me.lblCholesterolHDL2 = New System.Windows.Forms.Label
        Me.lblPSAReading2 = New System.Windows.Forms.Label
        Me.lblPSADate2 = New System.Windows.Forms.Label
        Me.lblPSAReading1 = New System.Windows.Forms.Label
        Me.lblPSADate1 = New System.Windows.Forms.Label
        Me.lblPSA = New System.Windows.Forms.Label
        Me.txtPSAReading8 = New System.Windows.Forms.TextBox
        Me.txtPSAReading9 = New System.Windows.Forms.TextBox
        Me.txtPSAReading10 = New System.Windows.Forms.TextBox
        Me.txtPSAReading7 = New System.Windows.Forms.TextBox
        Me.txtPSAReading6 = New System.Windows.Forms.TextBox
        Me.txtPSAReading3 = New System.Windows.Forms.TextBox
        Me.txtPSAReading4 = New System.Windows.Forms.TextBox
        Me.txtPSAReading5 = New System.Windows.Forms.TextBox
        Me.txtPSAReading2 = New System.Windows.Forms.TextBox
        Me.txtPSAReading1 = New System.Windows.Forms.TextBox
        Me.lblBloodPreasureReading1lblBloodPreasureReadingB1 = New System.Windows.Forms.Label
        Me.lblBloodPreasureReadingB2 = New System.Windows.Forms.Label
        Me.txtMedName1 = New System.Windows.Forms.TextBox
        Me.txtMedPres1 = New System.Windows.Forms.TextBox
        Me.txtMedFreq1 = New System.Windows.Forms.TextBox
        Me.txtMedDosg1 = New System.Windows.Forms.TextBox
        Me.txtMedName2 = New System.Windows.Forms.TextBox
        Me.txtMedPres2 = New System.Windows.Forms.TextBox
        Me.txtMedFreq2 = New System.Windows.Forms.TextBox
        Me.txtMedDosg2 = New System.Windows.Forms.TextBox
        Me.txtMedName3 = New System.Windows.Forms.TextBox
        Me.txtMedPres3 = New System.Windows.Forms.TextBox
        Me.txtMedFreq3 = New System.Windows.Forms.TextBox
        Me.txtMedDosg3 = New System.Windows.Forms.TextBox
        Me.txtMedName4 = New System.Windows.Forms.TextBox
        Me.txtMedPres4 = New System.Windows.Forms.TextBox
        Me.txtMedFreq4 = New System.Windows.Forms.TextBox
        Me.txtMedDosg4 = New System.Windows.Forms.TextBox
        Me.txtMedName5 = New System.Windows.Forms.TextBox
        Me.txtMedPres5 = New System.Windows.Forms.TextBox
        Me.txtMedFreq5 = New System.Windows.Forms.TextBox
        Me.txtMedDosg5 = New System.Windows.Forms.TextBox
        Me.txtMedName6 = New System.Windows.Forms.TextBox
        Me.txtMedPres6 = New System.Windows.Forms.TextBox
        Me.txtMedFreq6 = New System.Windows.Forms.TextBox
        Me.txtMedDosg6 = New System.Windows.Forms.TextBox
        Me.txtMedName7 = New System.Windows.Forms.TextBox
        Me.txtMedPres7 = New System.Windows.Forms.TextBox
        Me.txtMedFreq7 = New System.Windows.Forms.TextBox
        Me.txtMedDosg7 = New System.Windows.Forms.TextBox
        Me.txtMedName8 = New System.Windows.Forms.TextBox
        Me.txtMedPres8 = New System.Windows.Forms.TextBox
        Me.txtMedFreq8 = New System.Windows.Forms.TextBox
        Me.txtMedDosg8 = New System.Windows.Forms.TextBox
        Me.txtMedName9 = New System.Windows.Forms.TextBox
        Me.txtMedPres9 = New System.Windows.Forms.TextBox
        Me.txtMedFreq9 = New System.Windows.Forms.TextBox
        Me.txtMedDosg9 = New System.Windows.Forms.TextBox
        Me.txtMedName0 = New System.Windows.Forms.TextBox
        Me.txtMedPres0 = New System.Windows.Forms.TextBox
        Me.txtMedFreq0 = New System.Windows.Forms.TextBox
        Me.txtMedDosg0 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtMajorComplaints3 = New System.Windows.Forms.TextBox
        Me.txtBPDate1 = New System.Windows.Forms.MaskedTextBox
        Me.txtBPDate2 = New System.Windows.Forms.MaskedTextBox
        Me.txtBPDate3 = New System.Windows.Forms.MaskedTextBox
        Me.txtBPDate4 = New System.Windows.Forms.MaskedTextBox
        Me.txtBPDate5 = New System.Windows.Forms.MaskedTextBox
        Me.txtBPDate6 = New System.Windows.Forms.MaskedTextBox
        Me.txtBPDate7 = New System.Windows.Forms.MaskedTextBox
        Me.txtBPDate8 = New System.Windows.Forms.MaskedTextBox
        Me.txtBPDate9 = New System.Windows.Forms.MaskedTextBox
        Me.txtBPDate10 = New System.Windows.Forms.MaskedTextBox
        Me.txtBSDate1 = New System.Windows.Forms.MaskedTextBox
        Me.txtBSDate2 = New System.Windows.Forms.MaskedTextBox
        Me.txtBSDate3 = New System.Windows.Forms.MaskedTextBox
        Me.txtBSDate4 = New System.Windows.Forms.MaskedTextBox
        Me.txtBSDate5 = New System.Windows.Forms.MaskedTextBox
        Me.txtBSDate6 = New System.Windows.Forms.MaskedTextBox
        Me.txtBSDate7 = New System.Windows.Forms.MaskedTextBox
        Me.txtBSDate8 = New System.Windows.Forms.MaskedTextBox
        Me.txtBSDate9 = New System.Windows.Forms.MaskedTextBox
        Me.txtBSDate10 = New System.Windows.Forms.MaskedTextBox
        Me.txtCholDate1 = New System.Windows.Forms.MaskedTextBox
        Me.txtCholDate2 = New System.Windows.Forms.MaskedTextBox
        Me.txtCholDate3 = New System.Windows.Forms.MaskedTextBox
        Me.txtCholDate4 = New System.Windows.Forms.MaskedTextBox
        Me.txtCholDate5 = New System.Windows.Forms.MaskedTextBox
        Me.txtCholDate6 = New System.Windows.Forms.MaskedTextBox
        Me.txtCholDate7 = New System.Windows.Forms.MaskedTextBox
        Me.txtCholDate8 = New System.Windows.Forms.MaskedTextBox
        Me.txtCholDate9 = New System.Windows.Forms.MaskedTextBox
        Me.txtCholDate10 = New System.Windows.Forms.MaskedTextBox
        Me.txtPSADate1 = New System.Windows.Forms.MaskedTextBox
        Me.txtPSADate2 = New System.Windows.Forms.MaskedTextBox
        Me.txtPSADate3 = New System.Windows.Forms.MaskedTextBox
        Me.txtPSADate4 = New System.Windows.Forms.MaskedTextBox
        Me.txtPSADate5 = New System.Windows.Forms.MaskedTextBox
        Me.txtPSADate6 = New System.Windows.Forms.MaskedTextBox
        Me.txtPSADate7 = New System.Windows.Forms.MaskedTextBox
        Me.txtPSADate8 = New System.Windows.Forms.MaskedTextBox
        Me.txtPSADate9 = New System.Windows.Forms.MaskedTextBox
        Me.txtPSADate10 = New System.Windows.Forms.MaskedTextBox
        Me.panTreatedPreviously.SuspendLayout()
        Me.panWork.SuspendLayout()
        Me.panProblemBegan.SuspendLayout()
        Me.panWorkType.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblPatientHealthInformationHeader
        '
        Me.lblPatientHealthInformationHeader.BackColor = System.Drawing.Color.Transparent
        Me.lblPatientHealthInformationHeader.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPatientHealthInformationHeader.Image = CType(resources.GetObject("lblPatientHealthInformationHeader.Image"), System.Drawing.Image)
        Me.lblPatientHealthInformationHeader.Location = New System.Drawing.Point(15, 330)
        Me.lblPatientHealthInformationHeader.Name = "lblPatientHealthInformationHeader"
        Me.lblPatientHealthInformationHeader.Size = New System.Drawing.Size(549, 30)
        Me.lblPatientHealthInformationHeader.TabIndex = 0
        Me.lblPatientHealthInformationHeader.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblMajorComplaints
        '
        Me.lblMajorComplaints.AutoSize = True
        Me.lblMajorComplaints.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblMajorComplaints.Location = New System.Drawing.Point(18, 368)
        Me.lblMajorComplaints.Name = "lblMajorComplaints"
        Me.lblMajorComplaints.Size = New System.Drawing.Size(267, 13)
        Me.lblMajorComplaints.TabIndex = 0
        Me.lblMajorComplaints.Text = "1. Current Symptoms, Conditions, Complaint(s)"
        '
        'lblCheckPresentPastSymptoms
        '
        Me.lblCheckPresentPastSymptoms.AutoSize = True
        Me.lblCheckPresentPastSymptoms.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblCheckPresentPastSymptoms.Location = New System.Drawing.Point(19, 1464)
        Me.lblCheckPresentPastSymptoms.Name = "lblCheckPresentPastSymptoms"
        Me.lblCheckPresentPastSymptoms.Size = New System.Drawing.Size(243, 13)
        Me.lblCheckPresentPastSymptoms.TabIndex = 0
        Me.lblCheckPresentPastSymptoms.Text = "3. Check your present and past symptoms"
        '
        'txtMajorComplaints
        '
        Me.txtMajorComplaints.Location = New System.Drawing.Point(23, 384)
        Me.txtMajorComplaints.MaxLength = 255
        Me.txtMajorComplaints.Multiline = True
        Me.txtMajorComplaints.Name = "txtMajorComplaints"
        Me.txtMajorComplaints.Size = New System.Drawing.Size(551, 65)
        Me.txtMajorComplaints.TabIndex = 41
        '
        'lblPastCol1
        '
        Me.lblPastCol1.AutoSize = True
        Me.lblPastCol1.Location = New System.Drawing.Point(111, 1489)
        Me.lblPastCol1.Name = "lblPastCol1"
        Me.lblPastCol1.Size = New System.Drawing.Size(35, 13)
        Me.lblPastCol1.TabIndex = 0
        Me.lblPastCol1.Text = "PAST"
        '
        'lblPresentCol1
        '
        Me.lblPresentCol1.AutoSize = True
        Me.lblPresentCol1.Location = New System.Drawing.Point(28, 1489)
        Me.lblPresentCol1.Name = "lblPresentCol1"
        Me.lblPresentCol1.Size = New System.Drawing.Size(58, 13)
        Me.lblPresentCol1.TabIndex = 0
        Me.lblPresentCol1.Text = "PRESENT"
        '
        'lblPresentCol2
        '
        Me.lblPresentCol2.AutoSize = True
        Me.lblPresentCol2.Location = New System.Drawing.Point(330, 1489)
        Me.lblPresentCol2.Name = "lblPresentCol2"
        Me.lblPresentCol2.Size = New System.Drawing.Size(58, 13)
        Me.lblPresentCol2.TabIndex = 0
        Me.lblPresentCol2.Text = "PRESENT"
        '
        'lblPastCol2
        '
        Me.lblPastCol2.AutoSize = True
        Me.lblPastCol2.Location = New System.Drawing.Point(413, 1489)
        Me.lblPastCol2.Name = "lblPastCol2"
        Me.lblPastCol2.Size = New System.Drawing.Size(35, 13)
        Me.lblPastCol2.TabIndex = 0
        Me.lblPastCol2.Text = "PAST"
        '
        'chkPastNeckPain
        '
        Me.chkPastNeckPain.AutoSize = True
        Me.chkPastNeckPain.Location = New System.Drawing.Point(114, 1514)
        Me.chkPastNeckPain.Name = "chkPastNeckPain"
        Me.chkPastNeckPain.Size = New System.Drawing.Size(76, 17)
        Me.chkPastNeckPain.TabIndex = 146
        Me.chkPastNeckPain.Text = "Neck Pain"
        Me.chkPastNeckPain.UseVisualStyleBackColor = True
        '
        'chkPastBloodDisorder
        '
        Me.chkPastBloodDisorder.AutoSize = True
        Me.chkPastBloodDisorder.Location = New System.Drawing.Point(114, 1952)
        Me.chkPastBloodDisorder.Name = "chkPastBloodDisorder"
        Me.chkPastBloodDisorder.Size = New System.Drawing.Size(95, 17)
        Me.chkPastBloodDisorder.TabIndex = 184
        Me.chkPastBloodDisorder.Text = "Blood Disorder"
        Me.chkPastBloodDisorder.UseVisualStyleBackColor = True
        '
        'chkPastLossOfAppetite
        '
        Me.chkPastLossOfAppetite.AutoSize = True
        Me.chkPastLossOfAppetite.Location = New System.Drawing.Point(114, 1929)
        Me.chkPastLossOfAppetite.Name = "chkPastLossOfAppetite"
        Me.chkPastLossOfAppetite.Size = New System.Drawing.Size(102, 17)
        Me.chkPastLossOfAppetite.TabIndex = 182
        Me.chkPastLossOfAppetite.Text = "Loss of Appetite"
        Me.chkPastLossOfAppetite.UseVisualStyleBackColor = True
        '
        'chkPastChestPain
        '
        Me.chkPastChestPain.AutoSize = True
        Me.chkPastChestPain.Location = New System.Drawing.Point(114, 1906)
        Me.chkPastChestPain.Name = "chkPastChestPain"
        Me.chkPastChestPain.Size = New System.Drawing.Size(77, 17)
        Me.chkPastChestPain.TabIndex = 180
        Me.chkPastChestPain.Text = "Chest Pain"
        Me.chkPastChestPain.UseVisualStyleBackColor = True
        '
        'chkPastRapidHeartBeat
        '
        Me.chkPastRapidHeartBeat.AutoSize = True
        Me.chkPastRapidHeartBeat.Location = New System.Drawing.Point(114, 1883)
        Me.chkPastRapidHeartBeat.Name = "chkPastRapidHeartBeat"
        Me.chkPastRapidHeartBeat.Size = New System.Drawing.Size(108, 17)
        Me.chkPastRapidHeartBeat.TabIndex = 178
        Me.chkPastRapidHeartBeat.Text = "Rapid Heart Beat"
        Me.chkPastRapidHeartBeat.UseVisualStyleBackColor = True
        '
        'chkPastTinnitus
        '
        Me.chkPastTinnitus.AutoSize = True
        Me.chkPastTinnitus.Location = New System.Drawing.Point(114, 1860)
        Me.chkPastTinnitus.Name = "chkPastTinnitus"
        Me.chkPastTinnitus.Size = New System.Drawing.Size(123, 17)
        Me.chkPastTinnitus.TabIndex = 176
        Me.chkPastTinnitus.Text = "Tinnitus (Ear Noises)"
        Me.chkPastTinnitus.UseVisualStyleBackColor = True
        '
        'chkPastJawPain
        '
        Me.chkPastJawPain.AutoSize = True
        Me.chkPastJawPain.Location = New System.Drawing.Point(114, 1837)
        Me.chkPastJawPain.Name = "chkPastJawPain"
        Me.chkPastJawPain.Size = New System.Drawing.Size(69, 17)
        Me.chkPastJawPain.TabIndex = 174
        Me.chkPastJawPain.Text = "Jaw Pain"
        Me.chkPastJawPain.UseVisualStyleBackColor = True
        '
        'chkPastSwellingJoints
        '
        Me.chkPastSwellingJoints.AutoSize = True
        Me.chkPastSwellingJoints.Location = New System.Drawing.Point(114, 1814)
        Me.chkPastSwellingJoints.Name = "chkPastSwellingJoints"
        Me.chkPastSwellingJoints.Size = New System.Drawing.Size(152, 17)
        Me.chkPastSwellingJoints.TabIndex = 172
        Me.chkPastSwellingJoints.Text = "Swelling/Stiffness of Joints"
        Me.chkPastSwellingJoints.UseVisualStyleBackColor = True
        '
        'chkPastPainInAnkle
        '
        Me.chkPastPainInAnkle.AutoSize = True
        Me.chkPastPainInAnkle.Location = New System.Drawing.Point(114, 1791)
        Me.chkPastPainInAnkle.Name = "chkPastPainInAnkle"
        Me.chkPastPainInAnkle.Size = New System.Drawing.Size(124, 17)
        Me.chkPastPainInAnkle.TabIndex = 170
        Me.chkPastPainInAnkle.Text = "Pain in Ankle or Foot"
        Me.chkPastPainInAnkle.UseVisualStyleBackColor = True
        '
        'chkPastPainInLowerLeg
        '
        Me.chkPastPainInLowerLeg.AutoSize = True
        Me.chkPastPainInLowerLeg.Location = New System.Drawing.Point(114, 1768)
        Me.chkPastPainInLowerLeg.Name = "chkPastPainInLowerLeg"
        Me.chkPastPainInLowerLeg.Size = New System.Drawing.Size(151, 17)
        Me.chkPastPainInLowerLeg.TabIndex = 168
        Me.chkPastPainInLowerLeg.Text = "Pain in Lower Leg or Knee"
        Me.chkPastPainInLowerLeg.UseVisualStyleBackColor = True
        '
        'chkPastPainInUpperLeg
        '
        Me.chkPastPainInUpperLeg.AutoSize = True
        Me.chkPastPainInUpperLeg.Location = New System.Drawing.Point(114, 1745)
        Me.chkPastPainInUpperLeg.Name = "chkPastPainInUpperLeg"
        Me.chkPastPainInUpperLeg.Size = New System.Drawing.Size(142, 17)
        Me.chkPastPainInUpperLeg.TabIndex = 166
        Me.chkPastPainInUpperLeg.Text = "Pain in Upper Leg or Hip"
        Me.chkPastPainInUpperLeg.UseVisualStyleBackColor = True
        '
        'chkPastHandPain
        '
        Me.chkPastHandPain.AutoSize = True
        Me.chkPastHandPain.Location = New System.Drawing.Point(114, 1720)
        Me.chkPastHandPain.Name = "chkPastHandPain"
        Me.chkPastHandPain.Size = New System.Drawing.Size(76, 17)
        Me.chkPastHandPain.TabIndex = 164
        Me.chkPastHandPain.Text = "Hand Pain"
        Me.chkPastHandPain.UseVisualStyleBackColor = True
        '
        'chkPastPainInUpperArms
        '
        Me.chkPastPainInUpperArms.AutoSize = True
        Me.chkPastPainInUpperArms.Location = New System.Drawing.Point(114, 1697)
        Me.chkPastPainInUpperArms.Name = "chkPastPainInUpperArms"
        Me.chkPastPainInUpperArms.Size = New System.Drawing.Size(163, 17)
        Me.chkPastPainInUpperArms.TabIndex = 162
        Me.chkPastPainInUpperArms.Text = "Pain in upper Arms or Elbows"
        Me.chkPastPainInUpperArms.UseVisualStyleBackColor = True
        '
        'chkPastShoulderPain
        '
        Me.chkPastShoulderPain.AutoSize = True
        Me.chkPastShoulderPain.Location = New System.Drawing.Point(114, 1675)
        Me.chkPastShoulderPain.Name = "chkPastShoulderPain"
        Me.chkPastShoulderPain.Size = New System.Drawing.Size(92, 17)
        Me.chkPastShoulderPain.TabIndex = 160
        Me.chkPastShoulderPain.Text = "Shoulder Pain"
        Me.chkPastShoulderPain.UseVisualStyleBackColor = True
        '
        'chkPastFainting
        '
        Me.chkPastFainting.AutoSize = True
        Me.chkPastFainting.Location = New System.Drawing.Point(114, 1652)
        Me.chkPastFainting.Name = "chkPastFainting"
        Me.chkPastFainting.Size = New System.Drawing.Size(205, 17)
        Me.chkPastFainting.TabIndex = 158
        Me.chkPastFainting.Text = "Fainting, Visual Disturbances, Nausea"
        Me.chkPastFainting.UseVisualStyleBackColor = True
        '
        'chkPastConvulsions
        '
        Me.chkPastConvulsions.AutoSize = True
        Me.chkPastConvulsions.Location = New System.Drawing.Point(114, 1629)
        Me.chkPastConvulsions.Name = "chkPastConvulsions"
        Me.chkPastConvulsions.Size = New System.Drawing.Size(83, 17)
        Me.chkPastConvulsions.TabIndex = 156
        Me.chkPastConvulsions.Text = "Convulsions"
        Me.chkPastConvulsions.UseVisualStyleBackColor = True
        '
        'chkPastDizziness
        '
        Me.chkPastDizziness.AutoSize = True
        Me.chkPastDizziness.Location = New System.Drawing.Point(114, 1606)
        Me.chkPastDizziness.Name = "chkPastDizziness"
        Me.chkPastDizziness.Size = New System.Drawing.Size(70, 17)
        Me.chkPastDizziness.TabIndex = 154
        Me.chkPastDizziness.Text = "Dizziness"
        Me.chkPastDizziness.UseVisualStyleBackColor = True
        '
        'chkPastHeadache
        '
        Me.chkPastHeadache.AutoSize = True
        Me.chkPastHeadache.Location = New System.Drawing.Point(114, 1583)
        Me.chkPastHeadache.Name = "chkPastHeadache"
        Me.chkPastHeadache.Size = New System.Drawing.Size(76, 17)
        Me.chkPastHeadache.TabIndex = 152
        Me.chkPastHeadache.Text = "Headache"
        Me.chkPastHeadache.UseVisualStyleBackColor = True
        '
        'chkPastLowBackPain
        '
        Me.chkPastLowBackPain.AutoSize = True
        Me.chkPastLowBackPain.Location = New System.Drawing.Point(114, 1560)
        Me.chkPastLowBackPain.Name = "chkPastLowBackPain"
        Me.chkPastLowBackPain.Size = New System.Drawing.Size(98, 17)
        Me.chkPastLowBackPain.TabIndex = 150
        Me.chkPastLowBackPain.Text = "Low Back Pain"
        Me.chkPastLowBackPain.UseVisualStyleBackColor = True
        '
        'chkPastMiddleBackPain
        '
        Me.chkPastMiddleBackPain.AutoSize = True
        Me.chkPastMiddleBackPain.Location = New System.Drawing.Point(114, 1537)
        Me.chkPastMiddleBackPain.Name = "chkPastMiddleBackPain"
        Me.chkPastMiddleBackPain.Size = New System.Drawing.Size(109, 17)
        Me.chkPastMiddleBackPain.TabIndex = 148
        Me.chkPastMiddleBackPain.Text = "Middle Back Pain"
        Me.chkPastMiddleBackPain.UseVisualStyleBackColor = True
        '
        'chkPastChronicCough
        '
        Me.chkPastChronicCough.AutoSize = True
        Me.chkPastChronicCough.Location = New System.Drawing.Point(416, 1537)
        Me.chkPastChronicCough.Name = "chkPastChronicCough"
        Me.chkPastChronicCough.Size = New System.Drawing.Size(96, 17)
        Me.chkPastChronicCough.TabIndex = 188
        Me.chkPastChronicCough.Text = "Chronic Cough"
        Me.chkPastChronicCough.UseVisualStyleBackColor = True
        '
        'chkPastChronicSinusitis
        '
        Me.chkPastChronicSinusitis.AutoSize = True
        Me.chkPastChronicSinusitis.Location = New System.Drawing.Point(416, 1560)
        Me.chkPastChronicSinusitis.Name = "chkPastChronicSinusitis"
        Me.chkPastChronicSinusitis.Size = New System.Drawing.Size(103, 17)
        Me.chkPastChronicSinusitis.TabIndex = 190
        Me.chkPastChronicSinusitis.Text = "Chronic Sinusitis"
        Me.chkPastChronicSinusitis.UseVisualStyleBackColor = True
        '
        'chkPastPainfulUrination
        '
        Me.chkPastPainfulUrination.AutoSize = True
        Me.chkPastPainfulUrination.Location = New System.Drawing.Point(416, 1605)
        Me.chkPastPainfulUrination.Name = "chkPastPainfulUrination"
        Me.chkPastPainfulUrination.Size = New System.Drawing.Size(103, 17)
        Me.chkPastPainfulUrination.TabIndex = 194
        Me.chkPastPainfulUrination.Text = "Painful Urination"
        Me.chkPastPainfulUrination.UseVisualStyleBackColor = True
        '
        'chkPastFrequentUrination
        '
        Me.chkPastFrequentUrination.AutoSize = True
        Me.chkPastFrequentUrination.Location = New System.Drawing.Point(416, 1628)
        Me.chkPastFrequentUrination.Name = "chkPastFrequentUrination"
        Me.chkPastFrequentUrination.Size = New System.Drawing.Size(113, 17)
        Me.chkPastFrequentUrination.TabIndex = 196
        Me.chkPastFrequentUrination.Text = "Frequent Urination"
        Me.chkPastFrequentUrination.UseVisualStyleBackColor = True
        '
        'chkPastAbdominalPain
        '
        Me.chkPastAbdominalPain.AutoSize = True
        Me.chkPastAbdominalPain.Location = New System.Drawing.Point(416, 1651)
        Me.chkPastAbdominalPain.Name = "chkPastAbdominalPain"
        Me.chkPastAbdominalPain.Size = New System.Drawing.Size(99, 17)
        Me.chkPastAbdominalPain.TabIndex = 198
        Me.chkPastAbdominalPain.Text = "Abdominal Pain"
        Me.chkPastAbdominalPain.UseVisualStyleBackColor = True
        '
        'chkPastDifficultySwallowing
        '
        Me.chkPastDifficultySwallowing.AutoSize = True
        Me.chkPastDifficultySwallowing.Location = New System.Drawing.Point(416, 1674)
        Me.chkPastDifficultySwallowing.Name = "chkPastDifficultySwallowing"
        Me.chkPastDifficultySwallowing.Size = New System.Drawing.Size(133, 17)
        Me.chkPastDifficultySwallowing.TabIndex = 200
        Me.chkPastDifficultySwallowing.Text = "Difficulty in Swallowing"
        Me.chkPastDifficultySwallowing.UseVisualStyleBackColor = True
        '
        'chkPastDepression
        '
        Me.chkPastDepression.AutoSize = True
        Me.chkPastDepression.Location = New System.Drawing.Point(416, 1697)
        Me.chkPastDepression.Name = "chkPastDepression"
        Me.chkPastDepression.Size = New System.Drawing.Size(79, 17)
        Me.chkPastDepression.TabIndex = 202
        Me.chkPastDepression.Text = "Depression"
        Me.chkPastDepression.UseVisualStyleBackColor = True
        '
        'chkPastHighBloodPressure
        '
        Me.chkPastHighBloodPressure.AutoSize = True
        Me.chkPastHighBloodPressure.Location = New System.Drawing.Point(416, 1719)
        Me.chkPastHighBloodPressure.Name = "chkPastHighBloodPressure"
        Me.chkPastHighBloodPressure.Size = New System.Drawing.Size(122, 17)
        Me.chkPastHighBloodPressure.TabIndex = 204
        Me.chkPastHighBloodPressure.Text = "High Blood Pressure"
        Me.chkPastHighBloodPressure.UseVisualStyleBackColor = True
        '
        'chkPastAngina
        '
        Me.chkPastAngina.AutoSize = True
        Me.chkPastAngina.Location = New System.Drawing.Point(416, 1742)
        Me.chkPastAngina.Name = "chkPastAngina"
        Me.chkPastAngina.Size = New System.Drawing.Size(59, 17)
        Me.chkPastAngina.TabIndex = 206
        Me.chkPastAngina.Text = "Angina"
        Me.chkPastAngina.UseVisualStyleBackColor = True
        '
        'chkPastHeartAttack
        '
        Me.chkPastHeartAttack.AutoSize = True
        Me.chkPastHeartAttack.Location = New System.Drawing.Point(416, 1767)
        Me.chkPastHeartAttack.Name = "chkPastHeartAttack"
        Me.chkPastHeartAttack.Size = New System.Drawing.Size(86, 17)
        Me.chkPastHeartAttack.TabIndex = 208
        Me.chkPastHeartAttack.Text = "Heart Attack"
        Me.chkPastHeartAttack.UseVisualStyleBackColor = True
        '
        'chkPastStroke
        '
        Me.chkPastStroke.AutoSize = True
        Me.chkPastStroke.Location = New System.Drawing.Point(416, 1790)
        Me.chkPastStroke.Name = "chkPastStroke"
        Me.chkPastStroke.Size = New System.Drawing.Size(57, 17)
        Me.chkPastStroke.TabIndex = 210
        Me.chkPastStroke.Text = "Stroke"
        Me.chkPastStroke.UseVisualStyleBackColor = True
        '
        'chkPastAsthma
        '
        Me.chkPastAsthma.AutoSize = True
        Me.chkPastAsthma.Location = New System.Drawing.Point(416, 1813)
        Me.chkPastAsthma.Name = "chkPastAsthma"
        Me.chkPastAsthma.Size = New System.Drawing.Size(61, 17)
        Me.chkPastAsthma.TabIndex = 212
        Me.chkPastAsthma.Text = "Asthma"
        Me.chkPastAsthma.UseVisualStyleBackColor = True
        '
        'chkPastCancer
        '
        Me.chkPastCancer.AutoSize = True
        Me.chkPastCancer.Location = New System.Drawing.Point(416, 1836)
        Me.chkPastCancer.Name = "chkPastCancer"
        Me.chkPastCancer.Size = New System.Drawing.Size(60, 17)
        Me.chkPastCancer.TabIndex = 214
        Me.chkPastCancer.Text = "Cancer"
        Me.chkPastCancer.UseVisualStyleBackColor = True
        '
        'chkPastEmphysema
        '
        Me.chkPastEmphysema.AutoSize = True
        Me.chkPastEmphysema.Location = New System.Drawing.Point(416, 1859)
        Me.chkPastEmphysema.Name = "chkPastEmphysema"
        Me.chkPastEmphysema.Size = New System.Drawing.Size(163, 17)
        Me.chkPastEmphysema.TabIndex = 216
        Me.chkPastEmphysema.Text = "Emphysema (Lung Disorders)"
        Me.chkPastEmphysema.UseVisualStyleBackColor = True
        '
        'chkPastArthritis
        '
        Me.chkPastArthritis.AutoSize = True
        Me.chkPastArthritis.Location = New System.Drawing.Point(416, 1882)
        Me.chkPastArthritis.Name = "chkPastArthritis"
        Me.chkPastArthritis.Size = New System.Drawing.Size(60, 17)
        Me.chkPastArthritis.TabIndex = 218
        Me.chkPastArthritis.Text = "Arthritis"
        Me.chkPastArthritis.UseVisualStyleBackColor = True
        '
        'chkPastDiabetes
        '
        Me.chkPastDiabetes.AutoSize = True
        Me.chkPastDiabetes.Location = New System.Drawing.Point(416, 1905)
        Me.chkPastDiabetes.Name = "chkPastDiabetes"
        Me.chkPastDiabetes.Size = New System.Drawing.Size(68, 17)
        Me.chkPastDiabetes.TabIndex = 220
        Me.chkPastDiabetes.Text = "Diabetes"
        Me.chkPastDiabetes.UseVisualStyleBackColor = True
        '
        'chkPastUlcer
        '
        Me.chkPastUlcer.AutoSize = True
        Me.chkPastUlcer.Location = New System.Drawing.Point(416, 1928)
        Me.chkPastUlcer.Name = "chkPastUlcer"
        Me.chkPastUlcer.Size = New System.Drawing.Size(51, 17)
        Me.chkPastUlcer.TabIndex = 222
        Me.chkPastUlcer.Text = "Ulcer"
        Me.chkPastUlcer.UseVisualStyleBackColor = True
        '
        'chkPastBladderInfection
        '
        Me.chkPastBladderInfection.AutoSize = True
        Me.chkPastBladderInfection.Location = New System.Drawing.Point(416, 1951)
        Me.chkPastBladderInfection.Name = "chkPastBladderInfection"
        Me.chkPastBladderInfection.Size = New System.Drawing.Size(106, 17)
        Me.chkPastBladderInfection.TabIndex = 224
        Me.chkPastBladderInfection.Text = "Bladder Infection"
        Me.chkPastBladderInfection.UseVisualStyleBackColor = True
        '
        'chkPastColitis
        '
        Me.chkPastColitis.AutoSize = True
        Me.chkPastColitis.Location = New System.Drawing.Point(416, 1974)
        Me.chkPastColitis.Name = "chkPastColitis"
        Me.chkPastColitis.Size = New System.Drawing.Size(53, 17)
        Me.chkPastColitis.TabIndex = 226
        Me.chkPastColitis.Text = "Colitis"
        Me.chkPastColitis.UseVisualStyleBackColor = True
        '
        'chkPastExcessiveThirst
        '
        Me.chkPastExcessiveThirst.AutoSize = True
        Me.chkPastExcessiveThirst.Location = New System.Drawing.Point(416, 1514)
        Me.chkPastExcessiveThirst.Name = "chkPastExcessiveThirst"
        Me.chkPastExcessiveThirst.Size = New System.Drawing.Size(103, 17)
        Me.chkPastExcessiveThirst.TabIndex = 186
        Me.chkPastExcessiveThirst.Text = "Excessive Thirst"
        Me.chkPastExcessiveThirst.UseVisualStyleBackColor = True
        '
        'chkPastGeneralFatigue
        '
        Me.chkPastGeneralFatigue.AutoSize = True
        Me.chkPastGeneralFatigue.Location = New System.Drawing.Point(416, 1582)
        Me.chkPastGeneralFatigue.Name = "chkPastGeneralFatigue"
        Me.chkPastGeneralFatigue.Size = New System.Drawing.Size(101, 17)
        Me.chkPastGeneralFatigue.TabIndex = 192
        Me.chkPastGeneralFatigue.Text = "General Fatigue"
        Me.chkPastGeneralFatigue.UseVisualStyleBackColor = True
        '
        'chkPresentMiddleBackPain
        '
        Me.chkPresentMiddleBackPain.AutoSize = True
        Me.chkPresentMiddleBackPain.Location = New System.Drawing.Point(51, 1536)
        Me.chkPresentMiddleBackPain.Name = "chkPresentMiddleBackPain"
        Me.chkPresentMiddleBackPain.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentMiddleBackPain.TabIndex = 147
        Me.chkPresentMiddleBackPain.UseVisualStyleBackColor = True
        '
        'chkPresentLowBackPain
        '
        Me.chkPresentLowBackPain.AutoSize = True
        Me.chkPresentLowBackPain.Location = New System.Drawing.Point(51, 1559)
        Me.chkPresentLowBackPain.Name = "chkPresentLowBackPain"
        Me.chkPresentLowBackPain.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentLowBackPain.TabIndex = 149
        Me.chkPresentLowBackPain.UseVisualStyleBackColor = True
        '
        'chkPresentHeadache
        '
        Me.chkPresentHeadache.AutoSize = True
        Me.chkPresentHeadache.Location = New System.Drawing.Point(51, 1582)
        Me.chkPresentHeadache.Name = "chkPresentHeadache"
        Me.chkPresentHeadache.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentHeadache.TabIndex = 151
        Me.chkPresentHeadache.UseVisualStyleBackColor = True
        '
        'chkPresentDizziness
        '
        Me.chkPresentDizziness.AutoSize = True
        Me.chkPresentDizziness.Location = New System.Drawing.Point(51, 1605)
        Me.chkPresentDizziness.Name = "chkPresentDizziness"
        Me.chkPresentDizziness.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentDizziness.TabIndex = 153
        Me.chkPresentDizziness.UseVisualStyleBackColor = True
        '
        'chkPresentConvulsions
        '
        Me.chkPresentConvulsions.AutoSize = True
        Me.chkPresentConvulsions.Location = New System.Drawing.Point(51, 1628)
        Me.chkPresentConvulsions.Name = "chkPresentConvulsions"
        Me.chkPresentConvulsions.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentConvulsions.TabIndex = 155
        Me.chkPresentConvulsions.UseVisualStyleBackColor = True
        '
        'chkPresentFainting
        '
        Me.chkPresentFainting.AutoSize = True
        Me.chkPresentFainting.Location = New System.Drawing.Point(51, 1651)
        Me.chkPresentFainting.Name = "chkPresentFainting"
        Me.chkPresentFainting.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentFainting.TabIndex = 157
        Me.chkPresentFainting.UseVisualStyleBackColor = True
        '
        'chkPresentShoulderPain
        '
        Me.chkPresentShoulderPain.AutoSize = True
        Me.chkPresentShoulderPain.Location = New System.Drawing.Point(51, 1674)
        Me.chkPresentShoulderPain.Name = "chkPresentShoulderPain"
        Me.chkPresentShoulderPain.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentShoulderPain.TabIndex = 159
        Me.chkPresentShoulderPain.UseVisualStyleBackColor = True
        '
        'chkPresentPainInUpperArms
        '
        Me.chkPresentPainInUpperArms.AutoSize = True
        Me.chkPresentPainInUpperArms.Location = New System.Drawing.Point(51, 1696)
        Me.chkPresentPainInUpperArms.Name = "chkPresentPainInUpperArms"
        Me.chkPresentPainInUpperArms.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentPainInUpperArms.TabIndex = 161
        Me.chkPresentPainInUpperArms.UseVisualStyleBackColor = True
        '
        'chkPresentHandPain
        '
        Me.chkPresentHandPain.AutoSize = True
        Me.chkPresentHandPain.Location = New System.Drawing.Point(51, 1719)
        Me.chkPresentHandPain.Name = "chkPresentHandPain"
        Me.chkPresentHandPain.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentHandPain.TabIndex = 163
        Me.chkPresentHandPain.UseVisualStyleBackColor = True
        '
        'chkPresentPainInUpperLeg
        '
        Me.chkPresentPainInUpperLeg.AutoSize = True
        Me.chkPresentPainInUpperLeg.Location = New System.Drawing.Point(51, 1744)
        Me.chkPresentPainInUpperLeg.Name = "chkPresentPainInUpperLeg"
        Me.chkPresentPainInUpperLeg.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentPainInUpperLeg.TabIndex = 165
        Me.chkPresentPainInUpperLeg.UseVisualStyleBackColor = True
        '
        'chkPresentPainInLowerLeg
        '
        Me.chkPresentPainInLowerLeg.AutoSize = True
        Me.chkPresentPainInLowerLeg.Location = New System.Drawing.Point(51, 1767)
        Me.chkPresentPainInLowerLeg.Name = "chkPresentPainInLowerLeg"
        Me.chkPresentPainInLowerLeg.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentPainInLowerLeg.TabIndex = 167
        Me.chkPresentPainInLowerLeg.UseVisualStyleBackColor = True
        '
        'chkPresentPainInAnkle
        '
        Me.chkPresentPainInAnkle.AutoSize = True
        Me.chkPresentPainInAnkle.Location = New System.Drawing.Point(51, 1790)
        Me.chkPresentPainInAnkle.Name = "chkPresentPainInAnkle"
        Me.chkPresentPainInAnkle.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentPainInAnkle.TabIndex = 169
        Me.chkPresentPainInAnkle.UseVisualStyleBackColor = True
        '
        'chkPresentSwellingJoints
        '
        Me.chkPresentSwellingJoints.AutoSize = True
        Me.chkPresentSwellingJoints.Location = New System.Drawing.Point(51, 1813)
        Me.chkPresentSwellingJoints.Name = "chkPresentSwellingJoints"
        Me.chkPresentSwellingJoints.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentSwellingJoints.TabIndex = 171
        Me.chkPresentSwellingJoints.UseVisualStyleBackColor = True
        '
        'chkPresentJawPain
        '
        Me.chkPresentJawPain.AutoSize = True
        Me.chkPresentJawPain.Location = New System.Drawing.Point(51, 1836)
        Me.chkPresentJawPain.Name = "chkPresentJawPain"
        Me.chkPresentJawPain.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentJawPain.TabIndex = 173
        Me.chkPresentJawPain.UseVisualStyleBackColor = True
        '
        'chkPresentTinnitus
        '
        Me.chkPresentTinnitus.AutoSize = True
        Me.chkPresentTinnitus.Location = New System.Drawing.Point(51, 1859)
        Me.chkPresentTinnitus.Name = "chkPresentTinnitus"
        Me.chkPresentTinnitus.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentTinnitus.TabIndex = 175
        Me.chkPresentTinnitus.UseVisualStyleBackColor = True
        '
        'chkPresentRapidHeartBeat
        '
        Me.chkPresentRapidHeartBeat.AutoSize = True
        Me.chkPresentRapidHeartBeat.Location = New System.Drawing.Point(51, 1882)
        Me.chkPresentRapidHeartBeat.Name = "chkPresentRapidHeartBeat"
        Me.chkPresentRapidHeartBeat.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentRapidHeartBeat.TabIndex = 177
        Me.chkPresentRapidHeartBeat.UseVisualStyleBackColor = True
        '
        'chkPresentChestPain
        '
        Me.chkPresentChestPain.AutoSize = True
        Me.chkPresentChestPain.Location = New System.Drawing.Point(51, 1905)
        Me.chkPresentChestPain.Name = "chkPresentChestPain"
        Me.chkPresentChestPain.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentChestPain.TabIndex = 179
        Me.chkPresentChestPain.UseVisualStyleBackColor = True
        '
        'chkPresentLossOfAppetite
        '
        Me.chkPresentLossOfAppetite.AutoSize = True
        Me.chkPresentLossOfAppetite.Location = New System.Drawing.Point(51, 1928)
        Me.chkPresentLossOfAppetite.Name = "chkPresentLossOfAppetite"
        Me.chkPresentLossOfAppetite.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentLossOfAppetite.TabIndex = 181
        Me.chkPresentLossOfAppetite.UseVisualStyleBackColor = True
        '
        'chkPresentBloodDisorder
        '
        Me.chkPresentBloodDisorder.AutoSize = True
        Me.chkPresentBloodDisorder.Location = New System.Drawing.Point(51, 1951)
        Me.chkPresentBloodDisorder.Name = "chkPresentBloodDisorder"
        Me.chkPresentBloodDisorder.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentBloodDisorder.TabIndex = 183
        Me.chkPresentBloodDisorder.UseVisualStyleBackColor = True
        '
        'chkPresentNeckPain
        '
        Me.chkPresentNeckPain.AutoSize = True
        Me.chkPresentNeckPain.Location = New System.Drawing.Point(51, 1513)
        Me.chkPresentNeckPain.Name = "chkPresentNeckPain"
        Me.chkPresentNeckPain.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentNeckPain.TabIndex = 145
        Me.chkPresentNeckPain.UseVisualStyleBackColor = True
        '
        'chkPresentChronicCough
        '
        Me.chkPresentChronicCough.AutoSize = True
        Me.chkPresentChronicCough.Location = New System.Drawing.Point(353, 1536)
        Me.chkPresentChronicCough.Name = "chkPresentChronicCough"
        Me.chkPresentChronicCough.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentChronicCough.TabIndex = 187
        Me.chkPresentChronicCough.UseVisualStyleBackColor = True
        '
        'chkPresentChronicSinusitis
        '
        Me.chkPresentChronicSinusitis.AutoSize = True
        Me.chkPresentChronicSinusitis.Location = New System.Drawing.Point(353, 1559)
        Me.chkPresentChronicSinusitis.Name = "chkPresentChronicSinusitis"
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
    End Sub

End Class
