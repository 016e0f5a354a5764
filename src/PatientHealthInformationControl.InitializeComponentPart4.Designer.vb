Partial Class PatientHealthInformationControl
    Inherits System.Windows.Forms.UserControl

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        '
        'txtBSDate1
        '
        Me.txtBSDate1.Location = New System.Drawing.Point(109, 956)
        Me.txtBSDate1.Mask = "00/00/0000"
        Me.txtBSDate1.Name = "txtBSDate1"
        Me.txtBSDate1.Size = New System.Drawing.Size(81, 20)
        Me.txtBSDate1.TabIndex = 279
        Me.txtBSDate1.ValidatingType = GetType(Date)
        '
        'txtBSDate2
        '
        Me.txtBSDate2.Location = New System.Drawing.Point(197, 956)
        Me.txtBSDate2.Mask = "00/00/0000"
        Me.txtBSDate2.Name = "txtBSDate2"
        Me.txtBSDate2.Size = New System.Drawing.Size(81, 20)
        Me.txtBSDate2.TabIndex = 279
        Me.txtBSDate2.ValidatingType = GetType(Date)
        '
        'txtBSDate3
        '
        Me.txtBSDate3.Location = New System.Drawing.Point(283, 956)
        Me.txtBSDate3.Mask = "00/00/0000"
        Me.txtBSDate3.Name = "txtBSDate3"
        Me.txtBSDate3.Size = New System.Drawing.Size(81, 20)
        Me.txtBSDate3.TabIndex = 279
        Me.txtBSDate3.ValidatingType = GetType(Date)
        '
        'txtBSDate4
        '
        Me.txtBSDate4.Location = New System.Drawing.Point(369, 956)
        Me.txtBSDate4.Mask = "00/00/0000"
        Me.txtBSDate4.Name = "txtBSDate4"
        Me.txtBSDate4.Size = New System.Drawing.Size(81, 20)
        Me.txtBSDate4.TabIndex = 279
        Me.txtBSDate4.ValidatingType = GetType(Date)
        '
        'txtBSDate5
        '
        Me.txtBSDate5.Location = New System.Drawing.Point(455, 956)
        Me.txtBSDate5.Mask = "00/00/0000"
        Me.txtBSDate5.Name = "txtBSDate5"
        Me.txtBSDate5.Size = New System.Drawing.Size(81, 20)
        Me.txtBSDate5.TabIndex = 279
        Me.txtBSDate5.ValidatingType = GetType(Date)
        '
        'txtBSDate6
        '
        Me.txtBSDate6.Location = New System.Drawing.Point(109, 1013)
        Me.txtBSDate6.Mask = "00/00/0000"
        Me.txtBSDate6.Name = "txtBSDate6"
        Me.txtBSDate6.Size = New System.Drawing.Size(81, 20)
        Me.txtBSDate6.TabIndex = 279
        Me.txtBSDate6.ValidatingType = GetType(Date)
        '
        'txtBSDate7
        '
        Me.txtBSDate7.Location = New System.Drawing.Point(196, 1013)
        Me.txtBSDate7.Mask = "00/00/0000"
        Me.txtBSDate7.Name = "txtBSDate7"
        Me.txtBSDate7.Size = New System.Drawing.Size(81, 20)
        Me.txtBSDate7.TabIndex = 279
        Me.txtBSDate7.ValidatingType = GetType(Date)
        '
        'txtBSDate8
        '
        Me.txtBSDate8.Location = New System.Drawing.Point(281, 1013)
        Me.txtBSDate8.Mask = "00/00/0000"
        Me.txtBSDate8.Name = "txtBSDate8"
        Me.txtBSDate8.Size = New System.Drawing.Size(81, 20)
        Me.txtBSDate8.TabIndex = 279
        Me.txtBSDate8.ValidatingType = GetType(Date)
        '
        'txtBSDate9
        '
        Me.txtBSDate9.Location = New System.Drawing.Point(367, 1013)
        Me.txtBSDate9.Mask = "00/00/0000"
        Me.txtBSDate9.Name = "txtBSDate9"
        Me.txtBSDate9.Size = New System.Drawing.Size(81, 20)
        Me.txtBSDate9.TabIndex = 279
        Me.txtBSDate9.ValidatingType = GetType(Date)
        '
        'txtBSDate10
        '
        Me.txtBSDate10.Location = New System.Drawing.Point(453, 1013)
        Me.txtBSDate10.Mask = "00/00/0000"
        Me.txtBSDate10.Name = "txtBSDate10"
        Me.txtBSDate10.Size = New System.Drawing.Size(81, 20)
        Me.txtBSDate10.TabIndex = 279
        Me.txtBSDate10.ValidatingType = GetType(Date)
        '
        'txtCholDate1
        '
        Me.txtCholDate1.Location = New System.Drawing.Point(110, 1123)
        Me.txtCholDate1.Mask = "00/00/0000"
        Me.txtCholDate1.Name = "txtCholDate1"
        Me.txtCholDate1.Size = New System.Drawing.Size(81, 20)
        Me.txtCholDate1.TabIndex = 279
        Me.txtCholDate1.ValidatingType = GetType(Date)
        '
        'txtCholDate2
        '
        Me.txtCholDate2.Location = New System.Drawing.Point(196, 1123)
        Me.txtCholDate2.Mask = "00/00/0000"
        Me.txtCholDate2.Name = "txtCholDate2"
        Me.txtCholDate2.Size = New System.Drawing.Size(81, 20)
        Me.txtCholDate2.TabIndex = 279
        Me.txtCholDate2.ValidatingType = GetType(Date)
        '
        'txtCholDate3
        '
        Me.txtCholDate3.Location = New System.Drawing.Point(281, 1123)
        Me.txtCholDate3.Mask = "00/00/0000"
        Me.txtCholDate3.Name = "txtCholDate3"
        Me.txtCholDate3.Size = New System.Drawing.Size(81, 20)
        Me.txtCholDate3.TabIndex = 279
        Me.txtCholDate3.ValidatingType = GetType(Date)
        '
        'txtCholDate4
        '
        Me.txtCholDate4.Location = New System.Drawing.Point(368, 1123)
        Me.txtCholDate4.Mask = "00/00/0000"
        Me.txtCholDate4.Name = "txtCholDate4"
        Me.txtCholDate4.Size = New System.Drawing.Size(81, 20)
        Me.txtCholDate4.TabIndex = 279
        Me.txtCholDate4.ValidatingType = GetType(Date)
        '
        'txtCholDate5
        '
        Me.txtCholDate5.Location = New System.Drawing.Point(455, 1123)
        Me.txtCholDate5.Mask = "00/00/0000"
        Me.txtCholDate5.Name = "txtCholDate5"
        Me.txtCholDate5.Size = New System.Drawing.Size(81, 20)
        Me.txtCholDate5.TabIndex = 279
        Me.txtCholDate5.ValidatingType = GetType(Date)
        '
        'txtCholDate6
        '
        Me.txtCholDate6.Location = New System.Drawing.Point(109, 1220)
        Me.txtCholDate6.Mask = "00/00/0000"
        Me.txtCholDate6.Name = "txtCholDate6"
        Me.txtCholDate6.Size = New System.Drawing.Size(81, 20)
        Me.txtCholDate6.TabIndex = 279
        Me.txtCholDate6.ValidatingType = GetType(Date)
        '
        'txtCholDate7
        '
        Me.txtCholDate7.Location = New System.Drawing.Point(196, 1220)
        Me.txtCholDate7.Mask = "00/00/0000"
        Me.txtCholDate7.Name = "txtCholDate7"
        Me.txtCholDate7.Size = New System.Drawing.Size(81, 20)
        Me.txtCholDate7.TabIndex = 279
        Me.txtCholDate7.ValidatingType = GetType(Date)
        '
        'txtCholDate8
        '
        Me.txtCholDate8.Location = New System.Drawing.Point(283, 1220)
        Me.txtCholDate8.Mask = "00/00/0000"
        Me.txtCholDate8.Name = "txtCholDate8"
        Me.txtCholDate8.Size = New System.Drawing.Size(81, 20)
        Me.txtCholDate8.TabIndex = 279
        Me.txtCholDate8.ValidatingType = GetType(Date)
        '
        'txtCholDate9
        '
        Me.txtCholDate9.Location = New System.Drawing.Point(368, 1220)
        Me.txtCholDate9.Mask = "00/00/0000"
        Me.txtCholDate9.Name = "txtCholDate9"
        Me.txtCholDate9.Size = New System.Drawing.Size(81, 20)
        Me.txtCholDate9.TabIndex = 279
        Me.txtCholDate9.ValidatingType = GetType(Date)
        '
        'txtCholDate10
        '
        Me.txtCholDate10.Location = New System.Drawing.Point(455, 1220)
        Me.txtCholDate10.Mask = "00/00/0000"
        Me.txtCholDate10.Name = "txtCholDate10"
        Me.txtCholDate10.Size = New System.Drawing.Size(81, 20)
        Me.txtCholDate10.TabIndex = 279
        Me.txtCholDate10.ValidatingType = GetType(Date)
        '
        'txtPSADate1
        '
        Me.txtPSADate1.Location = New System.Drawing.Point(110, 1331)
        Me.txtPSADate1.Mask = "00/00/0000"
        Me.txtPSADate1.Name = "txtPSADate1"
        Me.txtPSADate1.Size = New System.Drawing.Size(81, 20)
        Me.txtPSADate1.TabIndex = 279
        Me.txtPSADate1.ValidatingType = GetType(Date)
        '
        'txtPSADate2
        '
        Me.txtPSADate2.Location = New System.Drawing.Point(197, 1331)
        Me.txtPSADate2.Mask = "00/00/0000"
        Me.txtPSADate2.Name = "txtPSADate2"
        Me.txtPSADate2.Size = New System.Drawing.Size(81, 20)
        Me.txtPSADate2.TabIndex = 279
        Me.txtPSADate2.ValidatingType = GetType(Date)
        '
        'txtPSADate3
        '
        Me.txtPSADate3.Location = New System.Drawing.Point(281, 1331)
        Me.txtPSADate3.Mask = "00/00/0000"
        Me.txtPSADate3.Name = "txtPSADate3"
        Me.txtPSADate3.Size = New System.Drawing.Size(81, 20)
        Me.txtPSADate3.TabIndex = 279
        Me.txtPSADate3.ValidatingType = GetType(Date)
        '
        'txtPSADate4
        '
        Me.txtPSADate4.Location = New System.Drawing.Point(368, 1331)
        Me.txtPSADate4.Mask = "00/00/0000"
        Me.txtPSADate4.Name = "txtPSADate4"
        Me.txtPSADate4.Size = New System.Drawing.Size(81, 20)
        Me.txtPSADate4.TabIndex = 279
        Me.txtPSADate4.ValidatingType = GetType(Date)
        '
        'txtPSADate5
        '
        Me.txtPSADate5.Location = New System.Drawing.Point(455, 1331)
        Me.txtPSADate5.Mask = "00/00/0000"
        Me.txtPSADate5.Name = "txtPSADate5"
        Me.txtPSADate5.Size = New System.Drawing.Size(81, 20)
        Me.txtPSADate5.TabIndex = 279
        Me.txtPSADate5.ValidatingType = GetType(Date)
        '
        'txtPSADate6
        '
        Me.txtPSADate6.Location = New System.Drawing.Point(110, 1401)
        Me.txtPSADate6.Mask = "00/00/0000"
        Me.txtPSADate6.Name = "txtPSADate6"
        Me.txtPSADate6.Size = New System.Drawing.Size(81, 20)
        Me.txtPSADate6.TabIndex = 279
        Me.txtPSADate6.ValidatingType = GetType(Date)
        '
        'txtPSADate7
        '
        Me.txtPSADate7.Location = New System.Drawing.Point(195, 1401)
        Me.txtPSADate7.Mask = "00/00/0000"
        Me.txtPSADate7.Name = "txtPSADate7"
        Me.txtPSADate7.Size = New System.Drawing.Size(81, 20)
        Me.txtPSADate7.TabIndex = 279
        Me.txtPSADate7.ValidatingType = GetType(Date)
        '
        'txtPSADate8
        '
        Me.txtPSADate8.Location = New System.Drawing.Point(281, 1401)
        Me.txtPSADate8.Mask = "00/00/0000"
        Me.txtPSADate8.Name = "txtPSADate8"
        Me.txtPSADate8.Size = New System.Drawing.Size(81, 20)
        Me.txtPSADate8.TabIndex = 279
        Me.txtPSADate8.ValidatingType = GetType(Date)
        '
        'txtPSADate9
        '
        Me.txtPSADate9.Location = New System.Drawing.Point(368, 1401)
        Me.txtPSADate9.Mask = "00/00/0000"
        Me.txtPSADate9.Name = "txtPSADate9"
        Me.txtPSADate9.Size = New System.Drawing.Size(81, 20)
        Me.txtPSADate9.TabIndex = 279
        Me.txtPSADate9.ValidatingType = GetType(Date)
        '
        'txtPSADate10
        '
        Me.txtPSADate10.Location = New System.Drawing.Point(452, 1401)
        Me.txtPSADate10.Mask = "00/00/0000"
        Me.txtPSADate10.Name = "txtPSADate10"
        Me.txtPSADate10.Size = New System.Drawing.Size(81, 20)
        Me.txtPSADate10.TabIndex = 279
        Me.txtPSADate10.ValidatingType = GetType(Date)
        '
        'PatientHealthInformationControl
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.txtBPDate5)
        Me.Controls.Add(Me.txtBPDate4)
        Me.Controls.Add(Me.txtBPDate3)
        Me.Controls.Add(Me.txtBPDate10)
        Me.Controls.Add(Me.txtBPDate9)
        Me.Controls.Add(Me.txtBPDate2)
        Me.Controls.Add(Me.txtBPDate8)
        Me.Controls.Add(Me.txtBPDate7)
        Me.Controls.Add(Me.txtBSDate5)
        Me.Controls.Add(Me.txtBSDate4)
        Me.Controls.Add(Me.txtBSDate3)
        Me.Controls.Add(Me.txtBSDate10)
        Me.Controls.Add(Me.txtBSDate9)
        Me.Controls.Add(Me.txtBSDate8)
        Me.Controls.Add(Me.txtBSDate7)
        Me.Controls.Add(Me.txtBSDate2)
        Me.Controls.Add(Me.txtCholDate5)
        Me.Controls.Add(Me.txtCholDate4)
        Me.Controls.Add(Me.txtCholDate3)
        Me.Controls.Add(Me.txtCholDate2)
        Me.Controls.Add(Me.txtCholDate10)
        Me.Controls.Add(Me.txtCholDate9)
        Me.Controls.Add(Me.txtCholDate8)
        Me.Controls.Add(Me.txtCholDate7)
        Me.Controls.Add(Me.txtPSADate5)
        Me.Controls.Add(Me.txtPSADate4)
        Me.Controls.Add(Me.txtPSADate3)
        Me.Controls.Add(Me.txtPSADate2)
        Me.Controls.Add(Me.txtPSADate10)
        Me.Controls.Add(Me.txtPSADate9)
        Me.Controls.Add(Me.txtPSADate8)
        Me.Controls.Add(Me.txtPSADate7)
        Me.Controls.Add(Me.txtPSADate6)
        Me.Controls.Add(Me.txtPSADate1)
        Me.Controls.Add(Me.txtCholDate6)
        Me.Controls.Add(Me.txtCholDate1)
        Me.Controls.Add(Me.txtBSDate6)
        Me.Controls.Add(Me.txtBSDate1)
        Me.Controls.Add(Me.txtBPDate6)
        Me.Controls.Add(Me.txtBPDate1)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.txtMajorComplaints3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.txtMedDosg0)
        Me.Controls.Add(Me.txtMedFreq0)
        Me.Controls.Add(Me.txtMedPres0)
        Me.Controls.Add(Me.txtMedName0)
        Me.Controls.Add(Me.txtMedDosg9)
        Me.Controls.Add(Me.txtMedFreq9)
        Me.Controls.Add(Me.txtMedPres9)
        Me.Controls.Add(Me.txtMedName9)
        Me.Controls.Add(Me.txtMedDosg8)
        Me.Controls.Add(Me.txtMedFreq8)
        Me.Controls.Add(Me.txtMedPres8)
        Me.Controls.Add(Me.txtMedName8)
        Me.Controls.Add(Me.txtMedDosg7)
        Me.Controls.Add(Me.txtMedFreq7)
        Me.Controls.Add(Me.txtMedPres7)
        Me.Controls.Add(Me.txtMedName7)
        Me.Controls.Add(Me.txtMedDosg6)
        Me.Controls.Add(Me.txtMedFreq6)
        Me.Controls.Add(Me.txtMedPres6)
        Me.Controls.Add(Me.txtMedName6)
        Me.Controls.Add(Me.txtMedDosg5)
        Me.Controls.Add(Me.txtMedFreq5)
        Me.Controls.Add(Me.txtMedPres5)
        Me.Controls.Add(Me.txtMedName5)
        Me.Controls.Add(Me.txtMedDosg4)
        Me.Controls.Add(Me.txtMedFreq4)
        Me.Controls.Add(Me.txtMedPres4)
        Me.Controls.Add(Me.txtMedName4)
        Me.Controls.Add(Me.txtMedDosg3)
        Me.Controls.Add(Me.txtMedFreq3)
        Me.Controls.Add(Me.txtMedPres3)
        Me.Controls.Add(Me.txtMedName3)
        Me.Controls.Add(Me.txtMedDosg2)
        Me.Controls.Add(Me.txtMedFreq2)
        Me.Controls.Add(Me.txtMedPres2)
        Me.Controls.Add(Me.txtMedName2)
        Me.Controls.Add(Me.txtMedDosg1)
        Me.Controls.Add(Me.txtMedFreq1)
        Me.Controls.Add(Me.txtMedPres1)
        Me.Controls.Add(Me.txtMedName1)
        Me.Controls.Add(Me.lblBloodPreasureReadingB2)
        Me.Controls.Add(Me.lblBloodPreasureReading1lblBloodPreasureReadingB1)
        Me.Controls.Add(Me.lblPSAReading2)
        Me.Controls.Add(Me.lblPSADate2)
        Me.Controls.Add(Me.lblPSAReading1)
        Me.Controls.Add(Me.lblPSADate1)
        Me.Controls.Add(Me.lblPSA)
        Me.Controls.Add(Me.txtPSAReading8)
        Me.Controls.Add(Me.txtPSAReading9)
        Me.Controls.Add(Me.txtPSAReading10)
        Me.Controls.Add(Me.txtPSAReading7)
        Me.Controls.Add(Me.txtPSAReading6)
        Me.Controls.Add(Me.txtPSAReading3)
        Me.Controls.Add(Me.txtPSAReading4)
        Me.Controls.Add(Me.txtPSAReading5)
        Me.Controls.Add(Me.txtPSAReading2)
        Me.Controls.Add(Me.txtPSAReading1)
        Me.Controls.Add(Me.lblCholesterolHDL2)
        Me.Controls.Add(Me.lblCholesterolHDL1)
        Me.Controls.Add(Me.lblCholesterolLDL2)
        Me.Controls.Add(Me.txtCholLDL3)
        Me.Controls.Add(Me.txtCholLDL4)
        Me.Controls.Add(Me.txtCholLDL5)
        Me.Controls.Add(Me.txtCholLDL2)
        Me.Controls.Add(Me.txtCholLDL1)
        Me.Controls.Add(Me.txtCholHDL8)
        Me.Controls.Add(Me.txtCholHDL9)
        Me.Controls.Add(Me.txtCholHDL10)
        Me.Controls.Add(Me.txtCholHDL7)
        Me.Controls.Add(Me.txtCholHDL6)
        Me.Controls.Add(Me.txtCholLDL8)
        Me.Controls.Add(Me.txtCholLDL9)
        Me.Controls.Add(Me.txtCholLDL10)
        Me.Controls.Add(Me.txtCholLDL7)
        Me.Controls.Add(Me.txtCholLDL6)
        Me.Controls.Add(Me.txtCholHDL3)
        Me.Controls.Add(Me.txtCholHDL4)
        Me.Controls.Add(Me.txtCholHDL5)
        Me.Controls.Add(Me.txtCholHDL2)
        Me.Controls.Add(Me.txtCholHDL1)
        Me.Controls.Add(Me.lblCholesterolDate2)
        Me.Controls.Add(Me.lblCholesterolLDL1)
        Me.Controls.Add(Me.lblCholesterolDate1)
        Me.Controls.Add(Me.lblCholesterol)
        Me.Controls.Add(Me.lblBloodSugaReading2)
        Me.Controls.Add(Me.lblBloodSugarDate2)
        Me.Controls.Add(Me.lblBloodSugarReading1)
        Me.Controls.Add(Me.lblBloodSugarDate1)
        Me.Controls.Add(Me.lblBloodSugar)
        Me.Controls.Add(Me.lblBloodPreasureReadingA2)
        Me.Controls.Add(Me.txtBPReadingA3)
        Me.Controls.Add(Me.txtBPReadingA4)
        Me.Controls.Add(Me.txtBPReadingA5)
        Me.Controls.Add(Me.txtBPReadingA2)
        Me.Controls.Add(Me.txtBPReadingA1)
        Me.Controls.Add(Me.txtBSReading8)
        Me.Controls.Add(Me.txtBSReading9)
        Me.Controls.Add(Me.txtBSReading10)
        Me.Controls.Add(Me.txtBSReading7)
        Me.Controls.Add(Me.txtBSReading6)
        Me.Controls.Add(Me.txtBSReading3)
        Me.Controls.Add(Me.txtBSReading4)
        Me.Controls.Add(Me.txtBSReading5)
        Me.Controls.Add(Me.txtBSReading2)
        Me.Controls.Add(Me.txtBSReading1)
        Me.Controls.Add(Me.txtBPReadingB8)
        Me.Controls.Add(Me.txtBPReadingB9)
        Me.Controls.Add(Me.txtBPReadingB10)
        Me.Controls.Add(Me.txtBPReadingB7)
        Me.Controls.Add(Me.txtBPReadingB6)
        Me.Controls.Add(Me.txtBPReadingA8)
        Me.Controls.Add(Me.txtBPReadingA9)
        Me.Controls.Add(Me.txtBPReadingA10)
        Me.Controls.Add(Me.txtBPReadingA7)
        Me.Controls.Add(Me.txtBPReadingA6)
        Me.Controls.Add(Me.txtBPReadingB3)
        Me.Controls.Add(Me.txtBPReadingB4)
        Me.Controls.Add(Me.txtBPReadingB5)
        Me.Controls.Add(Me.txtBPReadingB2)
        Me.Controls.Add(Me.txtBPReadingB1)
        Me.Controls.Add(Me.lblBloodPreasureDate2)
        Me.Controls.Add(Me.lblBloodPreasureReadingA1)
        Me.Controls.Add(Me.lblBloodPreasureDate1)
        Me.Controls.Add(Me.lblBloodPreasure)
        Me.Controls.Add(Me.txtBloodType)
        Me.Controls.Add(Me.lblBloodType)
        Me.Controls.Add(Me.lblSelDiag)
        Me.Controls.Add(Me.lblMajorComplaints2)
        Me.Controls.Add(Me.txtMajorComplaints2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.panWorkType)
        Me.Controls.Add(Me.panProblemBegan)
        Me.Controls.Add(Me.lblInitials)
        Me.Controls.Add(Me.txtInitials)
        Me.Controls.Add(Me.panWork)
        Me.Controls.Add(Me.lblDoYouWork)
        Me.Controls.Add(Me.txtProblemWorseOther)
        Me.Controls.Add(Me.chkProblemWorseMovement)
        Me.Controls.Add(Me.chkProblemWorseLyingDown)
        Me.Controls.Add(Me.chkProblemWorseInactivity)
        Me.Controls.Add(Me.chkProblemWorseSitting)
        Me.Controls.Add(Me.chkProblemWorseWalking)
        Me.Controls.Add(Me.chkProblemWorseStanding)
        Me.Controls.Add(Me.chkProblemWorseNothing)
        Me.Controls.Add(Me.chkProblemWorseOther)
        Me.Controls.Add(Me.lblWhatMakesProblemWorse)
        Me.Controls.Add(Me.txtProblemBetterOther)
        Me.Controls.Add(Me.chkProblemBetterMovement)
        Me.Controls.Add(Me.chkProblemBetterLyingDown)
        Me.Controls.Add(Me.chkProblemBetterInactivity)
        Me.Controls.Add(Me.chkProblemBetterSitting)
        Me.Controls.Add(Me.chkProblemBetterWalking)
        Me.Controls.Add(Me.chkProblemBetterStanding)
        Me.Controls.Add(Me.chkProblemBetterNothing)
        Me.Controls.Add(Me.chkProblemBetterOther)
        Me.Controls.Add(Me.lblWhatMakesProblemBetter)
        Me.Controls.Add(Me.txtTreatedPreviouslyOther)
        Me.Controls.Add(Me.chkTreatedPreviouslyMD)
        Me.Controls.Add(Me.chkTreatedPreviouslyChiropractor)
        Me.Controls.Add(Me.chkTreatedPreviouslyPhysicalTherapist)
        Me.Controls.Add(Me.chkTreatedPreviouslyOccupationalTherapist)
        Me.Controls.Add(Me.chkTreatedPreviouslyOther)
        Me.Controls.Add(Me.panTreatedPreviously)
        Me.Controls.Add(Me.lblTreatedPreviouslyIfYes)
        Me.Controls.Add(Me.lblTreatedPreviously)
        Me.Controls.Add(Me.txtTreatmentReceivedOther)
        Me.Controls.Add(Me.chkTreatmentReceivedSpinalInjections)
        Me.Controls.Add(Me.chkTreatmentReceivedPhysicalTherapy)
        Me.Controls.Add(Me.chkTreatmentReceivedChiropractic)
        Me.Controls.Add(Me.chkTreatmentReceivedMedicine)
        Me.Controls.Add(Me.chkTreatmentReceivedXRay)
        Me.Controls.Add(Me.chkTreatmentReceivedAcupuncture)
        Me.Controls.Add(Me.chkTreatmentReceivedOccupationalTherapy)
        Me.Controls.Add(Me.chkTreatmentReceivedOther)
        Me.Controls.Add(Me.chkTreatmentReceivedSurgery)
        Me.Controls.Add(Me.lblWhatTreatementReceived)
        Me.Controls.Add(Me.txtDescribeHowProblemBegan)
        Me.Controls.Add(Me.lblDescribeHowProblemBegan)
        Me.Controls.Add(Me.chkCurrentPainSharpShooting)
        Me.Controls.Add(Me.chkCurrentPainSharpDull)
        Me.Controls.Add(Me.chkCurrentPainAches)
        Me.Controls.Add(Me.chkCurrentPainDull)
        Me.Controls.Add(Me.chkCurrentPainSoreness)
        Me.Controls.Add(Me.chkCurrentPainWeakness)
        Me.Controls.Add(Me.chkCurrentPainThrobbing)
        Me.Controls.Add(Me.chkCurrentPainNumbness)
        Me.Controls.Add(Me.chkCurrentPainShooting)
        Me.Controls.Add(Me.chkCurrentPainGripping)
        Me.Controls.Add(Me.chkCurrentPainBurning)
        Me.Controls.Add(Me.chkCurrentPainTingling)
        Me.Controls.Add(Me.lblDescribePain)
        Me.Controls.Add(Me.chkPresentColitis)
        Me.Controls.Add(Me.chkPresentChronicCough)
        Me.Controls.Add(Me.chkPresentChronicSinusitis)
        Me.Controls.Add(Me.chkPresentGeneralFatigue)
        Me.Controls.Add(Me.chkPresentPainfulUrination)
        Me.Controls.Add(Me.chkPresentFrequentUrination)
        Me.Controls.Add(Me.chkPresentAbdominalPain)
        Me.Controls.Add(Me.chkPresentDifficultySwallowing)
        Me.Controls.Add(Me.chkPresentDepression)
        Me.Controls.Add(Me.chkPresentHighBloodPressure)
        Me.Controls.Add(Me.chkPresentAngina)
        Me.Controls.Add(Me.chkPresentHeartAttack)
        Me.Controls.Add(Me.chkPresentStroke)
        Me.Controls.Add(Me.chkPresentAsthma)
        Me.Controls.Add(Me.chkPresentCancer)
        Me.Controls.Add(Me.chkPresentEmphysema)
        Me.Controls.Add(Me.chkPresentArthritis)
        Me.Controls.Add(Me.chkPresentDiabetes)
        Me.Controls.Add(Me.chkPresentUlcer)
        Me.Controls.Add(Me.chkPresentBladderInfection)
        Me.Controls.Add(Me.chkPresentExcessiveThirst)
        Me.Controls.Add(Me.chkPresentMiddleBackPain)
        Me.Controls.Add(Me.chkPresentLowBackPain)
        Me.Controls.Add(Me.chkPresentHeadache)
        Me.Controls.Add(Me.chkPresentDizziness)
        Me.Controls.Add(Me.chkPresentConvulsions)
        Me.Controls.Add(Me.chkPresentFainting)
        Me.Controls.Add(Me.chkPresentShoulderPain)
        Me.Controls.Add(Me.chkPresentPainInUpperArms)
        Me.Controls.Add(Me.chkPresentHandPain)
        Me.Controls.Add(Me.chkPresentPainInUpperLeg)
        Me.Controls.Add(Me.chkPresentPainInLowerLeg)
        Me.Controls.Add(Me.chkPresentPainInAnkle)
        Me.Controls.Add(Me.chkPresentSwellingJoints)
        Me.Controls.Add(Me.chkPresentJawPain)
        Me.Controls.Add(Me.chkPresentTinnitus)
        Me.Controls.Add(Me.chkPresentRapidHeartBeat)
        Me.Controls.Add(Me.chkPresentChestPain)
        Me.Controls.Add(Me.chkPresentLossOfAppetite)
        Me.Controls.Add(Me.chkPresentBloodDisorder)
        Me.Controls.Add(Me.chkPresentNeckPain)
        Me.Controls.Add(Me.chkPastGeneralFatigue)
        Me.Controls.Add(Me.chkPastChronicCough)
        Me.Controls.Add(Me.chkPastChronicSinusitis)
        Me.Controls.Add(Me.chkPastPainfulUrination)
        Me.Controls.Add(Me.chkPastFrequentUrination)
        Me.Controls.Add(Me.chkPastAbdominalPain)
        Me.Controls.Add(Me.chkPastDifficultySwallowing)
        Me.Controls.Add(Me.chkPastDepression)
        Me.Controls.Add(Me.chkPastHighBloodPressure)
        Me.Controls.Add(Me.chkPastAngina)
        Me.Controls.Add(Me.chkPastHeartAttack)
        Me.Controls.Add(Me.chkPastStroke)
        Me.Controls.Add(Me.chkPastAsthma)
        Me.Controls.Add(Me.chkPastCancer)
        Me.Controls.Add(Me.chkPastEmphysema)
        Me.Controls.Add(Me.chkPastArthritis)
        Me.Controls.Add(Me.chkPastDiabetes)
        Me.Controls.Add(Me.chkPastUlcer)
        Me.Controls.Add(Me.chkPastBladderInfection)
        Me.Controls.Add(Me.chkPastColitis)
        Me.Controls.Add(Me.chkPastExcessiveThirst)
        Me.Controls.Add(Me.chkPastMiddleBackPain)
        Me.Controls.Add(Me.chkPastLowBackPain)
        Me.Controls.Add(Me.chkPastHeadache)
        Me.Controls.Add(Me.chkPastDizziness)
        Me.Controls.Add(Me.chkPastConvulsions)
        Me.Controls.Add(Me.chkPastFainting)
        Me.Controls.Add(Me.chkPastShoulderPain)
        Me.Controls.Add(Me.chkPastPainInUpperArms)
        Me.Controls.Add(Me.chkPastHandPain)
        Me.Controls.Add(Me.chkPastPainInUpperLeg)
        Me.Controls.Add(Me.chkPastPainInLowerLeg)
        Me.Controls.Add(Me.chkPastPainInAnkle)
        Me.Controls.Add(Me.chkPastSwellingJoints)
        Me.Controls.Add(Me.chkPastJawPain)
        Me.Controls.Add(Me.chkPastTinnitus)
        Me.Controls.Add(Me.chkPastRapidHeartBeat)
        Me.Controls.Add(Me.chkPastChestPain)
        Me.Controls.Add(Me.chkPastLossOfAppetite)
        Me.Controls.Add(Me.chkPastBloodDisorder)
        Me.Controls.Add(Me.chkPastNeckPain)
        Me.Controls.Add(Me.lblPresentCol2)
        Me.Controls.Add(Me.lblPastCol2)
        Me.Controls.Add(Me.lblPresentCol1)
        Me.Controls.Add(Me.lblPastCol1)
        Me.Controls.Add(Me.txtMajorComplaints)
        Me.Controls.Add(Me.lblCheckPresentPastSymptoms)
        Me.Controls.Add(Me.lblMajorComplaints)
        Me.Controls.Add(Me.lblPatientHealthInformationHeader)
        Me.Name = "PatientHealthInformationControl"
        Me.Size = New System.Drawing.Size(580, 3134)
        Me.panTreatedPreviously.ResumeLayout(False)
        Me.panTreatedPreviously.PerformLayout()
        Me.panWork.ResumeLayout(False)
        Me.panWork.PerformLayout()
        Me.panProblemBegan.ResumeLayout(False)
        Me.panProblemBegan.PerformLayout()
        Me.panWorkType.ResumeLayout(False)
        Me.panWorkType.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
