Partial Class PatientHealthInformationControl
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.chkPresentChronicSinusitis.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentChronicSinusitis.TabIndex = 189
        Me.chkPresentChronicSinusitis.UseVisualStyleBackColor = True
        '
        'chkPresentGeneralFatigue
        '
        Me.chkPresentGeneralFatigue.AutoSize = True
        Me.chkPresentGeneralFatigue.Location = New System.Drawing.Point(353, 1582)
        Me.chkPresentGeneralFatigue.Name = "chkPresentGeneralFatigue"
        Me.chkPresentGeneralFatigue.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentGeneralFatigue.TabIndex = 191
        Me.chkPresentGeneralFatigue.UseVisualStyleBackColor = True
        '
        'chkPresentPainfulUrination
        '
        Me.chkPresentPainfulUrination.AutoSize = True
        Me.chkPresentPainfulUrination.Location = New System.Drawing.Point(353, 1605)
        Me.chkPresentPainfulUrination.Name = "chkPresentPainfulUrination"
        Me.chkPresentPainfulUrination.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentPainfulUrination.TabIndex = 193
        Me.chkPresentPainfulUrination.UseVisualStyleBackColor = True
        '
        'chkPresentFrequentUrination
        '
        Me.chkPresentFrequentUrination.AutoSize = True
        Me.chkPresentFrequentUrination.Location = New System.Drawing.Point(353, 1628)
        Me.chkPresentFrequentUrination.Name = "chkPresentFrequentUrination"
        Me.chkPresentFrequentUrination.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentFrequentUrination.TabIndex = 195
        Me.chkPresentFrequentUrination.UseVisualStyleBackColor = True
        '
        'chkPresentAbdominalPain
        '
        Me.chkPresentAbdominalPain.AutoSize = True
        Me.chkPresentAbdominalPain.Location = New System.Drawing.Point(353, 1651)
        Me.chkPresentAbdominalPain.Name = "chkPresentAbdominalPain"
        Me.chkPresentAbdominalPain.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentAbdominalPain.TabIndex = 197
        Me.chkPresentAbdominalPain.UseVisualStyleBackColor = True
        '
        'chkPresentDifficultySwallowing
        '
        Me.chkPresentDifficultySwallowing.AutoSize = True
        Me.chkPresentDifficultySwallowing.Location = New System.Drawing.Point(353, 1674)
        Me.chkPresentDifficultySwallowing.Name = "chkPresentDifficultySwallowing"
        Me.chkPresentDifficultySwallowing.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentDifficultySwallowing.TabIndex = 199
        Me.chkPresentDifficultySwallowing.UseVisualStyleBackColor = True
        '
        'chkPresentDepression
        '
        Me.chkPresentDepression.AutoSize = True
        Me.chkPresentDepression.Location = New System.Drawing.Point(353, 1696)
        Me.chkPresentDepression.Name = "chkPresentDepression"
        Me.chkPresentDepression.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentDepression.TabIndex = 201
        Me.chkPresentDepression.UseVisualStyleBackColor = True
        '
        'chkPresentHighBloodPressure
        '
        Me.chkPresentHighBloodPressure.AutoSize = True
        Me.chkPresentHighBloodPressure.Location = New System.Drawing.Point(353, 1719)
        Me.chkPresentHighBloodPressure.Name = "chkPresentHighBloodPressure"
        Me.chkPresentHighBloodPressure.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentHighBloodPressure.TabIndex = 203
        Me.chkPresentHighBloodPressure.UseVisualStyleBackColor = True
        '
        'chkPresentAngina
        '
        Me.chkPresentAngina.AutoSize = True
        Me.chkPresentAngina.Location = New System.Drawing.Point(353, 1744)
        Me.chkPresentAngina.Name = "chkPresentAngina"
        Me.chkPresentAngina.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentAngina.TabIndex = 205
        Me.chkPresentAngina.UseVisualStyleBackColor = True
        '
        'chkPresentHeartAttack
        '
        Me.chkPresentHeartAttack.AutoSize = True
        Me.chkPresentHeartAttack.Location = New System.Drawing.Point(353, 1767)
        Me.chkPresentHeartAttack.Name = "chkPresentHeartAttack"
        Me.chkPresentHeartAttack.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentHeartAttack.TabIndex = 207
        Me.chkPresentHeartAttack.UseVisualStyleBackColor = True
        '
        'chkPresentStroke
        '
        Me.chkPresentStroke.AutoSize = True
        Me.chkPresentStroke.Location = New System.Drawing.Point(353, 1790)
        Me.chkPresentStroke.Name = "chkPresentStroke"
        Me.chkPresentStroke.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentStroke.TabIndex = 209
        Me.chkPresentStroke.UseVisualStyleBackColor = True
        '
        'chkPresentAsthma
        '
        Me.chkPresentAsthma.AutoSize = True
        Me.chkPresentAsthma.Location = New System.Drawing.Point(353, 1813)
        Me.chkPresentAsthma.Name = "chkPresentAsthma"
        Me.chkPresentAsthma.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentAsthma.TabIndex = 211
        Me.chkPresentAsthma.UseVisualStyleBackColor = True
        '
        'chkPresentCancer
        '
        Me.chkPresentCancer.AutoSize = True
        Me.chkPresentCancer.Location = New System.Drawing.Point(353, 1836)
        Me.chkPresentCancer.Name = "chkPresentCancer"
        Me.chkPresentCancer.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentCancer.TabIndex = 213
        Me.chkPresentCancer.UseVisualStyleBackColor = True
        '
        'chkPresentEmphysema
        '
        Me.chkPresentEmphysema.AutoSize = True
        Me.chkPresentEmphysema.Location = New System.Drawing.Point(353, 1859)
        Me.chkPresentEmphysema.Name = "chkPresentEmphysema"
        Me.chkPresentEmphysema.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentEmphysema.TabIndex = 215
        Me.chkPresentEmphysema.UseVisualStyleBackColor = True
        '
        'chkPresentArthritis
        '
        Me.chkPresentArthritis.AutoSize = True
        Me.chkPresentArthritis.Location = New System.Drawing.Point(353, 1882)
        Me.chkPresentArthritis.Name = "chkPresentArthritis"
        Me.chkPresentArthritis.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentArthritis.TabIndex = 217
        Me.chkPresentArthritis.UseVisualStyleBackColor = True
        '
        'chkPresentDiabetes
        '
        Me.chkPresentDiabetes.AutoSize = True
        Me.chkPresentDiabetes.Location = New System.Drawing.Point(353, 1905)
        Me.chkPresentDiabetes.Name = "chkPresentDiabetes"
        Me.chkPresentDiabetes.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentDiabetes.TabIndex = 219
        Me.chkPresentDiabetes.UseVisualStyleBackColor = True
        '
        'chkPresentUlcer
        '
        Me.chkPresentUlcer.AutoSize = True
        Me.chkPresentUlcer.Location = New System.Drawing.Point(353, 1928)
        Me.chkPresentUlcer.Name = "chkPresentUlcer"
        Me.chkPresentUlcer.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentUlcer.TabIndex = 221
        Me.chkPresentUlcer.UseVisualStyleBackColor = True
        '
        'chkPresentBladderInfection
        '
        Me.chkPresentBladderInfection.AutoSize = True
        Me.chkPresentBladderInfection.Location = New System.Drawing.Point(353, 1951)
        Me.chkPresentBladderInfection.Name = "chkPresentBladderInfection"
        Me.chkPresentBladderInfection.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentBladderInfection.TabIndex = 223
        Me.chkPresentBladderInfection.UseVisualStyleBackColor = True
        '
        'chkPresentExcessiveThirst
        '
        Me.chkPresentExcessiveThirst.AutoSize = True
        Me.chkPresentExcessiveThirst.Location = New System.Drawing.Point(353, 1513)
        Me.chkPresentExcessiveThirst.Name = "chkPresentExcessiveThirst"
        Me.chkPresentExcessiveThirst.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentExcessiveThirst.TabIndex = 185
        Me.chkPresentExcessiveThirst.UseVisualStyleBackColor = True
        '
        'chkPresentColitis
        '
        Me.chkPresentColitis.AutoSize = True
        Me.chkPresentColitis.Location = New System.Drawing.Point(353, 1974)
        Me.chkPresentColitis.Name = "chkPresentColitis"
        Me.chkPresentColitis.Size = New System.Drawing.Size(15, 14)
        Me.chkPresentColitis.TabIndex = 225
        Me.chkPresentColitis.UseVisualStyleBackColor = True
        '
        'lblDescribePain
        '
        Me.lblDescribePain.AutoSize = True
        Me.lblDescribePain.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblDescribePain.Location = New System.Drawing.Point(11, 1994)
        Me.lblDescribePain.Name = "lblDescribePain"
        Me.lblDescribePain.Size = New System.Drawing.Size(354, 13)
        Me.lblDescribePain.TabIndex = 0
        Me.lblDescribePain.Text = "4. Please describe the character of the patients current pain:"
        '
        'chkCurrentPainTingling
        '
        Me.chkCurrentPainTingling.AutoSize = True
        Me.chkCurrentPainTingling.Location = New System.Drawing.Point(228, 2021)
        Me.chkCurrentPainTingling.Name = "chkCurrentPainTingling"
        Me.chkCurrentPainTingling.Size = New System.Drawing.Size(63, 17)
        Me.chkCurrentPainTingling.TabIndex = 229
        Me.chkCurrentPainTingling.Text = "Tingling"
        Me.chkCurrentPainTingling.UseVisualStyleBackColor = True
        '
        'chkCurrentPainBurning
        '
        Me.chkCurrentPainBurning.AutoSize = True
        Me.chkCurrentPainBurning.Location = New System.Drawing.Point(122, 2067)
        Me.chkCurrentPainBurning.Name = "chkCurrentPainBurning"
        Me.chkCurrentPainBurning.Size = New System.Drawing.Size(62, 17)
        Me.chkCurrentPainBurning.TabIndex = 236
        Me.chkCurrentPainBurning.Text = "Burning"
        Me.chkCurrentPainBurning.UseVisualStyleBackColor = True
        '
        'chkCurrentPainGripping
        '
        Me.chkCurrentPainGripping.AutoSize = True
        Me.chkCurrentPainGripping.Location = New System.Drawing.Point(326, 2067)
        Me.chkCurrentPainGripping.Name = "chkCurrentPainGripping"
        Me.chkCurrentPainGripping.Size = New System.Drawing.Size(125, 17)
        Me.chkCurrentPainGripping.TabIndex = 238
        Me.chkCurrentPainGripping.Text = "Gripping/Constricting"
        Me.chkCurrentPainGripping.UseVisualStyleBackColor = True
        '
        'chkCurrentPainShooting
        '
        Me.chkCurrentPainShooting.AutoSize = True
        Me.chkCurrentPainShooting.Location = New System.Drawing.Point(26, 2044)
        Me.chkCurrentPainShooting.Name = "chkCurrentPainShooting"
        Me.chkCurrentPainShooting.Size = New System.Drawing.Size(68, 17)
        Me.chkCurrentPainShooting.TabIndex = 231
        Me.chkCurrentPainShooting.Text = "Shooting"
        Me.chkCurrentPainShooting.UseVisualStyleBackColor = True
        '
        'chkCurrentPainNumbness
        '
        Me.chkCurrentPainNumbness.AutoSize = True
        Me.chkCurrentPainNumbness.Location = New System.Drawing.Point(122, 2044)
        Me.chkCurrentPainNumbness.Name = "chkCurrentPainNumbness"
        Me.chkCurrentPainNumbness.Size = New System.Drawing.Size(76, 17)
        Me.chkCurrentPainNumbness.TabIndex = 232
        Me.chkCurrentPainNumbness.Text = "Numbness"
        Me.chkCurrentPainNumbness.UseVisualStyleBackColor = True
        '
        'chkCurrentPainThrobbing
        '
        Me.chkCurrentPainThrobbing.AutoSize = True
        Me.chkCurrentPainThrobbing.Location = New System.Drawing.Point(326, 2044)
        Me.chkCurrentPainThrobbing.Name = "chkCurrentPainThrobbing"
        Me.chkCurrentPainThrobbing.Size = New System.Drawing.Size(121, 17)
        Me.chkCurrentPainThrobbing.TabIndex = 234
        Me.chkCurrentPainThrobbing.Text = "Throbbing/Gnawing"
        Me.chkCurrentPainThrobbing.UseVisualStyleBackColor = True
        '
        'chkCurrentPainWeakness
        '
        Me.chkCurrentPainWeakness.AutoSize = True
        Me.chkCurrentPainWeakness.Location = New System.Drawing.Point(122, 2021)
        Me.chkCurrentPainWeakness.Name = "chkCurrentPainWeakness"
        Me.chkCurrentPainWeakness.Size = New System.Drawing.Size(77, 17)
        Me.chkCurrentPainWeakness.TabIndex = 228
        Me.chkCurrentPainWeakness.Text = "Weakness"
        Me.chkCurrentPainWeakness.UseVisualStyleBackColor = True
        '
        'chkCurrentPainSoreness
        '
        Me.chkCurrentPainSoreness.AutoSize = True
        Me.chkCurrentPainSoreness.Location = New System.Drawing.Point(26, 2067)
        Me.chkCurrentPainSoreness.Name = "chkCurrentPainSoreness"
        Me.chkCurrentPainSoreness.Size = New System.Drawing.Size(70, 17)
        Me.chkCurrentPainSoreness.TabIndex = 235
        Me.chkCurrentPainSoreness.Text = "Soreness"
        Me.chkCurrentPainSoreness.UseVisualStyleBackColor = True
        '
        'chkCurrentPainDull
        '
        Me.chkCurrentPainDull.AutoSize = True
        Me.chkCurrentPainDull.Location = New System.Drawing.Point(26, 2021)
        Me.chkCurrentPainDull.Name = "chkCurrentPainDull"
        Me.chkCurrentPainDull.Size = New System.Drawing.Size(44, 17)
        Me.chkCurrentPainDull.TabIndex = 227
        Me.chkCurrentPainDull.Text = "Dull"
        Me.chkCurrentPainDull.UseVisualStyleBackColor = True
        '
        'chkCurrentPainAches
        '
        Me.chkCurrentPainAches.AutoSize = True
        Me.chkCurrentPainAches.Location = New System.Drawing.Point(228, 2067)
        Me.chkCurrentPainAches.Name = "chkCurrentPainAches"
        Me.chkCurrentPainAches.Size = New System.Drawing.Size(56, 17)
        Me.chkCurrentPainAches.TabIndex = 237
        Me.chkCurrentPainAches.Text = "Aches"
        Me.chkCurrentPainAches.UseVisualStyleBackColor = True
        '
        'chkCurrentPainSharpDull
        '
        Me.chkCurrentPainSharpDull.AutoSize = True
        Me.chkCurrentPainSharpDull.Location = New System.Drawing.Point(228, 2044)
        Me.chkCurrentPainSharpDull.Name = "chkCurrentPainSharpDull"
        Me.chkCurrentPainSharpDull.Size = New System.Drawing.Size(77, 17)
        Me.chkCurrentPainSharpDull.TabIndex = 233
        Me.chkCurrentPainSharpDull.Text = "Sharp/Dull"
        Me.chkCurrentPainSharpDull.UseVisualStyleBackColor = True
        '
        'chkCurrentPainSharpShooting
        '
        Me.chkCurrentPainSharpShooting.AutoSize = True
        Me.chkCurrentPainSharpShooting.Location = New System.Drawing.Point(326, 2021)
        Me.chkCurrentPainSharpShooting.Name = "chkCurrentPainSharpShooting"
        Me.chkCurrentPainSharpShooting.Size = New System.Drawing.Size(101, 17)
        Me.chkCurrentPainSharpShooting.TabIndex = 230
        Me.chkCurrentPainSharpShooting.Text = "Sharp/Shooting"
        Me.chkCurrentPainSharpShooting.UseVisualStyleBackColor = True
        '
        'lblDidYourProblemBegin
        '
        Me.lblDidYourProblemBegin.AutoSize = True
        Me.lblDidYourProblemBegin.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblDidYourProblemBegin.Location = New System.Drawing.Point(6, 4)
        Me.lblDidYourProblemBegin.Name = "lblDidYourProblemBegin"
        Me.lblDidYourProblemBegin.Size = New System.Drawing.Size(156, 13)
        Me.lblDidYourProblemBegin.TabIndex = 0
        Me.lblDidYourProblemBegin.Text = "5. Did your problem begin:"
        '
        'lblDescribeHowProblemBegan
        '
        Me.lblDescribeHowProblemBegan.AutoSize = True
        Me.lblDescribeHowProblemBegan.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblDescribeHowProblemBegan.Location = New System.Drawing.Point(11, 2178)
        Me.lblDescribeHowProblemBegan.Name = "lblDescribeHowProblemBegan"
        Me.lblDescribeHowProblemBegan.Size = New System.Drawing.Size(218, 13)
        Me.lblDescribeHowProblemBegan.TabIndex = 0
        Me.lblDescribeHowProblemBegan.Text = "6. Describe how your problem began:"
        '
        'txtDescribeHowProblemBegan
        '
        Me.txtDescribeHowProblemBegan.Location = New System.Drawing.Point(15, 2194)
        Me.txtDescribeHowProblemBegan.MaxLength = 255
        Me.txtDescribeHowProblemBegan.Multiline = True
        Me.txtDescribeHowProblemBegan.Name = "txtDescribeHowProblemBegan"
        Me.txtDescribeHowProblemBegan.Size = New System.Drawing.Size(551, 57)
        Me.txtDescribeHowProblemBegan.TabIndex = 240
        '
        'txtProblemBeganOther
        '
        Me.txtProblemBeganOther.Enabled = False
        Me.txtProblemBeganOther.Location = New System.Drawing.Point(76, 52)
        Me.txtProblemBeganOther.MaxLength = 50
        Me.txtProblemBeganOther.Name = "txtProblemBeganOther"
        Me.txtProblemBeganOther.Size = New System.Drawing.Size(272, 20)
        Me.txtProblemBeganOther.TabIndex = 6
        '
        'lblWhatTreatementReceived
        '
        Me.lblWhatTreatementReceived.AutoSize = True
        Me.lblWhatTreatementReceived.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWhatTreatementReceived.Location = New System.Drawing.Point(11, 2266)
        Me.lblWhatTreatementReceived.Name = "lblWhatTreatementReceived"
        Me.lblWhatTreatementReceived.Size = New System.Drawing.Size(370, 13)
        Me.lblWhatTreatementReceived.TabIndex = 0
        Me.lblWhatTreatementReceived.Text = "7. What treatment have you received for this present condition?"
        '
        'chkTreatmentReceivedSurgery
        '
        Me.chkTreatmentReceivedSurgery.AutoSize = True
        Me.chkTreatmentReceivedSurgery.Location = New System.Drawing.Point(123, 2315)
        Me.chkTreatmentReceivedSurgery.Name = "chkTreatmentReceivedSurgery"
        Me.chkTreatmentReceivedSurgery.Size = New System.Drawing.Size(62, 17)
        Me.chkTreatmentReceivedSurgery.TabIndex = 246
        Me.chkTreatmentReceivedSurgery.Text = "Surgery"
        Me.chkTreatmentReceivedSurgery.UseVisualStyleBackColor = True
        '
        'chkTreatmentReceivedOther
        '
        Me.chkTreatmentReceivedOther.AutoSize = True
        Me.chkTreatmentReceivedOther.Location = New System.Drawing.Point(26, 2338)
        Me.chkTreatmentReceivedOther.Name = "chkTreatmentReceivedOther"
        Me.chkTreatmentReceivedOther.Size = New System.Drawing.Size(52, 17)
        Me.chkTreatmentReceivedOther.TabIndex = 248
        Me.chkTreatmentReceivedOther.Text = "Other"
        Me.chkTreatmentReceivedOther.UseVisualStyleBackColor = True
        '
        'chkTreatmentReceivedOccupationalTherapy
        '
        Me.chkTreatmentReceivedOccupationalTherapy.AutoSize = True
        Me.chkTreatmentReceivedOccupationalTherapy.Location = New System.Drawing.Point(345, 2315)
        Me.chkTreatmentReceivedOccupationalTherapy.Name = "chkTreatmentReceivedOccupationalTherapy"
        Me.chkTreatmentReceivedOccupationalTherapy.Size = New System.Drawing.Size(131, 17)
        Me.chkTreatmentReceivedOccupationalTherapy.TabIndex = 248
        Me.chkTreatmentReceivedOccupationalTherapy.Text = "Occupational Therapy"
        Me.chkTreatmentReceivedOccupationalTherapy.UseVisualStyleBackColor = True
        '
        'chkTreatmentReceivedAcupuncture
        '
        Me.chkTreatmentReceivedAcupuncture.AutoSize = True
        Me.chkTreatmentReceivedAcupuncture.Location = New System.Drawing.Point(228, 2292)
        Me.chkTreatmentReceivedAcupuncture.Name = "chkTreatmentReceivedAcupuncture"
        Me.chkTreatmentReceivedAcupuncture.Size = New System.Drawing.Size(87, 17)
        Me.chkTreatmentReceivedAcupuncture.TabIndex = 243
        Me.chkTreatmentReceivedAcupuncture.Text = "Acupuncture"
        Me.chkTreatmentReceivedAcupuncture.UseVisualStyleBackColor = True
        '
        'chkTreatmentReceivedXRay
        '
        Me.chkTreatmentReceivedXRay.AutoSize = True
        Me.chkTreatmentReceivedXRay.Location = New System.Drawing.Point(122, 2292)
        Me.chkTreatmentReceivedXRay.Name = "chkTreatmentReceivedXRay"
        Me.chkTreatmentReceivedXRay.Size = New System.Drawing.Size(55, 17)
        Me.chkTreatmentReceivedXRay.TabIndex = 242
        Me.chkTreatmentReceivedXRay.Text = "X-Ray"
        Me.chkTreatmentReceivedXRay.UseVisualStyleBackColor = True
        '
        'chkTreatmentReceivedMedicine
        '
        Me.chkTreatmentReceivedMedicine.AutoSize = True
        Me.chkTreatmentReceivedMedicine.Location = New System.Drawing.Point(26, 2315)
        Me.chkTreatmentReceivedMedicine.Name = "chkTreatmentReceivedMedicine"
        Me.chkTreatmentReceivedMedicine.Size = New System.Drawing.Size(69, 17)
        Me.chkTreatmentReceivedMedicine.TabIndex = 245
        Me.chkTreatmentReceivedMedicine.Text = "Medicine"
        Me.chkTreatmentReceivedMedicine.UseVisualStyleBackColor = True
        '
        'chkTreatmentReceivedChiropractic
        '
        Me.chkTreatmentReceivedChiropractic.AutoSize = True
        Me.chkTreatmentReceivedChiropractic.Location = New System.Drawing.Point(26, 2292)
        Me.chkTreatmentReceivedChiropractic.Name = "chkTreatmentReceivedChiropractic"
        Me.chkTreatmentReceivedChiropractic.Size = New System.Drawing.Size(82, 17)
        Me.chkTreatmentReceivedChiropractic.TabIndex = 241
        Me.chkTreatmentReceivedChiropractic.Text = "Chiropractic"
        Me.chkTreatmentReceivedChiropractic.UseVisualStyleBackColor = True
        '
        'chkTreatmentReceivedPhysicalTherapy
        '
        Me.chkTreatmentReceivedPhysicalTherapy.AutoSize = True
        Me.chkTreatmentReceivedPhysicalTherapy.Location = New System.Drawing.Point(346, 2292)
        Me.chkTreatmentReceivedPhysicalTherapy.Name = "chkTreatmentReceivedPhysicalTherapy"
        Me.chkTreatmentReceivedPhysicalTherapy.Size = New System.Drawing.Size(107, 17)
        Me.chkTreatmentReceivedPhysicalTherapy.TabIndex = 244
        Me.chkTreatmentReceivedPhysicalTherapy.Text = "Physical Therapy"
        Me.chkTreatmentReceivedPhysicalTherapy.UseVisualStyleBackColor = True
        '
        'chkTreatmentReceivedSpinalInjections
        '
        Me.chkTreatmentReceivedSpinalInjections.AutoSize = True
        Me.chkTreatmentReceivedSpinalInjections.Location = New System.Drawing.Point(229, 2315)
        Me.chkTreatmentReceivedSpinalInjections.Name = "chkTreatmentReceivedSpinalInjections"
        Me.chkTreatmentReceivedSpinalInjections.Size = New System.Drawing.Size(103, 17)
        Me.chkTreatmentReceivedSpinalInjections.TabIndex = 247
        Me.chkTreatmentReceivedSpinalInjections.Text = "Spinal Injections"
        Me.chkTreatmentReceivedSpinalInjections.UseVisualStyleBackColor = True
        '
        'txtTreatmentReceivedOther
        '
        Me.txtTreatmentReceivedOther.Location = New System.Drawing.Point(78, 2336)
        Me.txtTreatmentReceivedOther.Name = "txtTreatmentReceivedOther"
        Me.txtTreatmentReceivedOther.Size = New System.Drawing.Size(308, 20)
        Me.txtTreatmentReceivedOther.TabIndex = 249
        '
        'lblTreatedPreviously
        '
        Me.lblTreatedPreviously.AutoSize = True
        Me.lblTreatedPreviously.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTreatedPreviously.Location = New System.Drawing.Point(12, 2369)
        Me.lblTreatedPreviously.Name = "lblTreatedPreviously"
        Me.lblTreatedPreviously.Size = New System.Drawing.Size(350, 13)
        Me.lblTreatedPreviously.TabIndex = 0
        Me.lblTreatedPreviously.Text = "8. Have you been treated previously for the same condition?"
        '
        'lblTreatedPreviouslyIfYes
        '
        Me.lblTreatedPreviouslyIfYes.AutoSize = True
        Me.lblTreatedPreviouslyIfYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblTreatedPreviouslyIfYes.Location = New System.Drawing.Point(23, 2419)
        Me.lblTreatedPreviouslyIfYes.Name = "lblTreatedPreviouslyIfYes"
        Me.lblTreatedPreviouslyIfYes.Size = New System.Drawing.Size(63, 13)
        Me.lblTreatedPreviouslyIfYes.TabIndex = 0
        Me.lblTreatedPreviouslyIfYes.Text = "If yes, by:"
        '
        'panTreatedPreviously
        '
        Me.panTreatedPreviously.Controls.Add(Me.rbTreatedPreviouslyNo)
        Me.panTreatedPreviously.Controls.Add(Me.rbTreatedPreviouslyYes)
        Me.panTreatedPreviously.Location = New System.Drawing.Point(26, 2390)
        Me.panTreatedPreviously.Name = "panTreatedPreviously"
        Me.panTreatedPreviously.Size = New System.Drawing.Size(105, 26)
        Me.panTreatedPreviously.TabIndex = 250
        '
        'rbTreatedPreviouslyNo
        '
        Me.rbTreatedPreviouslyNo.AutoSize = True
        Me.rbTreatedPreviouslyNo.Location = New System.Drawing.Point(56, 3)
        Me.rbTreatedPreviouslyNo.Name = "rbTreatedPreviouslyNo"
        Me.rbTreatedPreviouslyNo.Size = New System.Drawing.Size(39, 17)
        Me.rbTreatedPreviouslyNo.TabIndex = 1
        Me.rbTreatedPreviouslyNo.TabStop = True
        Me.rbTreatedPreviouslyNo.Text = "No"
        Me.rbTreatedPreviouslyNo.UseVisualStyleBackColor = True
        '
        'rbTreatedPreviouslyYes
        '
        Me.rbTreatedPreviouslyYes.AutoSize = True
        Me.rbTreatedPreviouslyYes.Location = New System.Drawing.Point(3, 3)
        Me.rbTreatedPreviouslyYes.Name = "rbTreatedPreviouslyYes"
        Me.rbTreatedPreviouslyYes.Size = New System.Drawing.Size(43, 17)
        Me.rbTreatedPreviouslyYes.TabIndex = 0
        Me.rbTreatedPreviouslyYes.TabStop = True
        Me.rbTreatedPreviouslyYes.Text = "Yes"
        Me.rbTreatedPreviouslyYes.UseVisualStyleBackColor = True
        '
        'chkTreatedPreviouslyOther
        '
        Me.chkTreatedPreviouslyOther.AutoSize = True
        Me.chkTreatedPreviouslyOther.Enabled = False
        Me.chkTreatedPreviouslyOther.Location = New System.Drawing.Point(97, 2511)
        Me.chkTreatedPreviouslyOther.Name = "chkTreatedPreviouslyOther"
        Me.chkTreatedPreviouslyOther.Size = New System.Drawing.Size(52, 17)
        Me.chkTreatedPreviouslyOther.TabIndex = 255
        Me.chkTreatedPreviouslyOther.Text = "Other"
        Me.chkTreatedPreviouslyOther.UseVisualStyleBackColor = True
        '
        'chkTreatedPreviouslyOccupationalTherapist
        '
        Me.chkTreatedPreviouslyOccupationalTherapist.AutoSize = True
        Me.chkTreatedPreviouslyOccupationalTherapist.Enabled = False
        Me.chkTreatedPreviouslyOccupationalTherapist.Location = New System.Drawing.Point(97, 2465)
        Me.chkTreatedPreviouslyOccupationalTherapist.Name = "chkTreatedPreviouslyOccupationalTherapist"
        Me.chkTreatedPreviouslyOccupationalTherapist.Size = New System.Drawing.Size(136, 17)
        Me.chkTreatedPreviouslyOccupationalTherapist.TabIndex = 253
        Me.chkTreatedPreviouslyOccupationalTherapist.Text = "Occupational Therapist"
        Me.chkTreatedPreviouslyOccupationalTherapist.UseVisualStyleBackColor = True
        '
        'chkTreatedPreviouslyPhysicalTherapist
        '
        Me.chkTreatedPreviouslyPhysicalTherapist.AutoSize = True
        Me.chkTreatedPreviouslyPhysicalTherapist.Enabled = False
        Me.chkTreatedPreviouslyPhysicalTherapist.Location = New System.Drawing.Point(97, 2488)
        Me.chkTreatedPreviouslyPhysicalTherapist.Name = "chkTreatedPreviouslyPhysicalTherapist"
        Me.chkTreatedPreviouslyPhysicalTherapist.Size = New System.Drawing.Size(112, 17)
        Me.chkTreatedPreviouslyPhysicalTherapist.TabIndex = 254
        Me.chkTreatedPreviouslyPhysicalTherapist.Text = "Physical Therapist"
        Me.chkTreatedPreviouslyPhysicalTherapist.UseVisualStyleBackColor = True
        '
        'chkTreatedPreviouslyChiropractor
        '
        Me.chkTreatedPreviouslyChiropractor.AutoSize = True
        Me.chkTreatedPreviouslyChiropractor.Enabled = False
        Me.chkTreatedPreviouslyChiropractor.Location = New System.Drawing.Point(97, 2442)
        Me.chkTreatedPreviouslyChiropractor.Name = "chkTreatedPreviouslyChiropractor"
        Me.chkTreatedPreviouslyChiropractor.Size = New System.Drawing.Size(83, 17)
        Me.chkTreatedPreviouslyChiropractor.TabIndex = 252
        Me.chkTreatedPreviouslyChiropractor.Text = "Chiropractor"
        Me.chkTreatedPreviouslyChiropractor.UseVisualStyleBackColor = True
        '
        'chkTreatedPreviouslyMD
        '
        Me.chkTreatedPreviouslyMD.AutoSize = True
        Me.chkTreatedPreviouslyMD.Enabled = False
        Me.chkTreatedPreviouslyMD.Location = New System.Drawing.Point(97, 2419)
        Me.chkTreatedPreviouslyMD.Name = "chkTreatedPreviouslyMD"
        Me.chkTreatedPreviouslyMD.Size = New System.Drawing.Size(43, 17)
        Me.chkTreatedPreviouslyMD.TabIndex = 251
        Me.chkTreatedPreviouslyMD.Text = "MD"
        Me.chkTreatedPreviouslyMD.UseVisualStyleBackColor = True
        '
        'txtTreatedPreviouslyOther
        '
        Me.txtTreatedPreviouslyOther.Enabled = False
        Me.txtTreatedPreviouslyOther.Location = New System.Drawing.Point(155, 2511)
        Me.txtTreatedPreviouslyOther.MaxLength = 50
        Me.txtTreatedPreviouslyOther.Name = "txtTreatedPreviouslyOther"
        Me.txtTreatedPreviouslyOther.Size = New System.Drawing.Size(308, 20)
        Me.txtTreatedPreviouslyOther.TabIndex = 256
        '
        'lblWhatMakesProblemBetter
        '
        Me.lblWhatMakesProblemBetter.AutoSize = True
        Me.lblWhatMakesProblemBetter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWhatMakesProblemBetter.Location = New System.Drawing.Point(8, 2547)
        Me.lblWhatMakesProblemBetter.Name = "lblWhatMakesProblemBetter"
        Me.lblWhatMakesProblemBetter.Size = New System.Drawing.Size(212, 13)
        Me.lblWhatMakesProblemBetter.TabIndex = 0
        Me.lblWhatMakesProblemBetter.Text = "9. What makes your problem better?"
        '
        'chkProblemBetterOther
        '
        Me.chkProblemBetterOther.AutoSize = True
        Me.chkProblemBetterOther.Location = New System.Drawing.Point(274, 2595)
        Me.chkProblemBetterOther.Name = "chkProblemBetterOther"
        Me.chkProblemBetterOther.Size = New System.Drawing.Size(52, 17)
        Me.chkProblemBetterOther.TabIndex = 264
        Me.chkProblemBetterOther.Text = "Other"
        Me.chkProblemBetterOther.UseVisualStyleBackColor = True
        '
        'chkProblemBetterNothing
        '
        Me.chkProblemBetterNothing.AutoSize = True
        Me.chkProblemBetterNothing.Location = New System.Drawing.Point(21, 2572)
        Me.chkProblemBetterNothing.Name = "chkProblemBetterNothing"
        Me.chkProblemBetterNothing.Size = New System.Drawing.Size(63, 17)
        Me.chkProblemBetterNothing.TabIndex = 257
        Me.chkProblemBetterNothing.Text = "Nothing"
        Me.chkProblemBetterNothing.UseVisualStyleBackColor = True
        '
        'chkProblemBetterStanding
        '
        Me.chkProblemBetterStanding.AutoSize = True
        Me.chkProblemBetterStanding.Location = New System.Drawing.Point(185, 2595)
        Me.chkProblemBetterStanding.Name = "chkProblemBetterStanding"
        Me.chkProblemBetterStanding.Size = New System.Drawing.Size(68, 17)
        Me.chkProblemBetterStanding.TabIndex = 263
        Me.chkProblemBetterStanding.Text = "Standing"
        Me.chkProblemBetterStanding.UseVisualStyleBackColor = True
        '
        'chkProblemBetterWalking
        '
        Me.chkProblemBetterWalking.AutoSize = True
        Me.chkProblemBetterWalking.Location = New System.Drawing.Point(185, 2572)
        Me.chkProblemBetterWalking.Name = "chkProblemBetterWalking"
        Me.chkProblemBetterWalking.Size = New System.Drawing.Size(65, 17)
        Me.chkProblemBetterWalking.TabIndex = 259
        Me.chkProblemBetterWalking.Text = "Walking"
        Me.chkProblemBetterWalking.UseVisualStyleBackColor = True
        '
        'chkProblemBetterSitting
        '
        Me.chkProblemBetterSitting.AutoSize = True
        Me.chkProblemBetterSitting.Location = New System.Drawing.Point(97, 2595)
        Me.chkProblemBetterSitting.Name = "chkProblemBetterSitting"
        Me.chkProblemBetterSitting.Size = New System.Drawing.Size(55, 17)
        Me.chkProblemBetterSitting.TabIndex = 262
        Me.chkProblemBetterSitting.Text = "Sitting"
        Me.chkProblemBetterSitting.UseVisualStyleBackColor = True
        '
        'chkProblemBetterInactivity
        '
        Me.chkProblemBetterInactivity.AutoSize = True
        Me.chkProblemBetterInactivity.Location = New System.Drawing.Point(20, 2595)
        Me.chkProblemBetterInactivity.Name = "chkProblemBetterInactivity"
        Me.chkProblemBetterInactivity.Size = New System.Drawing.Size(68, 17)
        Me.chkProblemBetterInactivity.TabIndex = 261
        Me.chkProblemBetterInactivity.Text = "Inactivity"
        Me.chkProblemBetterInactivity.UseVisualStyleBackColor = True
        '
        'chkProblemBetterLyingDown
        '
        Me.chkProblemBetterLyingDown.AutoSize = True
        Me.chkProblemBetterLyingDown.Location = New System.Drawing.Point(97, 2572)
        Me.chkProblemBetterLyingDown.Name = "chkProblemBetterLyingDown"
        Me.chkProblemBetterLyingDown.Size = New System.Drawing.Size(82, 17)
        Me.chkProblemBetterLyingDown.TabIndex = 258
        Me.chkProblemBetterLyingDown.Text = "Lying Down"
        Me.chkProblemBetterLyingDown.UseVisualStyleBackColor = True
        '
        'chkProblemBetterMovement
        '
        Me.chkProblemBetterMovement.AutoSize = True
        Me.chkProblemBetterMovement.Location = New System.Drawing.Point(274, 2572)
        Me.chkProblemBetterMovement.Name = "chkProblemBetterMovement"
        Me.chkProblemBetterMovement.Size = New System.Drawing.Size(121, 17)
        Me.chkProblemBetterMovement.TabIndex = 260
        Me.chkProblemBetterMovement.Text = "Movement/Exercise"
        Me.chkProblemBetterMovement.UseVisualStyleBackColor = True
        '
        'txtProblemBetterOther
        '
        Me.txtProblemBetterOther.Location = New System.Drawing.Point(329, 2595)
        Me.txtProblemBetterOther.MaxLength = 50
        Me.txtProblemBetterOther.Name = "txtProblemBetterOther"
        Me.txtProblemBetterOther.Size = New System.Drawing.Size(223, 20)
        Me.txtProblemBetterOther.TabIndex = 265
        '
        'txtProblemWorseOther
        '
        Me.txtProblemWorseOther.Location = New System.Drawing.Point(327, 2689)
        Me.txtProblemWorseOther.MaxLength = 50
        Me.txtProblemWorseOther.Name = "txtProblemWorseOther"
        Me.txtProblemWorseOther.Size = New System.Drawing.Size(225, 20)
        Me.txtProblemWorseOther.TabIndex = 274
        '
        'chkProblemWorseMovement
        '
        Me.chkProblemWorseMovement.AutoSize = True
        Me.chkProblemWorseMovement.Location = New System.Drawing.Point(272, 2666)
        Me.chkProblemWorseMovement.Name = "chkProblemWorseMovement"
        Me.chkProblemWorseMovement.Size = New System.Drawing.Size(121, 17)
        Me.chkProblemWorseMovement.TabIndex = 269
        Me.chkProblemWorseMovement.Text = "Movement/Exercise"
        Me.chkProblemWorseMovement.UseVisualStyleBackColor = True
        '
        'chkProblemWorseLyingDown
        '
        Me.chkProblemWorseLyingDown.AutoSize = True
        Me.chkProblemWorseLyingDown.Location = New System.Drawing.Point(95, 2666)
        Me.chkProblemWorseLyingDown.Name = "chkProblemWorseLyingDown"
        Me.chkProblemWorseLyingDown.Size = New System.Drawing.Size(82, 17)
        Me.chkProblemWorseLyingDown.TabIndex = 267
        Me.chkProblemWorseLyingDown.Text = "Lying Down"
        Me.chkProblemWorseLyingDown.UseVisualStyleBackColor = True
        '
        'chkProblemWorseInactivity
        '
        Me.chkProblemWorseInactivity.AutoSize = True
        Me.chkProblemWorseInactivity.Location = New System.Drawing.Point(18, 2689)
        Me.chkProblemWorseInactivity.Name = "chkProblemWorseInactivity"
        Me.chkProblemWorseInactivity.Size = New System.Drawing.Size(68, 17)
        Me.chkProblemWorseInactivity.TabIndex = 270
        Me.chkProblemWorseInactivity.Text = "Inactivity"
        Me.chkProblemWorseInactivity.UseVisualStyleBackColor = True
        '
        'chkProblemWorseSitting
        '
        Me.chkProblemWorseSitting.AutoSize = True
        Me.chkProblemWorseSitting.Location = New System.Drawing.Point(95, 2689)
        Me.chkProblemWorseSitting.Name = "chkProblemWorseSitting"
        Me.chkProblemWorseSitting.Size = New System.Drawing.Size(55, 17)
        Me.chkProblemWorseSitting.TabIndex = 271
        Me.chkProblemWorseSitting.Text = "Sitting"
        Me.chkProblemWorseSitting.UseVisualStyleBackColor = True
        '
        'chkProblemWorseWalking
        '
        Me.chkProblemWorseWalking.AutoSize = True
        Me.chkProblemWorseWalking.Location = New System.Drawing.Point(183, 2666)
        Me.chkProblemWorseWalking.Name = "chkProblemWorseWalking"
        Me.chkProblemWorseWalking.Size = New System.Drawing.Size(65, 17)
        Me.chkProblemWorseWalking.TabIndex = 268
        Me.chkProblemWorseWalking.Text = "Walking"
        Me.chkProblemWorseWalking.UseVisualStyleBackColor = True
        '
        'chkProblemWorseStanding
        '
        Me.chkProblemWorseStanding.AutoSize = True
        Me.chkProblemWorseStanding.Location = New System.Drawing.Point(183, 2689)
        Me.chkProblemWorseStanding.Name = "chkProblemWorseStanding"
        Me.chkProblemWorseStanding.Size = New System.Drawing.Size(68, 17)
        Me.chkProblemWorseStanding.TabIndex = 272
        Me.chkProblemWorseStanding.Text = "Standing"
        Me.chkProblemWorseStanding.UseVisualStyleBackColor = True
        '
        'chkProblemWorseNothing
        '
        Me.chkProblemWorseNothing.AutoSize = True
        Me.chkProblemWorseNothing.Location = New System.Drawing.Point(17, 2666)
        Me.chkProblemWorseNothing.Name = "chkProblemWorseNothing"
        Me.chkProblemWorseNothing.Size = New System.Drawing.Size(63, 17)
        Me.chkProblemWorseNothing.TabIndex = 266
        Me.chkProblemWorseNothing.Text = "Nothing"
        Me.chkProblemWorseNothing.UseVisualStyleBackColor = True
        '
        'chkProblemWorseOther
        '
        Me.chkProblemWorseOther.AutoSize = True
        Me.chkProblemWorseOther.Location = New System.Drawing.Point(272, 2689)
        Me.chkProblemWorseOther.Name = "chkProblemWorseOther"
        Me.chkProblemWorseOther.Size = New System.Drawing.Size(52, 17)
        Me.chkProblemWorseOther.TabIndex = 273
        Me.chkProblemWorseOther.Text = "Other"
        Me.chkProblemWorseOther.UseVisualStyleBackColor = True
        '
        'lblWhatMakesProblemWorse
        '
        Me.lblWhatMakesProblemWorse.AutoSize = True
        Me.lblWhatMakesProblemWorse.Location = New System.Drawing.Point(8, 2638)
        Me.lblWhatMakesProblemWorse.Name = "lblWhatMakesProblemWorse"
        Me.lblWhatMakesProblemWorse.Size = New System.Drawing.Size(185, 13)
        Me.lblWhatMakesProblemWorse.TabIndex = 0
        Me.lblWhatMakesProblemWorse.Text = "10. What makes your problem worse?"
        '
        'lblDoYouWork
        '
        Me.lblDoYouWork.AutoSize = True
        Me.lblDoYouWork.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblDoYouWork.Location = New System.Drawing.Point(3, 2720)
        Me.lblDoYouWork.Name = "lblDoYouWork"
        Me.lblDoYouWork.Size = New System.Drawing.Size(107, 13)
        Me.lblDoYouWork.TabIndex = 0
        Me.lblDoYouWork.Text = "11. Do you work?"
        '
        'panWork
        '
        Me.panWork.Controls.Add(Me.rbWorkNo)
        Me.panWork.Controls.Add(Me.rbWorkYes)
        Me.panWork.Location = New System.Drawing.Point(26, 2737)
        Me.panWork.Name = "panWork"
        Me.panWork.Size = New System.Drawing.Size(98, 26)
        Me.panWork.TabIndex = 275
        '
        'rbWorkNo
        '
        Me.rbWorkNo.AutoSize = True
        Me.rbWorkNo.Location = New System.Drawing.Point(50, 3)
        Me.rbWorkNo.Name = "rbWorkNo"
        Me.rbWorkNo.Size = New System.Drawing.Size(39, 17)
        Me.rbWorkNo.TabIndex = 1
        Me.rbWorkNo.TabStop = True
        Me.rbWorkNo.Text = "No"
        Me.rbWorkNo.UseVisualStyleBackColor = True
        '
        'rbWorkYes
        '
        Me.rbWorkYes.AutoSize = True
        Me.rbWorkYes.Location = New System.Drawing.Point(3, 3)
        Me.rbWorkYes.Name = "rbWorkYes"
        Me.rbWorkYes.Size = New System.Drawing.Size(43, 17)
        Me.rbWorkYes.TabIndex = 0
        Me.rbWorkYes.TabStop = True
        Me.rbWorkYes.Text = "Yes"
        Me.rbWorkYes.UseVisualStyleBackColor = True
        '
        'lblWorkIfYes
        '
        Me.lblWorkIfYes.AutoSize = True
        Me.lblWorkIfYes.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblWorkIfYes.Location = New System.Drawing.Point(8, 5)
        Me.lblWorkIfYes.Name = "lblWorkIfYes"
        Me.lblWorkIfYes.Size = New System.Drawing.Size(63, 13)
        Me.lblWorkIfYes.TabIndex = 0
        Me.lblWorkIfYes.Text = "If yes, by:"
        '
        'txtWorkOther
        '
        Me.txtWorkOther.Enabled = False
        Me.txtWorkOther.Location = New System.Drawing.Point(134, 90)
        Me.txtWorkOther.MaxLength = 50
        Me.txtWorkOther.Name = "txtWorkOther"
        Me.txtWorkOther.Size = New System.Drawing.Size(237, 20)
        Me.txtWorkOther.TabIndex = 6
        '
        'lblComplaintsAffectingWork
        '
        Me.lblComplaintsAffectingWork.AutoSize = True
        Me.lblComplaintsAffectingWork.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblComplaintsAffectingWork.Location = New System.Drawing.Point(4, 0)
        Me.lblComplaintsAffectingWork.Name = "lblComplaintsAffectingWork"
        Me.lblComplaintsAffectingWork.Size = New System.Drawing.Size(442, 13)
        Me.lblComplaintsAffectingWork.TabIndex = 0
        Me.lblComplaintsAffectingWork.Text = "12. Are your complaints affecting your ability to work or otherwise be active?"
        '
        'txtComplaintsAffectingWorkOther
        '
        Me.txtComplaintsAffectingWorkOther.Location = New System.Drawing.Point(87, 159)
        Me.txtComplaintsAffectingWorkOther.MaxLength = 50
        Me.txtComplaintsAffectingWorkOther.Name = "txtComplaintsAffectingWorkOther"
        Me.txtComplaintsAffectingWorkOther.Size = New System.Drawing.Size(412, 20)
        Me.txtComplaintsAffectingWorkOther.TabIndex = 8
        '
        'txtInitials
        '
        Me.txtInitials.Location = New System.Drawing.Point(297, 3101)
        Me.txtInitials.MaxLength = 3
        Me.txtInitials.Name = "txtInitials"
        Me.txtInitials.Size = New System.Drawing.Size(53, 20)
        Me.txtInitials.TabIndex = 278
        '
        'lblInitials
        '
        Me.lblInitials.AutoSize = True
        Me.lblInitials.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(204, Byte))
        Me.lblInitials.Location = New System.Drawing.Point(187, 3104)
        Me.lblInitials.Name = "lblInitials"
        Me.lblInitials.Size = New System.Drawing.Size(97, 13)
        Me.lblInitials.TabIndex = 0
        Me.lblInitials.Text = "Patient's Initials"
        '
        'panProblemBegan
        '
        Me.panProblemBegan.Controls.Add(Me.rbProblemBeganMultipleIncidents)
        Me.panProblemBegan.Controls.Add(Me.rbProblemBeganGradually)
        Me.panProblemBegan.Controls.Add(Me.rbProblemBeganNoSpecificReason)
        Me.panProblemBegan.Controls.Add(Me.rbProblemBeganOther)
        Me.panProblemBegan.Controls.Add(Me.rbProblemBeganDueToAnAccident)
        Me.panProblemBegan.Controls.Add(Me.lblDidYourProblemBegin)
        Me.panProblemBegan.Controls.Add(Me.txtProblemBeganOther)
        Me.panProblemBegan.Location = New System.Drawing.Point(6, 2090)
        Me.panProblemBegan.Name = "panProblemBegan"
        Me.panProblemBegan.Size = New System.Drawing.Size(558, 74)
        Me.panProblemBegan.TabIndex = 239
        '
        'rbProblemBeganMultipleIncidents
        '
        Me.rbProblemBeganMultipleIncidents.AutoSize = True
        Me.rbProblemBeganMultipleIncidents.Location = New System.Drawing.Point(279, 29)
        Me.rbProblemBeganMultipleIncidents.Name = "rbProblemBeganMultipleIncidents"
        Me.rbProblemBeganMultipleIncidents.Size = New System.Drawing.Size(107, 17)
        Me.rbProblemBeganMultipleIncidents.TabIndex = 2
        Me.rbProblemBeganMultipleIncidents.TabStop = True
        Me.rbProblemBeganMultipleIncidents.Text = "Multiple Incidents"
        Me.rbProblemBeganMultipleIncidents.UseVisualStyleBackColor = True
        '
        'rbProblemBeganGradually
        '
        Me.rbProblemBeganGradually.AutoSize = True
        Me.rbProblemBeganGradually.Location = New System.Drawing.Point(402, 29)
        Me.rbProblemBeganGradually.Name = "rbProblemBeganGradually"
        Me.rbProblemBeganGradually.Size = New System.Drawing.Size(69, 17)
        Me.rbProblemBeganGradually.TabIndex = 3
        Me.rbProblemBeganGradually.TabStop = True
        Me.rbProblemBeganGradually.Text = "Gradually"
        Me.rbProblemBeganGradually.UseVisualStyleBackColor = True
        '
        'rbProblemBeganNoSpecificReason
        '
        Me.rbProblemBeganNoSpecificReason.AutoSize = True
        Me.rbProblemBeganNoSpecificReason.Location = New System.Drawing.Point(20, 29)
        Me.rbProblemBeganNoSpecificReason.Name = "rbProblemBeganNoSpecificReason"
        Me.rbProblemBeganNoSpecificReason.Size = New System.Drawing.Size(120, 17)
        Me.rbProblemBeganNoSpecificReason.TabIndex = 4
        Me.rbProblemBeganNoSpecificReason.TabStop = True
        Me.rbProblemBeganNoSpecificReason.Text = "No Specific Reason"
        Me.rbProblemBeganNoSpecificReason.UseVisualStyleBackColor = True
        '
        'rbProblemBeganOther
        '
        Me.rbProblemBeganOther.AutoSize = True
        Me.rbProblemBeganOther.Location = New System.Drawing.Point(20, 52)
        Me.rbProblemBeganOther.Name = "rbProblemBeganOther"
        Me.rbProblemBeganOther.Size = New System.Drawing.Size(51, 17)
        Me.rbProblemBeganOther.TabIndex = 5
        Me.rbProblemBeganOther.TabStop = True
        Me.rbProblemBeganOther.Text = "Other"
        Me.rbProblemBeganOther.UseVisualStyleBackColor = True
        '
        'rbProblemBeganDueToAnAccident
        '
        Me.rbProblemBeganDueToAnAccident.AutoSize = True
        Me.rbProblemBeganDueToAnAccident.Location = New System.Drawing.Point(157, 29)
        Me.rbProblemBeganDueToAnAccident.Name = "rbProblemBeganDueToAnAccident"
        Me.rbProblemBeganDueToAnAccident.Size = New System.Drawing.Size(116, 17)
        Me.rbProblemBeganDueToAnAccident.TabIndex = 1
        Me.rbProblemBeganDueToAnAccident.TabStop = True
        Me.rbProblemBeganDueToAnAccident.Text = "Due to an accident"
        Me.rbProblemBeganDueToAnAccident.UseVisualStyleBackColor = True
        '
        'panWorkType
        '
        Me.panWorkType.Controls.Add(Me.rbWorkTypeOther)
        Me.panWorkType.Controls.Add(Me.rbWorkTypeHeavyManualLabor)
        Me.panWorkType.Controls.Add(Me.rbWorkTypeManualLabor)
        Me.panWorkType.Controls.Add(Me.rbWorkTypeLightManualLabor)
        Me.panWorkType.Controls.Add(Me.rbWorkTypeSitting)
        Me.panWorkType.Controls.Add(Me.lblWorkIfYes)
        Me.panWorkType.Controls.Add(Me.txtWorkOther)
        Me.panWorkType.Location = New System.Drawing.Point(15, 2769)
        Me.panWorkType.Name = "panWorkType"
        Me.panWorkType.Size = New System.Drawing.Size(557, 113)
        Me.panWorkType.TabIndex = 276
        '
        'rbWorkTypeOther
        '
        Me.rbWorkTypeOther.AutoSize = True
        Me.rbWorkTypeOther.Enabled = False
        Me.rbWorkTypeOther.Location = New System.Drawing.Point(82, 93)
        Me.rbWorkTypeOther.Name = "rbWorkTypeOther"
        Me.rbWorkTypeOther.Size = New System.Drawing.Size(51, 17)
        Me.rbWorkTypeOther.TabIndex = 5
        Me.rbWorkTypeOther.TabStop = True
        Me.rbWorkTypeOther.Text = "Other"
        Me.rbWorkTypeOther.UseVisualStyleBackColor = True
        '
        'rbWorkTypeHeavyManualLabor
        '
        Me.rbWorkTypeHeavyManualLabor.AutoSize = True
        Me.rbWorkTypeHeavyManualLabor.Enabled = False
        Me.rbWorkTypeHeavyManualLabor.Location = New System.Drawing.Point(82, 25)
        Me.rbWorkTypeHeavyManualLabor.Name = "rbWorkTypeHeavyManualLabor"
        Me.rbWorkTypeHeavyManualLabor.Size = New System.Drawing.Size(124, 17)
        Me.rbWorkTypeHeavyManualLabor.TabIndex = 2
        Me.rbWorkTypeHeavyManualLabor.TabStop = True
        Me.rbWorkTypeHeavyManualLabor.Text = "Heavy Manual Labor"
        Me.rbWorkTypeHeavyManualLabor.UseVisualStyleBackColor = True
        '
        'rbWorkTypeManualLabor
        '
        Me.rbWorkTypeManualLabor.AutoSize = True
        Me.rbWorkTypeManualLabor.Enabled = False
        Me.rbWorkTypeManualLabor.Location = New System.Drawing.Point(82, 70)
        Me.rbWorkTypeManualLabor.Name = "rbWorkTypeManualLabor"
        Me.rbWorkTypeManualLabor.Size = New System.Drawing.Size(90, 17)
        Me.rbWorkTypeManualLabor.TabIndex = 4
        Me.rbWorkTypeManualLabor.TabStop = True
        Me.rbWorkTypeManualLabor.Text = "Manual Labor"
        Me.rbWorkTypeManualLabor.UseVisualStyleBackColor = True
        '
        'rbWorkTypeLightManualLabor
        '
        Me.rbWorkTypeLightManualLabor.AutoSize = True
        Me.rbWorkTypeLightManualLabor.Enabled = False
        Me.rbWorkTypeLightManualLabor.Location = New System.Drawing.Point(82, 48)
        Me.rbWorkTypeLightManualLabor.Name = "rbWorkTypeLightManualLabor"
        Me.rbWorkTypeLightManualLabor.Size = New System.Drawing.Size(116, 17)
        Me.rbWorkTypeLightManualLabor.TabIndex = 3
        Me.rbWorkTypeLightManualLabor.TabStop = True
        Me.rbWorkTypeLightManualLabor.Text = "Light Manual Labor"
        Me.rbWorkTypeLightManualLabor.UseVisualStyleBackColor = True
        '
        'rbWorkTypeSitting
        '
        Me.rbWorkTypeSitting.AutoSize = True
        Me.rbWorkTypeSitting.Enabled = False
        Me.rbWorkTypeSitting.Location = New System.Drawing.Point(82, 5)
        Me.rbWorkTypeSitting.Name = "rbWorkTypeSitting"
        Me.rbWorkTypeSitting.Size = New System.Drawing.Size(182, 17)
        Me.rbWorkTypeSitting.TabIndex = 1
        Me.rbWorkTypeSitting.TabStop = True
        Me.rbWorkTypeSitting.Text = "Sitting more than 50% of workday"
        Me.rbWorkTypeSitting.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.rbComplaintsAffectionSomePhysicalRestrictions)
        Me.Panel1.Controls.Add(Me.rbComplaintsAffectionNeedLimitedAssistance)
        Me.Panel1.Controls.Add(Me.rbComplaintsAffectionNeedNeedAssistanceOften)
        Me.Panel1.Controls.Add(Me.rbComplaintsAffectSignificant)
        Me.Panel1.Controls.Add(Me.rbComplaintsAffectCannotCareForSelf)
        Me.Panel1.Controls.Add(Me.rbComplaintsAffectingOther)
        Me.Panel1.Controls.Add(Me.rbComplaintsAffectionNoEffect)
        Me.Panel1.Controls.Add(Me.lblComplaintsAffectingWork)
        Me.Panel1.Controls.Add(Me.txtComplaintsAffectingWorkOther)
        Me.Panel1.Location = New System.Drawing.Point(3, 2902)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(571, 180)
        Me.Panel1.TabIndex = 277
        '
        'rbComplaintsAffectionSomePhysicalRestrictions
        '
        Me.rbComplaintsAffectionSomePhysicalRestrictions.AutoSize = True
        Me.rbComplaintsAffectionSomePhysicalRestrictions.Location = New System.Drawing.Point(16, 23)
        Me.rbComplaintsAffectionSomePhysicalRestrictions.Name = "rbComplaintsAffectionSomePhysicalRestrictions"
        Me.rbComplaintsAffectionSomePhysicalRestrictions.Size = New System.Drawing.Size(426, 17)
        Me.rbComplaintsAffectionSomePhysicalRestrictions.TabIndex = 1
        Me.rbComplaintsAffectionSomePhysicalRestrictions.TabStop = True
        Me.rbComplaintsAffectionSomePhysicalRestrictions.Text = "Some physical restrictions (able to perform light duty housework and household ta" & _
            "sks)"
        Me.rbComplaintsAffectionSomePhysicalRestrictions.UseVisualStyleBackColor = True
        '
        'rbComplaintsAffectionNeedLimitedAssistance
        '
        Me.rbComplaintsAffectionNeedLimitedAssistance.AutoSize = True
        Me.rbComplaintsAffectionNeedLimitedAssistance.Location = New System.Drawing.Point(16, 45)
        Me.rbComplaintsAffectionNeedLimitedAssistance.Name = "rbComplaintsAffectionNeedLimitedAssistance"
        Me.rbComplaintsAffectionNeedLimitedAssistance.Size = New System.Drawing.Size(232, 17)
        Me.rbComplaintsAffectionNeedLimitedAssistance.TabIndex = 2
        Me.rbComplaintsAffectionNeedLimitedAssistance.TabStop = True
    End Sub

End Class
