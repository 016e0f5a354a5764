''' <summary>
''' Each field on the survey panel is exposed as a property over its own control, with no trimming
''' or checking: the text and masked boxes as String (their Text), the check boxes as Boolean (their
''' Checked). The four radio groups are read and set through the chosen button: the two yes/no
''' groups as Boolean (True is Yes), the three choice groups as the chosen button's Text, or the
''' text typed beside "Other" when Other is chosen.
''' </summary>
Public Class PatientHealthInformationControl
    Public Property MajorComplaints() As String
        Get
            ' Returns the box's Text as it stands, untrimmed. There is no backing field, so a read
            ' after the user edits the box returns the edit, not the last value the setter wrote.
            Return txtMajorComplaints.Text
        End Get
        Set(ByVal value As String)
            ' The setter writes straight into the control. The control's Text is the only copy of
            ' the value, so a later user edit replaces it.
            txtMajorComplaints.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Treatments and surgeries sit in the second complaints box, txtMajorComplaints2.
    ''' </summary>
    Public Property Treatments() As String
        Get
            ' The property name and the box name differ, so a search for "Treatments" will not
            ' find the control. The link between them exists only in this getter and setter.
            Return txtMajorComplaints2.Text
        End Get
        Set(ByVal value As String)
            txtMajorComplaints2.Text = value
        End Set
    End Property
    ''' <summary>
    ''' The third box holds the allergies and allergy medications.
    ''' </summary>
    Public Property MajorComplaints3() As String
        Get
            ' MajorComplaints3 keeps the box's numbering in its name, unlike Treatments, which
            ' reads the second box.
            Return txtMajorComplaints3.Text
        End Get
        Set(ByVal value As String)
            txtMajorComplaints3.Text = value
        End Set
    End Property
    Public Property BloodType() As String
        Get
            ' Blood type is free text with no list of allowed values. Anything typed, including an
            ' empty string, comes back unchanged.
            Return txtBloodType.Text
        End Get
        Set(ByVal value As String)
            txtBloodType.Text = value
        End Set
    End Property
    ''' <summary>
    ''' The date boxes are masked "00/00/0000"; like the physician zip on CurrentHealthInformationControl,
    ''' the value read back keeps the mask literals, so an empty box reads as the separators alone.
    ''' </summary>
    Public Property BloodPreasureDate1() As String
        Get
            ' This is the first of ten blood pressure rows, each a date box and two reading boxes.
            ' The property suffix 1 to 10 matches the box suffix, so BloodPreasureDate3 reads
            ' txtBPDate3.
            Return txtBPDate1.Text
        End Get
        Set(ByVal value As String)
            txtBPDate1.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Readings are kept as strings, so nothing here parses them as numbers or checks a range. A
    ''' reading typed as "abc" is returned as typed.
    ''' </summary>
    Public Property BloodPreasureReadingA1() As String
        Get
            Return txtBPReadingA1.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingA1.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Reading B sits beside reading A in the same row. The code gives the two no unit or order, so
    ''' whatever saves and loads them has to pair A with A and B with B the same way each time.
    ''' </summary>
    Public Property BloodPreasureReadingB1() As String
        Get
            Return txtBPReadingB1.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingB1.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Rows are independent. Nothing requires row 1 to be filled before row 2, or a date to go with
    ''' its readings.
    ''' </summary>
    Public Property BloodPreasureDate2() As String
        Get
            Return txtBPDate2.Text
        End Get
        Set(ByVal value As String)
            txtBPDate2.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingA2() As String
        Get
            Return txtBPReadingA2.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingA2.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingB2() As String
        Get
            Return txtBPReadingB2.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingB2.Text = value
        End Set
    End Property
    Public Property BloodPreasureDate3() As String
        Get
            Return txtBPDate3.Text
        End Get
        Set(ByVal value As String)
            txtBPDate3.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingA3() As String
        Get
            Return txtBPReadingA3.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingA3.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingB3() As String
        Get
            Return txtBPReadingB3.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingB3.Text = value
        End Set
    End Property
    Public Property BloodPreasureDate4() As String
        Get
            Return txtBPDate4.Text
        End Get
        Set(ByVal value As String)
            txtBPDate4.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingA4() As String
        Get
            Return txtBPReadingA4.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingA4.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingB4() As String
        Get
            Return txtBPReadingB4.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingB4.Text = value
        End Set
    End Property
    ''' <summary>
    ''' There is no indexer or list over the rows. Code that copies all ten blood pressure rows has
    ''' to name each of the thirty properties itself.
    ''' </summary>
    Public Property BloodPreasureDate5() As String
        Get
            Return txtBPDate5.Text
        End Get
        Set(ByVal value As String)
            txtBPDate5.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingA5() As String
        Get
            Return txtBPReadingA5.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingA5.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingB5() As String
        Get
            Return txtBPReadingB5.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingB5.Text = value
        End Set
    End Property
    Public Property BloodPreasureDate6() As String
        Get
            Return txtBPDate6.Text
        End Get
        Set(ByVal value As String)
            txtBPDate6.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingA6() As String
        Get
            Return txtBPReadingA6.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingA6.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingB6() As String
        Get
            Return txtBPReadingB6.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingB6.Text = value
        End Set
    End Property
    Public Property BloodPreasureDate7() As String
        Get
            Return txtBPDate7.Text
        End Get
        Set(ByVal value As String)
            txtBPDate7.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingA7() As String
        Get
            Return txtBPReadingA7.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingA7.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingB7() As String
        Get
            Return txtBPReadingB7.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingB7.Text = value
        End Set
    End Property
    Public Property BloodPreasureDate8() As String
        Get
            Return txtBPDate8.Text
        End Get
        Set(ByVal value As String)
            txtBPDate8.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingA8() As String
        Get
            Return txtBPReadingA8.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingA8.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingB8() As String
        Get
            Return txtBPReadingB8.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingB8.Text = value
        End Set
    End Property
    Public Property BloodPreasureDate9() As String
        Get
            Return txtBPDate9.Text
        End Get
        Set(ByVal value As String)
            txtBPDate9.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingA9() As String
        Get
            Return txtBPReadingA9.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingA9.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingB9() As String
        Get
            Return txtBPReadingB9.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingB9.Text = value
        End Set
    End Property
    Public Property BloodPreasureDate10() As String
        Get
            Return txtBPDate10.Text
        End Get
        Set(ByVal value As String)
            txtBPDate10.Text = value
        End Set
    End Property
    Public Property BloodPreasureReadingA10() As String
        Get
            Return txtBPReadingA10.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingA10.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Row 10 is the last blood pressure row, so there is no property for an eleventh reading.
    ''' </summary>
    Public Property BloodPreasureReadingB10() As String
        Get
            Return txtBPReadingB10.Text
        End Get
        Set(ByVal value As String)
            txtBPReadingB10.Text = value
        End Set
    End Property
    Public Property BloodSugarDate1() As String
        Get
            ' Blood sugar uses the same row layout with one reading per row: ten date and reading
            ' pairs, twenty properties, each suffix matching its box.
            Return txtBSDate1.Text
        End Get
        Set(ByVal value As String)
            txtBSDate1.Text = value
        End Set
    End Property
    ''' <summary>
    ''' As with blood pressure, the reading is kept as text and never converted to a number here.
    ''' </summary>
    Public Property BloodSugarReading1() As String
        Get
            Return txtBSReading1.Text
        End Get
        Set(ByVal value As String)
            txtBSReading1.Text = value
        End Set
    End Property
    Public Property BloodSugarDate2() As String
        Get
            Return txtBSDate2.Text
        End Get
        Set(ByVal value As String)
            txtBSDate2.Text = value
        End Set
    End Property
    Public Property BloodSugarReading2() As String
        Get
            Return txtBSReading2.Text
        End Get
        Set(ByVal value As String)
            txtBSReading2.Text = value
        End Set
    End Property
    Public Property BloodSugarDate3() As String
        Get
            Return txtBSDate3.Text
        End Get
        Set(ByVal value As String)
            txtBSDate3.Text = value
        End Set
    End Property
    Public Property BloodSugarReading3() As String
        Get
            Return txtBSReading3.Text
        End Get
        Set(ByVal value As String)
            txtBSReading3.Text = value
        End Set
    End Property
    Public Property BloodSugarDate4() As String
        Get
            Return txtBSDate4.Text
        End Get
        Set(ByVal value As String)
            txtBSDate4.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Rows may be left blank in the middle. A caller that keeps only filled rows has to test each
    ''' date and reading pair itself.
    ''' </summary>
    Public Property BloodSugarReading4() As String
        Get
            Return txtBSReading4.Text
        End Get
        Set(ByVal value As String)
            txtBSReading4.Text = value
        End Set
    End Property
    Public Property BloodSugarDate5() As String
        Get
            Return txtBSDate5.Text
        End Get
        Set(ByVal value As String)
            txtBSDate5.Text = value
        End Set
    End Property
    Public Property BloodSugarReading5() As String
        Get
            Return txtBSReading5.Text
        End Get
        Set(ByVal value As String)
            txtBSReading5.Text = value
        End Set
    End Property
    Public Property BloodSugarDate6() As String
        Get
            Return txtBSDate6.Text
        End Get
        Set(ByVal value As String)
            txtBSDate6.Text = value
        End Set
    End Property
    Public Property BloodSugarReading6() As String
        Get
            Return txtBSReading6.Text
        End Get
        Set(ByVal value As String)
            txtBSReading6.Text = value
        End Set
    End Property
    Public Property BloodSugarDate7() As String
        Get
            Return txtBSDate7.Text
        End Get
        Set(ByVal value As String)
            txtBSDate7.Text = value
        End Set
    End Property
    Public Property BloodSugarReading7() As String
        Get
            Return txtBSReading7.Text
        End Get
        Set(ByVal value As String)
            txtBSReading7.Text = value
        End Set
    End Property
    Public Property BloodSugarDate8() As String
        Get
            Return txtBSDate8.Text
        End Get
        Set(ByVal value As String)
            txtBSDate8.Text = value
        End Set
    End Property
    Public Property BloodSugarReading8() As String
        Get
            Return txtBSReading8.Text
        End Get
        Set(ByVal value As String)
            txtBSReading8.Text = value
        End Set
    End Property
    Public Property BloodSugarDate9() As String
        Get
            Return txtBSDate9.Text
        End Get
        Set(ByVal value As String)
            txtBSDate9.Text = value
        End Set
    End Property
    Public Property BloodSugarReading9() As String
        Get
            Return txtBSReading9.Text
        End Get
        Set(ByVal value As String)
            txtBSReading9.Text = value
        End Set
    End Property
    Public Property BloodSugarDate10() As String
        Get
            Return txtBSDate10.Text
        End Get
        Set(ByVal value As String)
            txtBSDate10.Text = value
        End Set
    End Property
    ''' <summary>
    ''' This is the last of the blood sugar pairs.
    ''' </summary>
    Public Property BloodSugarReading10() As String
        Get
            Return txtBSReading10.Text
        End Get
        Set(ByVal value As String)
            txtBSReading10.Text = value
        End Set
    End Property
    Public Property CholesterolDate1() As String
        Get
            ' Cholesterol rows carry three boxes each, a date, an LDL value and an HDL value. With
            ' ten rows that makes thirty properties, the same count as blood pressure.
            Return txtCholDate1.Text
        End Get
        Set(ByVal value As String)
            txtCholDate1.Text = value
        End Set
    End Property
    Public Property CholesterolLDL1() As String
        Get
            ' LDL and HDL are separate boxes read independently, so a row can hold one without the
            ' other.
            Return txtCholLDL1.Text
        End Get
        Set(ByVal value As String)
            txtCholLDL1.Text = value
        End Set
    End Property
    Public Property CholesterolHDL1() As String
        Get
            Return txtCholHDL1.Text
        End Get
        Set(ByVal value As String)
            txtCholHDL1.Text = value
        End Set
    End Property
    Public Property CholesterolDate2() As String
        Get
            Return txtCholDate2.Text
        End Get
        Set(ByVal value As String)
            txtCholDate2.Text = value
        End Set
    End Property
    Public Property CholesterolLDL2() As String
        Get
            Return txtCholLDL2.Text
        End Get
        Set(ByVal value As String)
            txtCholLDL2.Text = value
        End Set
    End Property
    Public Property CholesterolHDL2() As String
        Get
            Return txtCholHDL2.Text
        End Get
        Set(ByVal value As String)
            txtCholHDL2.Text = value
        End Set
    End Property
    Public Property CholesterolDate3() As String
        Get
            Return txtCholDate3.Text
        End Get
        Set(ByVal value As String)
            txtCholDate3.Text = value
        End Set
    End Property
    Public Property CholesterolLDL3() As String
        Get
            Return txtCholLDL3.Text
        End Get
        Set(ByVal value As String)
            txtCholLDL3.Text = value
        End Set
    End Property
    Public Property CholesterolHDL3() As String
        Get
            Return txtCholHDL3.Text
        End Get
        Set(ByVal value As String)
            txtCholHDL3.Text = value
        End Set
    End Property
    Public Property CholesterolDate4() As String
        Get
            Return txtCholDate4.Text
        End Get
        Set(ByVal value As String)
            txtCholDate4.Text = value
        End Set
    End Property
    Public Property CholesterolLDL4() As String
        Get
            Return txtCholLDL4.Text
        End Get
        Set(ByVal value As String)
            txtCholLDL4.Text = value
        End Set
    End Property
    Public Property CholesterolHDL4() As String
        Get
            Return txtCholHDL4.Text
        End Get
        Set(ByVal value As String)
            txtCholHDL4.Text = value
        End Set
    End Property
    Public Property CholesterolDate5() As String
        Get
            Return txtCholDate5.Text
        End Get
        Set(ByVal value As String)
            txtCholDate5.Text = value
        End Set
    End Property
    Public Property CholesterolLDL5() As String
        Get
            Return txtCholLDL5.Text
        End Get
        Set(ByVal value As String)
            txtCholLDL5.Text = value
        End Set
    End Property
    Public Property CholesterolHDL5() As String
        Get
            Return txtCholHDL5.Text
        End Get
        Set(ByVal value As String)
            txtCholHDL5.Text = value
        End Set
    End Property
    Public Property CholesterolDate6() As String
        Get
            Return txtCholDate6.Text
        End Get
        Set(ByVal value As String)
            txtCholDate6.Text = value
        End Set
    End Property
    Public Property CholesterolLDL6() As String
        Get
            Return txtCholLDL6.Text
        End Get
        Set(ByVal value As String)
            txtCholLDL6.Text = value
        End Set
    End Property
    Public Property CholesterolHDL6() As String
        Get
            Return txtCholHDL6.Text
        End Get
        Set(ByVal value As String)
            txtCholHDL6.Text = value
        End Set
    End Property
    Public Property CholesterolDate7() As String
        Get
            Return txtCholDate7.Text
        End Get
        Set(ByVal value As String)
            txtCholDate7.Text = value
        End Set
    End Property
    Public Property CholesterolLDL7() As String
        Get
            Return txtCholLDL7.Text
        End Get
        Set(ByVal value As String)
            txtCholLDL7.Text = value
        End Set
    End Property
    Public Property CholesterolHDL7() As String
        Get
            Return txtCholHDL7.Text
        End Get
        Set(ByVal value As String)
            txtCholHDL7.Text = value
        End Set
    End Property
    Public Property CholesterolDate8() As String
        Get
            Return txtCholDate8.Text
        End Get
        Set(ByVal value As String)
            txtCholDate8.Text = value
        End Set
    End Property
    Public Property CholesterolLDL8() As String
        Get
            Return txtCholLDL8.Text
        End Get
        Set(ByVal value As String)
            txtCholLDL8.Text = value
        End Set
    End Property
    Public Property CholesterolHDL8() As String
        Get
            Return txtCholHDL8.Text
        End Get
        Set(ByVal value As String)
            txtCholHDL8.Text = value
        End Set
    End Property
    Public Property CholesterolDate9() As String
        Get
            Return txtCholDate9.Text
        End Get
        Set(ByVal value As String)
            txtCholDate9.Text = value
        End Set
    End Property
    Public Property CholesterolLDL9() As String
        Get
            Return txtCholLDL9.Text
        End Get
        Set(ByVal value As String)
            txtCholLDL9.Text = value
        End Set
    End Property
    Public Property CholesterolHDL9() As String
        Get
            Return txtCholHDL9.Text
        End Get
        Set(ByVal value As String)
            txtCholHDL9.Text = value
        End Set
    End Property
    Public Property CholesterolDate10() As String
        Get
            Return txtCholDate10.Text
        End Get
        Set(ByVal value As String)
            txtCholDate10.Text = value
        End Set
    End Property
    Public Property CholesterolLDL10() As String
        Get
            Return txtCholLDL10.Text
        End Get
        Set(ByVal value As String)
            txtCholLDL10.Text = value
        End Set
    End Property
    Public Property CholesterolHDL10() As String
        Get
            ' Row 10 HDL closes the cholesterol block. Like every field here it is returned as
            ' typed text.
            Return txtCholHDL10.Text
        End Get
        Set(ByVal value As String)
            txtCholHDL10.Text = value
        End Set
    End Property
    Public Property PSADate1() As String
        Get
            ' PSA rows follow the blood sugar layout, one date and one reading per row, over ten
            ' rows.
            Return txtPSADate1.Text
        End Get
        Set(ByVal value As String)
            txtPSADate1.Text = value
        End Set
    End Property
    Public Property PSAReading1() As String
        Get
            ' The PSA reading is kept as typed text, with no parsing or range check.
            Return txtPSAReading1.Text
        End Get
        Set(ByVal value As String)
            txtPSAReading1.Text = value
        End Set
    End Property
    Public Property PSADate2() As String
        Get
            Return txtPSADate2.Text
        End Get
        Set(ByVal value As String)
            txtPSADate2.Text = value
        End Set
    End Property
    Public Property PSAReading2() As String
        Get
            Return txtPSAReading2.Text
        End Get
        Set(ByVal value As String)
            txtPSAReading2.Text = value
        End Set
    End Property
    Public Property PSADate3() As String
        Get
            Return txtPSADate3.Text
        End Get
        Set(ByVal value As String)
            txtPSADate3.Text = value
        End Set
    End Property
    Public Property PSAReading3() As String
        Get
            Return txtPSAReading3.Text
        End Get
        Set(ByVal value As String)
            txtPSAReading3.Text = value
        End Set
    End Property
    Public Property PSADate4() As String
        Get
            Return txtPSADate4.Text
        End Get
        Set(ByVal value As String)
            txtPSADate4.Text = value
        End Set
    End Property
    Public Property PSAReading4() As String
        Get
            Return txtPSAReading4.Text
        End Get
        Set(ByVal value As String)
            txtPSAReading4.Text = value
        End Set
    End Property
    Public Property PSADate5() As String
        Get
            Return txtPSADate5.Text
        End Get
        Set(ByVal value As String)
            txtPSADate5.Text = value
        End Set
    End Property
    Public Property PSAReading5() As String
        Get
            Return txtPSAReading5.Text
        End Get
        Set(ByVal value As String)
            txtPSAReading5.Text = value
        End Set
    End Property
    Public Property PSADate6() As String
        Get
            Return txtPSADate6.Text
        End Get
        Set(ByVal value As String)
            txtPSADate6.Text = value
        End Set
    End Property
    Public Property PSAReading6() As String
        Get
            Return txtPSAReading6.Text
        End Get
        Set(ByVal value As String)
            txtPSAReading6.Text = value
        End Set
    End Property
    Public Property PSADate7() As String
        Get
            Return txtPSADate7.Text
        End Get
        Set(ByVal value As String)
            txtPSADate7.Text = value
        End Set
    End Property
    Public Property PSAReading7() As String
        Get
            Return txtPSAReading7.Text
        End Get
        Set(ByVal value As String)
            txtPSAReading7.Text = value
        End Set
    End Property
    Public Property PSADate8() As String
        Get
            Return txtPSADate8.Text
        End Get
        Set(ByVal value As String)
            txtPSADate8.Text = value
        End Set
    End Property
    Public Property PSAReading8() As String
        Get
            Return txtPSAReading8.Text
        End Get
        Set(ByVal value As String)
            txtPSAReading8.Text = value
        End Set
    End Property
    Public Property PSADate9() As String
        Get
            Return txtPSADate9.Text
        End Get
        Set(ByVal value As String)
            txtPSADate9.Text = value
        End Set
    End Property
    Public Property PSAReading9() As String
        Get
            Return txtPSAReading9.Text
        End Get
        Set(ByVal value As String)
            txtPSAReading9.Text = value
        End Set
    End Property
    ''' <summary>
    ''' The ten PSA rows, twenty properties, mirror the blood sugar block one for one.
    ''' </summary>
    Public Property PSADate10() As String
        Get
            Return txtPSADate10.Text
        End Get
        Set(ByVal value As String)
            txtPSADate10.Text = value
        End Set
    End Property
    Public Property PSAReading10() As String
        Get
            Return txtPSAReading10.Text
        End Get
        Set(ByVal value As String)
            txtPSAReading10.Text = value
        End Set
    End Property
    ''' <summary>
    ''' This is the first of the present-condition check boxes. Each property returns only its own
    ''' box's Checked state. The boxes form no group, so any number may be checked at once,
    ''' including none.
    ''' </summary>
    Public Property PresentNeckPain() As Boolean
        Get
            Return chkPresentNeckPain.Checked
        End Get
        Set(ByVal value As Boolean)
            ' Unlike the radio-group setters, which also call UpdateDependentControls, these check
            ' box setters touch no other control.
            chkPresentNeckPain.Checked = value
        End Set
    End Property
    Public Property PresentMiddleBackPain() As Boolean
        Get
            Return chkPresentMiddleBackPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentMiddleBackPain.Checked = value
        End Set
    End Property
    Public Property PresentLowBackPain() As Boolean
        Get
            Return chkPresentLowBackPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentLowBackPain.Checked = value
        End Set
    End Property
    Public Property PresentHeadache() As Boolean
        Get
            Return chkPresentHeadache.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentHeadache.Checked = value
        End Set
    End Property
    Public Property PresentDizziness() As Boolean
        Get
            Return chkPresentDizziness.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentDizziness.Checked = value
        End Set
    End Property
    Public Property PresentConvulsions() As Boolean
        Get
            Return chkPresentConvulsions.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentConvulsions.Checked = value
        End Set
    End Property
    Public Property PresentFainting() As Boolean
        Get
            Return chkPresentFainting.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentFainting.Checked = value
        End Set
    End Property
    Public Property PresentShoulderPain() As Boolean
        Get
            Return chkPresentShoulderPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentShoulderPain.Checked = value
        End Set
    End Property
    Public Property PresentPainInUpperArms() As Boolean
        Get
            Return chkPresentPainInUpperArms.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentPainInUpperArms.Checked = value
        End Set
    End Property
    Public Property PresentHandPain() As Boolean
        Get
            Return chkPresentHandPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentHandPain.Checked = value
        End Set
    End Property
    Public Property PresentPainInUpperLeg() As Boolean
        Get
            Return chkPresentPainInUpperLeg.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentPainInUpperLeg.Checked = value
        End Set
    End Property
    Public Property PresentPainInLowerLeg() As Boolean
        Get
            Return chkPresentPainInLowerLeg.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentPainInLowerLeg.Checked = value
        End Set
    End Property
    Public Property PresentPainInAnkle() As Boolean
        Get
            Return chkPresentPainInAnkle.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentPainInAnkle.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' The property drops the "Joints" part of the box name chkPresentSwellingJoints.
    ''' </summary>
    Public Property PresentSwelling() As Boolean
        Get
            Return chkPresentSwellingJoints.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentSwellingJoints.Checked = value
        End Set
    End Property
    Public Property PresentJawPain() As Boolean
        Get
            Return chkPresentJawPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentJawPain.Checked = value
        End Set
    End Property
    Public Property PresentTinnitus() As Boolean
        Get
            Return chkPresentTinnitus.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentTinnitus.Checked = value
        End Set
    End Property
    Public Property PresentRapidHeartBeat() As Boolean
        Get
            Return chkPresentRapidHeartBeat.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentRapidHeartBeat.Checked = value
        End Set
    End Property
    Public Property PresentChestPain() As Boolean
        Get
            Return chkPresentChestPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentChestPain.Checked = value
        End Set
    End Property
    Public Property PresentLossOfAppetite() As Boolean
        Get
            Return chkPresentLossOfAppetite.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentLossOfAppetite.Checked = value
        End Set
    End Property
    Public Property PresentBloodDisorder() As Boolean
        Get
            Return chkPresentBloodDisorder.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentBloodDisorder.Checked = value
        End Set
    End Property
    Public Property PresentExcessiveThirst() As Boolean
        Get
            Return chkPresentExcessiveThirst.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentExcessiveThirst.Checked = value
        End Set
    End Property
    Public Property PresentChronicCough() As Boolean
        Get
            Return chkPresentChronicCough.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentChronicCough.Checked = value
        End Set
    End Property
    Public Property PresentChronicSinusitis() As Boolean
        Get
            Return chkPresentChronicSinusitis.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentChronicSinusitis.Checked = value
        End Set
    End Property
    Public Property PresentGeneralFatigue() As Boolean
        Get
            Return chkPresentGeneralFatigue.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentGeneralFatigue.Checked = value
        End Set
    End Property
    Public Property PresentPainfulUrination() As Boolean
        Get
            Return chkPresentPainfulUrination.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentPainfulUrination.Checked = value
        End Set
    End Property
    Public Property PresentFrequentUrination() As Boolean
        Get
            Return chkPresentFrequentUrination.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentFrequentUrination.Checked = value
        End Set
    End Property
    Public Property PresentAbdominalPain() As Boolean
        Get
            Return chkPresentAbdominalPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentAbdominalPain.Checked = value
        End Set
    End Property
    Public Property PresentDifficultySwallowing() As Boolean
        Get
            Return chkPresentDifficultySwallowing.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentDifficultySwallowing.Checked = value
        End Set
    End Property
    Public Property PresentDepression() As Boolean
        Get
            Return chkPresentDepression.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentDepression.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' This box has no link to the blood pressure rows above. Checking it neither needs nor fills
    ''' any reading.
    ''' </summary>
    Public Property PresentHighBloodPressure() As Boolean
        Get
            Return chkPresentHighBloodPressure.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentHighBloodPressure.Checked = value
        End Set
    End Property
    Public Property PresentAngina() As Boolean
        Get
            Return chkPresentAngina.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentAngina.Checked = value
        End Set
    End Property
    Public Property PresentHeartAttack() As Boolean
        Get
            Return chkPresentHeartAttack.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentHeartAttack.Checked = value
        End Set
    End Property
    Public Property PresentStroke() As Boolean
        Get
            Return chkPresentStroke.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentStroke.Checked = value
        End Set
    End Property
    Public Property PresentAsthma() As Boolean
        Get
            Return chkPresentAsthma.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentAsthma.Checked = value
        End Set
    End Property
    Public Property PresentCancer() As Boolean
        Get
            Return chkPresentCancer.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentCancer.Checked = value
        End Set
    End Property
    Public Property PresentEmphysema() As Boolean
        Get
            Return chkPresentEmphysema.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentEmphysema.Checked = value
        End Set
    End Property
    Public Property PresentArthritis() As Boolean
        Get
            Return chkPresentArthritis.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentArthritis.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' Likewise this box is independent of the blood sugar rows. A reading can exist with the box
    ''' clear, and the reverse.
    ''' </summary>
    Public Property PresentDiabetes() As Boolean
        Get
            Return chkPresentDiabetes.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentDiabetes.Checked = value
        End Set
    End Property
    Public Property PresentUlcer() As Boolean
        Get
            Return chkPresentUlcer.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentUlcer.Checked = value
        End Set
    End Property
    Public Property PresentBladderInfection() As Boolean
        Get
            Return chkPresentBladderInfection.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentBladderInfection.Checked = value
        End Set
    End Property
    Public Property PresentColitis() As Boolean
        Get
            Return chkPresentColitis.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPresentColitis.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' The Past set mirrors the Present set name for name and in the same order. A condition can
    ''' therefore be marked present, past, both or neither.
    ''' </summary>
    Public Property PastNeckPain() As Boolean
        Get
            Return chkPastNeckPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastNeckPain.Checked = value
        End Set
    End Property
    Public Property PastMiddleBackPain() As Boolean
        Get
            Return chkPastMiddleBackPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastMiddleBackPain.Checked = value
        End Set
    End Property
    Public Property PastLowBackPain() As Boolean
        Get
            Return chkPastLowBackPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastLowBackPain.Checked = value
        End Set
    End Property
    Public Property PastHeadache() As Boolean
        Get
            Return chkPastHeadache.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastHeadache.Checked = value
        End Set
    End Property
    Public Property PastDizziness() As Boolean
        Get
            Return chkPastDizziness.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastDizziness.Checked = value
        End Set
    End Property
    Public Property PastConvulsions() As Boolean
        Get
            Return chkPastConvulsions.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastConvulsions.Checked = value
        End Set
    End Property
    Public Property PastFainting() As Boolean
        Get
            Return chkPastFainting.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastFainting.Checked = value
        End Set
    End Property
    Public Property PastShoulderPain() As Boolean
        Get
            Return chkPastShoulderPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastShoulderPain.Checked = value
        End Set
    End Property
    Public Property PastPainInUpperArms() As Boolean
        Get
            Return chkPastPainInUpperArms.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastPainInUpperArms.Checked = value
        End Set
    End Property
    Public Property PastHandPain() As Boolean
        Get
            Return chkPastHandPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastHandPain.Checked = value
        End Set
    End Property
    Public Property PastPainInUpperLeg() As Boolean
        Get
            Return chkPastPainInUpperLeg.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastPainInUpperLeg.Checked = value
        End Set
    End Property
    Public Property PastPainInLowerLeg() As Boolean
        Get
            Return chkPastPainInLowerLeg.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastPainInLowerLeg.Checked = value
        End Set
    End Property
    Public Property PastPainInAnkle() As Boolean
        Get
            Return chkPastPainInAnkle.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastPainInAnkle.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' Like PresentSwelling, this property reads a box named with "Joints", chkPastSwellingJoints.
    ''' </summary>
    Public Property PastSwelling() As Boolean
        Get
            Return chkPastSwellingJoints.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastSwellingJoints.Checked = value
        End Set
    End Property
    Public Property PastJawPain() As Boolean
        Get
            Return chkPastJawPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastJawPain.Checked = value
        End Set
    End Property
    Public Property PastTinnitus() As Boolean
        Get
            Return chkPastTinnitus.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastTinnitus.Checked = value
        End Set
    End Property
    Public Property PastRapidHeartBeat() As Boolean
        Get
            Return chkPastRapidHeartBeat.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastRapidHeartBeat.Checked = value
        End Set
    End Property
    Public Property PastChestPain() As Boolean
        Get
            Return chkPastChestPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastChestPain.Checked = value
        End Set
    End Property
    Public Property PastLossOfAppetite() As Boolean
        Get
            Return chkPastLossOfAppetite.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastLossOfAppetite.Checked = value
        End Set
    End Property
    Public Property PastBloodDisorder() As Boolean
        Get
            Return chkPastBloodDisorder.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastBloodDisorder.Checked = value
        End Set
    End Property
    Public Property PastExcessiveThirst() As Boolean
        Get
            Return chkPastExcessiveThirst.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastExcessiveThirst.Checked = value
        End Set
    End Property
    Public Property PastChronicCough() As Boolean
        Get
            Return chkPastChronicCough.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastChronicCough.Checked = value
        End Set
    End Property
    Public Property PastChronicSinusitis() As Boolean
        Get
            Return chkPastChronicSinusitis.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastChronicSinusitis.Checked = value
        End Set
    End Property
    Public Property PastGeneralFatigue() As Boolean
        Get
            Return chkPastGeneralFatigue.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastGeneralFatigue.Checked = value
        End Set
    End Property
    Public Property PastPainfulUrination() As Boolean
        Get
            Return chkPastPainfulUrination.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastPainfulUrination.Checked = value
        End Set
    End Property
    Public Property PastFrequentUrination() As Boolean
        Get
            Return chkPastFrequentUrination.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastFrequentUrination.Checked = value
        End Set
    End Property
    Public Property PastAbdominalPain() As Boolean
        Get
            Return chkPastAbdominalPain.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastAbdominalPain.Checked = value
        End Set
    End Property
    Public Property PastDifficultySwallowing() As Boolean
        Get
            Return chkPastDifficultySwallowing.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastDifficultySwallowing.Checked = value
        End Set
    End Property
    Public Property PastDepression() As Boolean
        Get
            Return chkPastDepression.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastDepression.Checked = value
        End Set
    End Property
    Public Property PastHighBloodPressure() As Boolean
        Get
            Return chkPastHighBloodPressure.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastHighBloodPressure.Checked = value
        End Set
    End Property
    Public Property PastAngina() As Boolean
        Get
            Return chkPastAngina.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastAngina.Checked = value
        End Set
    End Property
    Public Property PastHeartAttack() As Boolean
        Get
            Return chkPastHeartAttack.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastHeartAttack.Checked = value
        End Set
    End Property
    Public Property PastStroke() As Boolean
        Get
            Return chkPastStroke.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastStroke.Checked = value
        End Set
    End Property
    Public Property PastAsthma() As Boolean
        Get
            Return chkPastAsthma.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastAsthma.Checked = value
        End Set
    End Property
    Public Property PastCancer() As Boolean
        Get
            Return chkPastCancer.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastCancer.Checked = value
        End Set
    End Property
    Public Property PastEmphysema() As Boolean
        Get
            Return chkPastEmphysema.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastEmphysema.Checked = value
        End Set
    End Property
    Public Property PastArthritis() As Boolean
        Get
            Return chkPastArthritis.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastArthritis.Checked = value
        End Set
    End Property
    Public Property PastDiabetes() As Boolean
        Get
            Return chkPastDiabetes.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastDiabetes.Checked = value
        End Set
    End Property
    Public Property PastUlcer() As Boolean
        Get
            Return chkPastUlcer.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastUlcer.Checked = value
        End Set
    End Property
    Public Property PastBladderInfection() As Boolean
        Get
            Return chkPastBladderInfection.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastBladderInfection.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' Colitis closes the Past set as it closes the Present set. Each set has 41 boxes with
    ''' matching names.
    ''' </summary>
    Public Property PastColitis() As Boolean
        Get
            Return chkPastColitis.Checked
        End Get
        Set(ByVal value As Boolean)
            chkPastColitis.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' These are the pain-quality check boxes, twelve in all. Each is independent of the others.
    ''' </summary>
    Public Property CurrentPainSharpShooting() As Boolean
        Get
            Return chkCurrentPainSharpShooting.Checked
        End Get
        Set(ByVal value As Boolean)
            chkCurrentPainSharpShooting.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' SharpDull and Dull are separate boxes, and so are SharpShooting and Shooting. Code mapping
    ''' stored descriptions to these properties has to pick the exact one.
    ''' </summary>
    Public Property CurrentPainSharpDull() As Boolean
        Get
            Return chkCurrentPainSharpDull.Checked
        End Get
        Set(ByVal value As Boolean)
            chkCurrentPainSharpDull.Checked = value
        End Set
    End Property
    Public Property CurrentPainAches() As Boolean
        Get
            Return chkCurrentPainAches.Checked
        End Get
        Set(ByVal value As Boolean)
            chkCurrentPainAches.Checked = value
        End Set
    End Property
    Public Property CurrentPainDull() As Boolean
        Get
            Return chkCurrentPainDull.Checked
        End Get
        Set(ByVal value As Boolean)
            chkCurrentPainDull.Checked = value
        End Set
    End Property
    Public Property CurrentPainSoreness() As Boolean
        Get
            Return chkCurrentPainSoreness.Checked
        End Get
        Set(ByVal value As Boolean)
            chkCurrentPainSoreness.Checked = value
        End Set
    End Property
    Public Property CurrentPainWeakness() As Boolean
        Get
            Return chkCurrentPainWeakness.Checked
        End Get
        Set(ByVal value As Boolean)
            chkCurrentPainWeakness.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' The property name adds "Gnawing", but the box it reads is chkCurrentPainThrobbing.
    ''' </summary>
    Public Property CurrentPainThrobbingGnawing() As Boolean
        Get
            Return chkCurrentPainThrobbing.Checked
        End Get
        Set(ByVal value As Boolean)
            chkCurrentPainThrobbing.Checked = value
        End Set
    End Property
    Public Property CurrentPainNumbness() As Boolean
        Get
            Return chkCurrentPainNumbness.Checked
        End Get
        Set(ByVal value As Boolean)
            chkCurrentPainNumbness.Checked = value
        End Set
    End Property
    Public Property CurrentPainShooting() As Boolean
        Get
            Return chkCurrentPainShooting.Checked
        End Get
        Set(ByVal value As Boolean)
            chkCurrentPainShooting.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' Likewise, "Constricting" appears only in the property name. The box is
    ''' chkCurrentPainGripping.
    ''' </summary>
    Public Property CurrentPainGrippingConstricting() As Boolean
        Get
            Return chkCurrentPainGripping.Checked
        End Get
        Set(ByVal value As Boolean)
            chkCurrentPainGripping.Checked = value
        End Set
    End Property
    Public Property CurrentPainBurning() As Boolean
        Get
            Return chkCurrentPainBurning.Checked
        End Get
        Set(ByVal value As Boolean)
            chkCurrentPainBurning.Checked = value
        End Set
    End Property
    Public Property CurrentPainTingling() As Boolean
        Get
            Return chkCurrentPainTingling.Checked
        End Get
        Set(ByVal value As Boolean)
            chkCurrentPainTingling.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' One of the five buttons' Text, or the "Other" box's text. A value that matches none of the
    ''' fixed buttons chooses Other and goes into its box; an empty value leaves nothing chosen.
    ''' </summary>
    Public Property ProblemBegan() As String
        Get
            ' GetChoice tests the Other button before the fixed ones. When Other is chosen the
            ' result is the box text, which is empty if nothing was typed, and that reads the same
            ' as no choice at all.
            Return GetChoice(ProblemBeganButtons, rbProblemBeganOther, txtProblemBeganOther)
        End Get
        Set(ByVal value As String)
            ' Worked example: setting "Slipped on ice", a text no fixed button carries, unchecks
            ' all four fixed buttons, chooses Other and puts the text in the box. Reading the
            ' property back then returns "Slipped on ice" through the Other branch.
            SetChoice(value, ProblemBeganButtons, rbProblemBeganOther, txtProblemBeganOther)
        End Set
    End Property
    Public Property DescribeHowProblemBegan() As String
        Get
            ' This box is not the Other box of the choice above. It is read and written on its own
            ' and keeps its text whatever is chosen.
            Return txtDescribeHowProblemBegan.Text
        End Get
        Set(ByVal value As String)
            txtDescribeHowProblemBegan.Text = value
        End Set
    End Property
    ''' <summary>
    ''' The treatment-received boxes belong to no radio group. UpdateDependentControls never enables
    ''' or disables them, and they can be ticked in any combination.
    ''' </summary>
    Public Property TreatmentReceivedSurgery() As Boolean
        Get
            Return chkTreatmentReceivedSurgery.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatmentReceivedSurgery.Checked = value
        End Set
    End Property
    Public Property TreatmentReceivedSpinalInjections() As Boolean
        Get
            Return chkTreatmentReceivedSpinalInjections.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatmentReceivedSpinalInjections.Checked = value
        End Set
    End Property
    Public Property TreatmentReceivedPhysicalTherapy() As Boolean
        Get
            Return chkTreatmentReceivedPhysicalTherapy.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatmentReceivedPhysicalTherapy.Checked = value
        End Set
    End Property
    Public Property TreatmentReceivedChiropractic() As Boolean
        Get
            Return chkTreatmentReceivedChiropractic.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatmentReceivedChiropractic.Checked = value
        End Set
    End Property
    Public Property TreatmentReceivedMedicine() As Boolean
        Get
            Return chkTreatmentReceivedMedicine.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatmentReceivedMedicine.Checked = value
        End Set
    End Property
    Public Property TreatmentReceivedXRay() As Boolean
        Get
            Return chkTreatmentReceivedXRay.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatmentReceivedXRay.Checked = value
        End Set
    End Property
    Public Property TreatmentReceivedAcupuncture() As Boolean
        Get
            Return chkTreatmentReceivedAcupuncture.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatmentReceivedAcupuncture.Checked = value
        End Set
    End Property
    Public Property TreatmentReceivedOccupationalTherapy() As Boolean
        Get
            Return chkTreatmentReceivedOccupationalTherapy.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatmentReceivedOccupationalTherapy.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' This check box and the description below are independent. Unchecking it neither clears nor
    ''' disables the description, which is still returned as typed.
    ''' </summary>
    Public Property TreatementReceivedOther() As Boolean
        Get
            Return chkTreatmentReceivedOther.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatmentReceivedOther.Checked = value
        End Set
    End Property
    Public Property TreatementReceivedOtherDescription() As String
        Get
            ' Unlike the Other boxes of the radio groups, this box is never enabled or disabled by
            ' UpdateDependentControls.
            Return txtTreatmentReceivedOther.Text
        End Get
        Set(ByVal value As String)
            txtTreatmentReceivedOther.Text = value
        End Set
    End Property
    ''' <summary>
    ''' True is the Yes button. Setting False chooses No, so a stored False shows as No.
    ''' </summary>
    Public Property TreatedPreviouslyForSameCondition() As Boolean
        Get
            ' Only the Yes button is read, so a state with neither button chosen returns False,
            ' the same as No.
            Return rbTreatedPreviouslyYes.Checked
        End Get
        Set(ByVal value As Boolean)
            ' Each of the two lines assigns a definite value. The end state depends only on value,
            ' not on which button was chosen before.
            rbTreatedPreviouslyYes.Checked = value
            rbTreatedPreviouslyNo.Checked = Not value
            ' Setting Checked from code does not raise the buttons' Click event. Without this call
            ' the "If yes" controls would keep their old enabled state.
            UpdateDependentControls()
        End Set
    End Property
    Public Property TreatedPreviouslyByMD() As Boolean
        Get
            ' The "If yes" check boxes are disabled while Yes is not chosen. Disabling does not
            ' change Checked, so a box ticked earlier still reads True after switching to No.
            Return chkTreatedPreviouslyMD.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatedPreviouslyMD.Checked = value
        End Set
    End Property
    Public Property TreatedPreviouslyByChiropractor() As Boolean
        Get
            Return chkTreatedPreviouslyChiropractor.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatedPreviouslyChiropractor.Checked = value
        End Set
    End Property
    Public Property TreatedPreviouslyByPhysicalTherapist() As Boolean
        Get
            Return chkTreatedPreviouslyPhysicalTherapist.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatedPreviouslyPhysicalTherapist.Checked = value
        End Set
    End Property
    Public Property TreatedPreviouslyByOccupationalTherapist() As Boolean
        Get
            Return chkTreatedPreviouslyOccupationalTherapist.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatedPreviouslyOccupationalTherapist.Checked = value
        End Set
    End Property
    Public Property TreatedPreviouslyByOther() As Boolean
        Get
            Return chkTreatedPreviouslyOther.Checked
        End Get
        Set(ByVal value As Boolean)
            chkTreatedPreviouslyOther.Checked = value
        End Set
    End Property
    Public Property TreatedPreviouslyByOtherDescription() As String
        Get
            ' txtTreatedPreviouslyOther follows the Yes button only, not
            ' chkTreatedPreviouslyOther. It stays editable while Yes is chosen even if the Other
            ' check box is clear.
            Return txtTreatedPreviouslyOther.Text
        End Get
        Set(ByVal value As String)
            txtTreatedPreviouslyOther.Text = value
        End Set
    End Property
    ''' <summary>
    ''' The better-with boxes are independent check boxes. Checking Nothing does not clear the
    ''' others, so ProblemBetterNothing and ProblemBetterWalking can both read True.
    ''' </summary>
    Public Property ProblemBetterNothing() As Boolean
        Get
            Return chkProblemBetterNothing.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemBetterNothing.Checked = value
        End Set
    End Property
    Public Property ProblemBetterLyingDown() As Boolean
        Get
            Return chkProblemBetterLyingDown.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemBetterLyingDown.Checked = value
        End Set
    End Property
    Public Property ProblemBetterWalking() As Boolean
        Get
            Return chkProblemBetterWalking.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemBetterWalking.Checked = value
        End Set
    End Property
    Public Property ProblemBetterStanding() As Boolean
        Get
            Return chkProblemBetterStanding.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemBetterStanding.Checked = value
        End Set
    End Property
    Public Property ProblemBetterSitting() As Boolean
        Get
            Return chkProblemBetterSitting.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemBetterSitting.Checked = value
        End Set
    End Property
    Public Property ProblemBetterMovementExercise() As Boolean
        Get
            Return chkProblemBetterMovement.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemBetterMovement.Checked = value
        End Set
    End Property
    Public Property ProblemBetterInactivity() As Boolean
        Get
            Return chkProblemBetterInactivity.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemBetterInactivity.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' ProblemBetterOther and its description work like the treatment-received Other pair: neither
    ''' enables nor clears the other.
    ''' </summary>
    Public Property ProblemBetterOther() As Boolean
        Get
            Return chkProblemBetterOther.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemBetterOther.Checked = value
        End Set
    End Property
    Public Property ProblemBetterOtherDescription() As String
        Get
            Return txtProblemBetterOther.Text
        End Get
        Set(ByVal value As String)
            txtProblemBetterOther.Text = value
        End Set
    End Property
    ''' <summary>
    ''' The worse-with set mirrors the better-with set: the same eight check boxes in the same
    ''' order, plus an Other description.
    ''' </summary>
    Public Property ProblemWorseNothing() As Boolean
        Get
            Return chkProblemWorseNothing.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemWorseNothing.Checked = value
        End Set
    End Property
    Public Property ProblemWorseLyingDown() As Boolean
        Get
            Return chkProblemWorseLyingDown.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemWorseLyingDown.Checked = value
        End Set
    End Property
    Public Property ProblemWorseWalking() As Boolean
        Get
            Return chkProblemWorseWalking.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemWorseWalking.Checked = value
        End Set
    End Property
    Public Property ProblemWorseStanding() As Boolean
        Get
            Return chkProblemWorseStanding.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemWorseStanding.Checked = value
        End Set
    End Property
    Public Property ProblemWorseSitting() As Boolean
        Get
            Return chkProblemWorseSitting.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemWorseSitting.Checked = value
        End Set
    End Property
    Public Property ProblemWorseMovementExercise() As Boolean
        Get
            Return chkProblemWorseMovement.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemWorseMovement.Checked = value
        End Set
    End Property
    Public Property ProblemWorseInactivity() As Boolean
        Get
            Return chkProblemWorseInactivity.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemWorseInactivity.Checked = value
        End Set
    End Property
    ''' <summary>
    ''' Other in the worse-with set behaves like its better-with twin. The check box and
    ''' ProblemWorseOtherDescription are read and written separately.
    ''' </summary>
    Public Property ProblemWorseOther() As Boolean
        Get
            Return chkProblemWorseOther.Checked
        End Get
        Set(ByVal value As Boolean)
            chkProblemWorseOther.Checked = value
        End Set
    End Property
    Public Property ProblemWorseOtherDescription() As String
        Get
            Return txtProblemWorseOther.Text
        End Get
        Set(ByVal value As String)
            txtProblemWorseOther.Text = value
        End Set
    End Property
    Public Property DoYouWork() As Boolean
        Get
            ' As with TreatedPreviouslyForSameCondition, only Yes is read, so a group with neither
            ' button chosen returns False.
            Return rbWorkYes.Checked
        End Get
        Set(ByVal value As Boolean)
            rbWorkYes.Checked = value
            ' Setting No explicitly leaves the group with a definite answer after a load, rather
            ' than neither button chosen.
            rbWorkNo.Checked = Not value
            ' This enables or disables the work type buttons to match the answer, since a Checked
            ' change made from code raises no Click.
            UpdateDependentControls()
        End Set
    End Property
    ''' <summary>
    ''' The work type buttons can only be chosen while Yes is chosen for DoYouWork.
    ''' </summary>
    Public Property WorkType() As String
        Get
            ' WorkType is read even while the work type buttons are disabled. Switching DoYouWork
            ' to No disables them but leaves the earlier choice checked, so WorkType still returns
            ' it.
            Return GetChoice(WorkTypeButtons, rbWorkTypeOther, txtWorkOther)
        End Get
        Set(ByVal value As String)
            ' SetChoice checks buttons whether or not they are enabled, and both setters finish
            ' with UpdateDependentControls. WorkType and DoYouWork can therefore be set in either
            ' order with the same result.
            SetChoice(value, WorkTypeButtons, rbWorkTypeOther, txtWorkOther)
        End Set
    End Property
    Public Property ComplaintsAffect() As String
        Get
            ' The complaints group has six fixed buttons plus Other. Its Other box is enabled only
            ' by its own Other button, not by any yes/no answer.
            Return GetChoice(ComplaintsAffectButtons, rbComplaintsAffectingOther, txtComplaintsAffectingWorkOther)
        End Get
        Set(ByVal value As String)
            SetChoice(value, ComplaintsAffectButtons, rbComplaintsAffectingOther, txtComplaintsAffectingWorkOther)
        End Set
    End Property
    Public Property PatientsInitials() As String
        Get
            ' Initials are free text, returned untrimmed and unchecked.
            Return txtInitials.Text
        End Get
        Set(ByVal value As String)
            txtInitials.Text = value
        End Set
    End Property

    ' The fixed choices of each group, without its Other button.
    Private Function ProblemBeganButtons() As RadioButton()
        ' Each call builds a fresh array, so callers may enumerate it freely. The array order
        ' decides which Text GetChoice returns first, which matters only if more than one button
        ' were checked.
        Return New RadioButton() {rbProblemBeganNoSpecificReason, rbProblemBeganDueToAnAccident, rbProblemBeganMultipleIncidents, rbProblemBeganGradually}
    End Function
    Private Function WorkTypeButtons() As RadioButton()
        ' WorkTypeButtons is used both to read the choice and in UpdateDependentControls. A fixed
        ' work button added here is therefore also enabled and disabled along with the Yes answer.
        Return New RadioButton() {rbWorkTypeSitting, rbWorkTypeHeavyManualLabor, rbWorkTypeLightManualLabor, rbWorkTypeManualLabor}
    End Function
    Private Function ComplaintsAffectButtons() As RadioButton()
        ' The Other button is left out of each array so SetChoice can treat it apart. Matching
        ' runs over these buttons only, and Other is chosen only when none of them match.
        Return New RadioButton() {rbComplaintsAffectionSomePhysicalRestrictions, rbComplaintsAffectionNeedLimitedAssistance, rbComplaintsAffectSignificant, _
                                  rbComplaintsAffectionNeedNeedAssistanceOften, rbComplaintsAffectCannotCareForSelf, rbComplaintsAffectionNoEffect}
    End Function

    Private Function GetChoice(ByVal buttons() As RadioButton, ByVal other As RadioButton, ByVal otherText As TextBox) As String
        ' Other takes precedence even if a fixed button is also checked, because it is tested
        ' first.
        If other.Checked Then Return otherText.Text
        For Each rb As RadioButton In buttons
            ' This returns the button's display Text, so the stored value is the caption the
            ' button shows. Changing a caption changes what is stored, and a value saved under the
            ' old caption then loads into Other.
            If rb.Checked Then Return rb.Text
        Next
        ' With no button checked the result is an empty string, not Nothing.
        Return String.Empty
    End Function

    Private Sub SetChoice(ByVal value As String, ByVal buttons() As RadioButton, ByVal other As RadioButton, ByVal otherText As TextBox)
        ' found records whether any fixed button's Text equalled the value.
        Dim found As Boolean = False
        For Each rb As RadioButton In buttons
            ' Every fixed button is assigned, matched ones True and the rest False, so a button
            ' chosen before the call is cleared even when the new value matches nothing. The match
            ' is on the whole string, so a value with an extra trailing space matches no button
            ' and goes to Other.
            rb.Checked = (rb.Text = value)
            If rb.Checked Then found = True
        Next
        ' String.IsNullOrEmpty treats Nothing and an empty string alike, so both leave Other
        ' unchosen. Together with found being False, that means no button in the group ends up
        ' chosen.
        other.Checked = Not found AndAlso Not String.IsNullOrEmpty(value)
        ' The box is cleared whenever Other is not chosen. A value that matched a fixed button
        ' therefore wipes any text typed earlier beside Other.
        otherText.Text = If(other.Checked, value, String.Empty)
        ' Checked changes made from code raise no Click. This call is what keeps the Other box and
        ' the work type buttons in step after a programmatic set.
        UpdateDependentControls()
    End Sub

    ''' <summary>
    ''' The "If yes" controls follow their Yes button and each Other box follows its Other button.
    ''' </summary>
    Private Sub UpdateDependentControls()
        ' Each line sets Enabled purely from the current Checked states. The method can run any
        ' number of times and always gives the same result for the same choices.
        txtProblemBeganOther.Enabled = rbProblemBeganOther.Checked
        For Each c As Control In New Control() {chkTreatedPreviouslyMD, chkTreatedPreviouslyChiropractor, chkTreatedPreviouslyPhysicalTherapist, _
                                                chkTreatedPreviouslyOccupationalTherapist, chkTreatedPreviouslyOther, txtTreatedPreviouslyOther}
            ' The six "If yes" controls, five check boxes and the description box, share one
            ' enabled state taken from the Yes button.
            c.Enabled = rbTreatedPreviouslyYes.Checked
        Next
        For Each rb As RadioButton In WorkTypeButtons()
            ' The fixed work type buttons follow Yes. After No, a user cannot pick one, but a
            ' choice made before stays checked.
            rb.Enabled = rbWorkYes.Checked
        Next
        ' The Other work button is enabled the same way. It is set outside the loop because
        ' WorkTypeButtons leaves it out.
        rbWorkTypeOther.Enabled = rbWorkYes.Checked
        ' The work Other box needs both answers: Yes to working and Other as the type. Yes with a
        ' fixed type chosen keeps it disabled, and so does No with Other still checked from
        ' before.
        txtWorkOther.Enabled = rbWorkYes.Checked AndAlso rbWorkTypeOther.Checked
        ' Unlike the work group, the complaints Other box depends on its own button only.
        txtComplaintsAffectingWorkOther.Enabled = rbComplaintsAffectingOther.Checked
    End Sub

    ''' <summary>
    ''' This handles every button of the group, Other included. A button added to the group has to
    ''' be added to this list too, or clicking it leaves the Other box in its old state.
    ''' </summary>
    Private Sub rbProblemBegan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbProblemBeganNoSpecificReason.Click, _
            rbProblemBeganDueToAnAccident.Click, rbProblemBeganMultipleIncidents.Click, rbProblemBeganGradually.Click, rbProblemBeganOther.Click
        UpdateDependentControls()
    End Sub

    ''' <summary>
    ''' Both Yes and No route here, so switching either way updates the six "If yes" controls.
    ''' </summary>
    Private Sub rbTreatedPreviously_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbTreatedPreviouslyYes.Click, rbTreatedPreviouslyNo.Click
        UpdateDependentControls()
    End Sub

    ''' <summary>
    ''' Clicking No disables the work type buttons and the work box without clearing their values.
    ''' </summary>
    Private Sub rbWork_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbWorkYes.Click, rbWorkNo.Click
        UpdateDependentControls()
    End Sub

    ''' <summary>
    ''' Clicking Other enables the work box, and clicking a fixed type disables it but keeps its
    ''' text. UpdateDependentControls only changes Enabled, whereas SetChoice also clears the box.
    ''' </summary>
    Private Sub rbWorkType_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbWorkTypeSitting.Click, _
            rbWorkTypeHeavyManualLabor.Click, rbWorkTypeLightManualLabor.Click, rbWorkTypeManualLabor.Click, rbWorkTypeOther.Click
        UpdateDependentControls()
    End Sub

    ''' <summary>
    ''' Seven buttons route here: the six fixed ones and Other.
    ''' </summary>
    Private Sub rbComplaintsAffect_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbComplaintsAffectionSomePhysicalRestrictions.Click, _
            rbComplaintsAffectionNeedLimitedAssistance.Click, rbComplaintsAffectSignificant.Click, rbComplaintsAffectionNeedNeedAssistanceOften.Click, _
            rbComplaintsAffectCannotCareForSelf.Click, rbComplaintsAffectionNoEffect.Click, rbComplaintsAffectingOther.Click
        UpdateDependentControls()
    End Sub

    ''' <summary>
    ''' The whole panel is passed to GUIUtils.ResetControls; the "If yes" and Other controls then go
    ''' back to disabled, as nothing is chosen.
    ''' </summary>
    Public Sub ClearGUI()
        GUIUtils.ResetControls(Me)
        ' This call has to come after the reset. Run first, it would read the old choices and
        ' leave Other boxes enabled for groups that are now empty.
        UpdateDependentControls()
    End Sub
End Class
