''' <summary>
''' Connects the five medical information controls on MainForm to a PatientSurvey dataset. Load and
''' Save copy between the controls and row 0 of each table, and Validate checks the typed dates and
''' insurance numbers.
''' </summary>
Public Class MedicalInformation
    ''' <summary>
    ''' There is one dataset per instance, reused by every Load and Save; Load empties it before
    ''' reading a file.
    ''' </summary>
    Private m_PatientSurvey As PatientSurvey
    ''' <summary>
    ''' Bound once, by GetMedicalControls in the constructor, and never reassigned afterwards. Only
    ''' LoadCurrentHealthInformation, SaveCurrentHealthInformation and ClearGui use it. Validate
    ''' reads nothing from this control, so physician, dentist and other contact values go into the
    ''' row exactly as they were typed, with no format check of any kind.
    ''' </summary>
    Private m_CurrentHealthInformationControl As CurrentHealthInformationControl
    ''' <summary>
    ''' Used by the LoadFamilyHistory and SaveFamilyHistory pair and by ClearGui. Validate does not
    ''' look at this control, so none of its 24 flags and none of its four condition texts are
    ''' checked before a Save writes them.
    ''' </summary>
    Private m_FamilyHistoryControl As FamilyHistoryControl
    ''' <summary>
    ''' This control is reached in two different ways. Validate reads the Text of its masked boxes,
    ''' such as msktxtPolio1Date, directly. LoadImmunizationRecords and SaveImmunizationRecords go
    ''' through its date properties, such as Polio1Date. Adding a dose therefore means three edits:
    ''' the property pair in both copy methods, the box in Validate's array, and the matching Case
    ''' in ValidationErrorImmunization.
    ''' </summary>
    Private m_ImmunizationRecordsControl As ImmunizationRecordsControl
    ''' <summary>
    ''' Validate reaches into four of this control's text boxes: txtPolicyNumber, txtPolicyGroup,
    ''' txtSIPolicyNumber and txtSIPolicyGroup. The insurance Load and Save methods use its
    ''' properties instead, such as Policy and PolicyGroup. The other insurance fields, for example
    ''' SSN and the phone numbers, are checked nowhere in this class.
    ''' </summary>
    Private m_InsuranceInformationControl As InsuranceInformationControl
    ''' <summary>
    ''' Validate reads this control's 40 date text boxes, txtBPDate1 through txtPSADate10.
    ''' LoadPatientHealth and SavePatientHealth go through properties such as BloodPreasureDate1.
    ''' The readings themselves, as opposed to their dates, are never passed to ValidationUtils by
    ''' this class.
    ''' </summary>
    Private m_PatientHealthInformationControl As PatientHealthInformationControl
    ''' <summary>
    ''' Building this object requires MainForm's tab page to already hold the five controls. The
    ''' instance stays bound to whichever control objects are present at that moment.
    ''' </summary>
    Sub New()
        ' The controls are looked up before m_PatientSurvey exists, and nothing in the lookup
        ' depends on the dataset.
        GetMedicalControls()
        ' A newly built typed dataset has no rows in any table. Until Load reads a file or Save
        ' adds rows, every (0) index in this class throws. Save turns that exception into row
        ' creation, and Load's Catch turns it into a False result.
        m_PatientSurvey = New PatientSurvey
    End Sub

    ''' <summary>
    ''' Maps a 1-based position in Validate's immunization date array to its error message,
    ''' numbering doses within each vaccine. The ranges must stay in step with that array: 1 to 5
    ''' polio, 6 to 10 DTP, 11 booster, 12 and 13 MMR, 14 to 17 HIB, 18 to 20 hepatitis B, 21 and 22
    ''' varicella, 23 and 24 hepatitis A.
    ''' </summary>
    Private Function ValidationErrorImmunization(ByVal item As Integer) As String
        ' The Case lists run from 1 to 24 without gaps or overlaps, so each item Validate produces
        ' matches exactly one branch. If Validate's array grows past 24 without a new Case here,
        ' the extra positions fall through to Case Else instead of getting a vaccine message.
        Select Case item
            ' Polio fills the first five positions, so the item needs no offset to become the
            ' dose. Item 3 is reported as "POLIO (OPV or IPV) Date 3 Invalid".
            Case 1, 2, 3, 4, 5
                Return "POLIO (OPV or IPV) Date " + item.ToString + " Invalid"
            Case 6, 7, 8, 9, 10
                ' Subtracting the count of earlier entries turns the array position into a dose
                ' number, so item 6 is DTP dose 1 and item 10 is dose 5.
                Return "DTP/DTaP/DT/Td Date " + (item - 5).ToString + " Invalid"
            ' The booster is the only vaccine with a single entry, so its message carries no dose
            ' number. It is array element 10, msktxtDTPBoosterDate, and sits between DTP dose 5
            ' and MMR dose 1.
            Case 11
                Return "DTP/DTaP/DT/Td Booster Date Invalid"
            Case 12, 13
                ' Item 12 is MMR 1 and item 13 is MMR 2.
                Return "MMR " + (item - 11).ToString + " Invalid"
            Case 14, 15, 16, 17
                ' Items 14 to 17 become HIB doses 1 to 4.
                Return "HIB Date " + (item - 13).ToString + " Invalid"
            Case 18, 19, 20
                ' Items 18 to 20 become hepatitis B doses 1 to 3.
                Return "HEPATITIS B Date " + (item - 17).ToString + " Invalid"
            ' Two varicella doses follow the three hepatitis B doses. Subtracting the 20 earlier
            ' entries turns item 21 into dose 1 and item 22 into dose 2.
            Case 21, 22
                Return "VARICELLA Date " + (item - 20).ToString + " Invalid"
            ' Hepatitis A closes the list. Item 24 comes from element 23, the last index UBound
            ' returns, and is reported as "HEPATITIS A Date 2 Invalid".
            Case 23, 24
                Return "HEPATITIS A Date " + (item - 22).ToString + " Invalid"
            ' Validate only passes 1 to 24, so this branch is not reached from there. Any other
            ' item returns True converted to the String "True".
            Case Else
                Return True
        End Select
    End Function

    ''' <summary>
    ''' Maps a 1-based position in Validate's reading date array to its message. Each reading type
    ''' has ten slots, so the slot number is the item minus 0, 10, 20 or 30.
    ''' </summary>
    Private Function ValidationErrorPatient(ByVal item As Integer) As String
        ' Each reading type spans exactly ten positions, so the block number is (item - 1) \ 10
        ' and the slot is the item minus ten times that block. Example: item 37 lies in block 3,
        ' which is PSA, and 37 - 30 gives "PSA Date 7 Invalid".
        Select Case item
            Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10
                ' Blood pressure starts at position 1, so the item is already the slot number.
                ' Item 4 gives "Blood Pressure Date 4 Invalid".
                Return "Blood Pressure Date " + item.ToString + " Invalid"
            Case 11, 12, 13, 14, 15, 16, 17, 18, 19, 20
                ' Item 11 is blood sugar date 1 and item 20 is date 10.
                Return "Blood Sugar Date " + (item - 10).ToString + " Invalid"
            ' Items 21 to 30 correspond to txtCholDate1 through txtCholDate10 in Validate's second
            ' array. Item 28 reports "Cholesterol Date 8 Invalid", which names text box 8.
            Case 21, 22, 23, 24, 25, 26, 27, 28, 29, 30
                Return "Cholesterol Date " + (item - 20).ToString + " Invalid"
            Case 31, 32, 33, 34, 35, 36, 37, 38, 39, 40
                ' Item 31 is PSA date 1 and item 40 is PSA date 10.
                Return "PSA Date " + (item - 30).ToString + " Invalid"
            ' Validate only passes 1 to 40. Any other item returns True converted to the String
            ' "True".
            Case Else
                Return True
        End Select
    End Function

    ''' <summary>
    ''' Checks the 24 immunization dates, then the four insurance numbers, then the 40 reading
    ''' dates, in that order. It returns False at the first failure, so only that one problem is
    ''' reported through ValidationUtils. True means every check passed.
    ''' </summary>
    Public Function Validate() As Boolean
        ' One counter serves both For loops. Each For resets it to 0, so nothing from the
        ' immunization loop carries over into the reading-date loop.
        Dim i As Integer
        ' The position of each text box in this array decides its message. Element i is reported
        ' as item i + 1 by ValidationErrorImmunization, so an insertion or reorder here must be
        ' matched in that Select Case.
        Dim dateToValidate() As String = {m_ImmunizationRecordsControl.msktxtPolio1Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtPolio2Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtPolio3Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtPolio4Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtPolio5Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtDTP1Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtDTP2Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtDTP3Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtDTP4Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtDTP5Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtDTPBoosterDate.Text, _
                                            m_ImmunizationRecordsControl.msktxtMMR1Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtMMR2Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtHIB1Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtHIB2Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtHIB3Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtHIB4Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtHepatitisB1Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtHepatitisB2Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtHepatitisB3Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtVaricella1Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtVaricella2Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtHepatitisA1Date.Text, _
                                            m_ImmunizationRecordsControl.msktxtHepatitisA2Date.Text}


        ' UBound gives the last index, 23 for these 24 entries, so i + 1 runs from 1 to 24,
        ' exactly the cases ValidationErrorImmunization names. Example: i = 7 gives item 8,
        ' reported as "DTP/DTaP/DT/Td Date 3 Invalid".
        For i = 0 To UBound(dateToValidate)
            ' The message for item i + 1 is built before ValidateDate runs, whether or not the
            ' date passes.
            If ValidationUtils.ValidateDate(dateToValidate(i), ValidationErrorImmunization(i + 1)) = False Then Return False
        Next

        ' The insurance numbers are optional: an empty box skips its check, and only typed text
        ' must pass. Policy numbers go through ValidateAlphaNumerical and group numbers through
        ' ValidateDigital.
        If m_InsuranceInformationControl.txtPolicyNumber.Text.Length <> 0 Then
            ' The message travels to ValidationUtils together with the text, and this method shows
            ' nothing itself. A policy number made of spaces only has a non-zero Length, so it is
            ' not skipped and still goes through the check.
            If ValidationUtils.ValidateAlphaNumerical(m_InsuranceInformationControl.txtPolicyNumber.Text, "Insurance Policy # Invalid") = False Then
                ' Returning here skips the group number, both secondary fields and all 40 reading
                ' dates. A single bad policy number therefore hides every later problem until it
                ' is corrected.
                Return False
            End If
        End If
        If m_InsuranceInformationControl.txtPolicyGroup.Text.Length <> 0 Then
            ' Group numbers are paired with ValidateDigital, while policy numbers use
            ' ValidateAlphaNumerical. Which characters each one accepts is decided inside
            ' ValidationUtils. Here the only thing fixed is the pairing and the message "Insurance
            ' Group # Invalid".
            If ValidationUtils.ValidateDigital(m_InsuranceInformationControl.txtPolicyGroup.Text, "Insurance Group # Invalid") = False Then
                Return False
            End If
        End If
        ' The secondary insurance fields follow the same rule and are checked only when non-empty.
        If m_InsuranceInformationControl.txtSIPolicyNumber.Text.Length <> 0 Then
            ' This pairs the secondary policy number with the same check as the primary one, but
            ' with its own message, so the user can tell the two fields apart. A failure here
            ' still stops Validate before the reading dates are checked.
            If ValidationUtils.ValidateAlphaNumerical(m_InsuranceInformationControl.txtSIPolicyNumber.Text, "Secondary Insurance Policy # Invalid") = False Then
                Return False
            End If
        End If
        ' This is the last insurance check. Passing it, or leaving the box empty, moves on to the
        ' 40 reading dates.
        If m_InsuranceInformationControl.txtSIPolicyGroup.Text.Length <> 0 Then
            If ValidationUtils.ValidateDigital(m_InsuranceInformationControl.txtSIPolicyGroup.Text, "Secondary Insurance Group # Invalid") = False Then
                Return False
            End If
        End If

        ' This replaces the 24-element array with a new 40-element one. Its order drives
        ' ValidationErrorPatient the same way: 10 blood pressure dates, 10 blood sugar dates, 10
        ' cholesterol dates, then 10 PSA dates.
        dateToValidate = {m_PatientHealthInformationControl.txtBPDate1.Text, _
                                            m_PatientHealthInformationControl.txtBPDate2.Text, _
                                            m_PatientHealthInformationControl.txtBPDate3.Text, _
                                            m_PatientHealthInformationControl.txtBPDate4.Text, _
                                            m_PatientHealthInformationControl.txtBPDate5.Text, _
                                            m_PatientHealthInformationControl.txtBPDate6.Text, _
                                            m_PatientHealthInformationControl.txtBPDate7.Text, _
                                            m_PatientHealthInformationControl.txtBPDate8.Text, _
                                            m_PatientHealthInformationControl.txtBPDate9.Text, _
                                            m_PatientHealthInformationControl.txtBPDate10.Text, _
                                            m_PatientHealthInformationControl.txtBSDate1.Text, _
                                            m_PatientHealthInformationControl.txtBSDate2.Text, _
                                            m_PatientHealthInformationControl.txtBSDate3.Text, _
                                            m_PatientHealthInformationControl.txtBSDate4.Text, _
                                            m_PatientHealthInformationControl.txtBSDate5.Text, _
                                            m_PatientHealthInformationControl.txtBSDate6.Text, _
                                            m_PatientHealthInformationControl.txtBSDate7.Text, _
                                            m_PatientHealthInformationControl.txtBSDate8.Text, _
                                            m_PatientHealthInformationControl.txtBSDate9.Text, _
                                            m_PatientHealthInformationControl.txtBSDate10.Text, _
                                            m_PatientHealthInformationControl.txtCholDate1.Text, _
                                            m_PatientHealthInformationControl.txtCholDate2.Text, _
                                            m_PatientHealthInformationControl.txtCholDate3.Text, _
                                            m_PatientHealthInformationControl.txtCholDate4.Text, _
                                            m_PatientHealthInformationControl.txtCholDate5.Text, _
                                            m_PatientHealthInformationControl.txtCholDate6.Text, _
                                            m_PatientHealthInformationControl.txtCholDate7.Text, _
                                            m_PatientHealthInformationControl.txtCholDate8.Text, _
                                            m_PatientHealthInformationControl.txtCholDate9.Text, _
                                            m_PatientHealthInformationControl.txtCholDate10.Text, _
                                            m_PatientHealthInformationControl.txtPSADate1.Text, _
                                            m_PatientHealthInformationControl.txtPSADate2.Text, _
                                            m_PatientHealthInformationControl.txtPSADate3.Text, _
                                            m_PatientHealthInformationControl.txtPSADate4.Text, _
                                            m_PatientHealthInformationControl.txtPSADate5.Text, _
                                            m_PatientHealthInformationControl.txtPSADate6.Text, _
                                            m_PatientHealthInformationControl.txtPSADate7.Text, _
                                            m_PatientHealthInformationControl.txtPSADate8.Text, _
                                            m_PatientHealthInformationControl.txtPSADate9.Text, _
                                            m_PatientHealthInformationControl.txtPSADate10.Text}


        ' i runs from 0 to 39, giving items 1 to 40. Example: i = 25 gives item 26, reported as
        ' "Cholesterol Date 6 Invalid".
        For i = 0 To UBound(dateToValidate)
            ' As in the immunization loop, ValidationErrorPatient builds the message for item i +
            ' 1 before ValidateDate runs. Example: a bad date in txtBSDate3 is element 12, so it
            ' is item 13. Validate then returns False with "Blood Sugar Date 3 Invalid" and leaves
            ' the remaining 27 dates unchecked.
            If ValidationUtils.ValidateDate(dateToValidate(i), ValidationErrorPatient(i + 1)) = False Then Return False
        Next

        ' Reached only when all 64 dates and every non-empty insurance number have passed.
        Return True
    End Function

    ''' <summary>
    ''' Binds the five fields to the user controls on the "TabPageMedicalInformation" tab. Every
    ''' other method in this class reads or writes through these fields and fails if any of them is
    ''' Nothing.
    ''' </summary>
    Private Sub GetMedicalControls()
        ' Controls(key) matches a control's Name, so renaming a control in the designer breaks
        ' this lookup. For an unknown key the indexer returns Nothing, and the first member access
        ' on the field throws NullReferenceException. The result is converted to the field's type
        ' implicitly, so a control of another type under the same name throws InvalidCastException
        ' here.
        m_CurrentHealthInformationControl = MainForm.TabControl1.TabPages("TabPageMedicalInformation").Controls("CurrentHealthInformationControl1")
        ' Each of these lines walks from MainForm through TabControl1 to the tab page again. If
        ' the tab page key itself is not found, TabPages returns Nothing and the .Controls access
        ' throws NullReferenceException right here, during construction. An unknown control key,
        ' by contrast, only fails when the field is first used.
        m_FamilyHistoryControl = MainForm.TabControl1.TabPages("TabPageMedicalInformation").Controls("FamilyHistoryControl1")
        ' Controls(key) searches only the tab page's own list of child controls, not controls
        ' nested inside other containers. Moving FamilyHistoryControl1 into a panel on this tab
        ' would make the lookup return Nothing.
        m_ImmunizationRecordsControl = MainForm.TabControl1.TabPages("TabPageMedicalInformation").Controls("ImmunizationRecordsControl1")
        ' The name match done by Controls(key) ignores letter case. A designer rename that changes
        ' only capitals still binds, while any other rename leaves this field Nothing.
        m_InsuranceInformationControl = MainForm.TabControl1.TabPages("TabPageMedicalInformation").Controls("InsuranceInformationControl1")
        ' If this field ends up Nothing, Validate only throws after the immunization and insurance
        ' checks pass, when it builds its second array. LoadPatientHealth, SavePatientHealth and
        ' ClearGui throw as soon as they reach this control.
        m_PatientHealthInformationControl = MainForm.TabControl1.TabPages("TabPageMedicalInformation").Controls("PatientHealthInformationControl1")
    End Sub

    ''' <summary>
    ''' Copies the physician, additional doctor, dentist and other contact fields from the row into
    ''' the control. A Nothing row returns False and leaves the control unchanged.
    ''' </summary>
    Public Function LoadCurrentHealthInformation(ByVal argPatientHealthRow As PatientSurvey.Patient_HealthRow) As Boolean
        ' This is the only Public copy helper, so a caller can hand it a Patient_HealthRow from
        ' some other dataset. It reads only that row and never touches m_PatientSurvey. Load never
        ' reaches the False branch, because indexing an empty table throws before any Nothing
        ' could be passed.
        If argPatientHealthRow Is Nothing Then Return False
        ' Each assignment stands alone, so a getter that throws stops the copy partway. The fields
        ' before it hold new values and the rest keep their old ones. The exception is not caught
        ' here; when the call comes from Load, it ends in Load's Catch.
        m_CurrentHealthInformationControl.PhysicianName = argPatientHealthRow.PhysicianName
        m_CurrentHealthInformationControl.PracticeName = argPatientHealthRow.PracticeName
        m_CurrentHealthInformationControl.PhysicianAddress = argPatientHealthRow.PhysicianAddress
        m_CurrentHealthInformationControl.PhysicianCity = argPatientHealthRow.PhysicianCity
        m_CurrentHealthInformationControl.PhysicianState = argPatientHealthRow.PhysicianState
        m_CurrentHealthInformationControl.PhysicianZip = argPatientHealthRow.PhysicianZip
        m_CurrentHealthInformationControl.PhysicianPhone = argPatientHealthRow.PhysicianPhone
        m_CurrentHealthInformationControl.PhysicianFax = argPatientHealthRow.PhysicianFax
        ' Here the four additional medical names are copied before their phones, while
        ' SaveCurrentHealthInformation writes name and phone in pairs. The order does not matter,
        ' because no assignment reads another. What matters is that name N goes with phone N on
        ' both sides.
        m_CurrentHealthInformationControl.AddMedName1 = argPatientHealthRow.AddMedName1
        m_CurrentHealthInformationControl.AddMedName2 = argPatientHealthRow.AddMedName2
        m_CurrentHealthInformationControl.AddMedName3 = argPatientHealthRow.AddMedName3
        m_CurrentHealthInformationControl.AddMedName4 = argPatientHealthRow.AddMedName4
        m_CurrentHealthInformationControl.AddMedPhone1 = argPatientHealthRow.AddMedPhone1
        m_CurrentHealthInformationControl.AddMedPhone2 = argPatientHealthRow.AddMedPhone2
        m_CurrentHealthInformationControl.AddMedPhone3 = argPatientHealthRow.AddMedPhone3
        m_CurrentHealthInformationControl.AddMedPhone4 = argPatientHealthRow.AddMedPhone4
        ' The dentist fields mirror the physician block. DentistPracticeName is copied further
        ' down, after the additional dentist entries, and its place in the list does not change
        ' the result.
        m_CurrentHealthInformationControl.DentistName = argPatientHealthRow.DentistName
        m_CurrentHealthInformationControl.DentistAddress = argPatientHealthRow.DentistAddress
        m_CurrentHealthInformationControl.DentistCity = argPatientHealthRow.DentistCity
        m_CurrentHealthInformationControl.DentistState = argPatientHealthRow.DentistState
        m_CurrentHealthInformationControl.DentistZip = argPatientHealthRow.DentistZip
        m_CurrentHealthInformationControl.DentistPhone = argPatientHealthRow.DentistPhone
        m_CurrentHealthInformationControl.DentistFax = argPatientHealthRow.DentistFax
        ' There are only two additional dentist entries, against four each for medical and other
        ' contacts. The control and the row use the same numbering, 1 and 2.
        m_CurrentHealthInformationControl.AddDetName1 = argPatientHealthRow.AddDetName1
        m_CurrentHealthInformationControl.AddDetName2 = argPatientHealthRow.AddDetName2
        m_CurrentHealthInformationControl.AddDetPhone1 = argPatientHealthRow.AddDetPhone1
        m_CurrentHealthInformationControl.AddDetPhone2 = argPatientHealthRow.AddDetPhone2
        m_CurrentHealthInformationControl.DentistPracticeName = argPatientHealthRow.DentistPracticeName
        ' The other-contacts block ends the copy. Every value here is copied without a condition,
        ' so a blank value in the row replaces whatever the control showed. This is unlike the
        ' guarded Other descriptions in LoadPatientHealth.
        m_CurrentHealthInformationControl.AddOtherName1 = argPatientHealthRow.AddOtherName1
        m_CurrentHealthInformationControl.AddOtherName2 = argPatientHealthRow.AddOtherName2
        m_CurrentHealthInformationControl.AddOtherName3 = argPatientHealthRow.AddOtherName3
        m_CurrentHealthInformationControl.AddOtherName4 = argPatientHealthRow.AddOtherName4
        m_CurrentHealthInformationControl.AddOtherPhone1 = argPatientHealthRow.AddOtherPhone1
        m_CurrentHealthInformationControl.AddOtherPhone2 = argPatientHealthRow.AddOtherPhone2
        m_CurrentHealthInformationControl.AddOtherPhone3 = argPatientHealthRow.AddOtherPhone3
        m_CurrentHealthInformationControl.AddOtherPhone4 = argPatientHealthRow.AddOtherPhone4
        ' True only means the row was not Nothing and no getter threw. It says nothing about what
        ' the row contained.
        Return True
    End Function

    ''' <summary>
    ''' Inverse of LoadCurrentHealthInformation, writing the control's contact fields into the row.
    ''' A Nothing row returns False and writes nothing.
    ''' </summary>
    Private Function SaveCurrentHealthInformation(ByVal argPatientHealthRow As PatientSurvey.Patient_HealthRow) As Boolean
        ' This method is Private and only Save calls it. It writes the same 36 columns
        ' LoadCurrentHealthInformation reads, so every contact field makes a complete round trip.
        If argPatientHealthRow Is Nothing Then Return False
        ' Save creates and adds any missing row before calling this method. The values therefore
        ' go into a row that already belongs to Patient_Health, and WriteXml will include it.
        argPatientHealthRow.PhysicianName = m_CurrentHealthInformationControl.PhysicianName
        argPatientHealthRow.PracticeName = m_CurrentHealthInformationControl.PracticeName
        argPatientHealthRow.PhysicianAddress = m_CurrentHealthInformationControl.PhysicianAddress
        argPatientHealthRow.PhysicianCity = m_CurrentHealthInformationControl.PhysicianCity
        argPatientHealthRow.PhysicianState = m_CurrentHealthInformationControl.PhysicianState
        argPatientHealthRow.PhysicianZip = m_CurrentHealthInformationControl.PhysicianZip
        argPatientHealthRow.PhysicianPhone = m_CurrentHealthInformationControl.PhysicianPhone
        argPatientHealthRow.PhysicianFax = m_CurrentHealthInformationControl.PhysicianFax
        ' Each additional medical contact's name and phone are written as a pair. The control's
        ' values go in as they are, with no trimming or checking in this class.
        argPatientHealthRow.AddMedName1 = m_CurrentHealthInformationControl.AddMedName1
        argPatientHealthRow.AddMedPhone1 = m_CurrentHealthInformationControl.AddMedPhone1
        argPatientHealthRow.AddMedName2 = m_CurrentHealthInformationControl.AddMedName2
        argPatientHealthRow.AddMedPhone2 = m_CurrentHealthInformationControl.AddMedPhone2
        argPatientHealthRow.AddMedName3 = m_CurrentHealthInformationControl.AddMedName3
        argPatientHealthRow.AddMedPhone3 = m_CurrentHealthInformationControl.AddMedPhone3
        argPatientHealthRow.AddMedName4 = m_CurrentHealthInformationControl.AddMedName4
        argPatientHealthRow.AddMedPhone4 = m_CurrentHealthInformationControl.AddMedPhone4
        argPatientHealthRow.DentistName = m_CurrentHealthInformationControl.DentistName
        ' DentistPracticeName is written right after DentistName here, but read later on the Load
        ' side. Both sides use the same property and column, so the pair is unchanged.
        argPatientHealthRow.DentistPracticeName = m_CurrentHealthInformationControl.DentistPracticeName
        argPatientHealthRow.DentistAddress = m_CurrentHealthInformationControl.DentistAddress
        argPatientHealthRow.DentistCity = m_CurrentHealthInformationControl.DentistCity
        argPatientHealthRow.DentistState = m_CurrentHealthInformationControl.DentistState
        argPatientHealthRow.DentistZip = m_CurrentHealthInformationControl.DentistZip
        argPatientHealthRow.DentistPhone = m_CurrentHealthInformationControl.DentistPhone
        argPatientHealthRow.DentistFax = m_CurrentHealthInformationControl.DentistFax
        argPatientHealthRow.AddDetName1 = m_CurrentHealthInformationControl.AddDetName1
        argPatientHealthRow.AddDetPhone1 = m_CurrentHealthInformationControl.AddDetPhone1
        argPatientHealthRow.AddDetName2 = m_CurrentHealthInformationControl.AddDetName2
        argPatientHealthRow.AddDetPhone2 = m_CurrentHealthInformationControl.AddDetPhone2
        ' Four pairs of other-contact names and phones finish the copy, and AddOtherPhone4 is the
        ' last value written before the method returns.
        argPatientHealthRow.AddOtherName1 = m_CurrentHealthInformationControl.AddOtherName1
        argPatientHealthRow.AddOtherPhone1 = m_CurrentHealthInformationControl.AddOtherPhone1
        argPatientHealthRow.AddOtherName2 = m_CurrentHealthInformationControl.AddOtherName2
        argPatientHealthRow.AddOtherPhone2 = m_CurrentHealthInformationControl.AddOtherPhone2
        argPatientHealthRow.AddOtherName3 = m_CurrentHealthInformationControl.AddOtherName3
        argPatientHealthRow.AddOtherPhone3 = m_CurrentHealthInformationControl.AddOtherPhone3
        argPatientHealthRow.AddOtherName4 = m_CurrentHealthInformationControl.AddOtherName4
        argPatientHealthRow.AddOtherPhone4 = m_CurrentHealthInformationControl.AddOtherPhone4
        ' Once the Nothing check has passed, the method always returns True, and Save does not
        ' look at the result.
        Return True
    End Function


    ''' <summary>
    ''' Fills the family history control from the row for mother, father, brother and sister, each
    ''' with six flags and a conditions text. A Nothing row returns False.
    ''' </summary>
    Private Function LoadFamilyHistory(ByVal argFamilyHistoryRow As PatientSurvey.Family_HistoryRow) As Boolean
        ' This method is reached only from Load, which never passes Nothing. Each relative's block
        ' is copied in the same order, flags first and the guarded text last. Adding a relative
        ' means adding a full block both here and in SaveFamilyHistory.
        If argFamilyHistoryRow Is Nothing Then Return False
        ' The five named flags (diabetes, heart, kidney, cancer and back) are copied with no
        ' dependency between them. Only the Other flag decides whether the conditions text
        ' follows.
        m_FamilyHistoryControl.MotherDiabetesFlag = argFamilyHistoryRow.Mother_Diabetes_Flag
        m_FamilyHistoryControl.MotherHeartFlag = argFamilyHistoryRow.Mother_Heart_Flag
        m_FamilyHistoryControl.MotherKidneyFlag = argFamilyHistoryRow.Mother_Kidney_Flag
        m_FamilyHistoryControl.MotherCancerFlag = argFamilyHistoryRow.Mother_Cancer_Flag
        m_FamilyHistoryControl.MotherBackFlag = argFamilyHistoryRow.Mother_Back_Flag
        m_FamilyHistoryControl.MotherOtherFlag = argFamilyHistoryRow.Mother_Other_Flag
        ' This test reads back the flag assigned just above, so the flag must be set first. When
        ' it is False the conditions text is not copied, and the control keeps whatever text it
        ' had before, for example from a previous record.
        If m_FamilyHistoryControl.MotherOtherFlag Then
            m_FamilyHistoryControl.MotherOtherConditions = argFamilyHistoryRow.Mother_Other_Conditions
        End If
        ' The father's block repeats the mother's pattern using the Father_ columns.
        m_FamilyHistoryControl.FatherDiabetesFlag = argFamilyHistoryRow.Father_Diabetes_Flag
        m_FamilyHistoryControl.FatherHeartFlag = argFamilyHistoryRow.Father_Heart_Flag
        m_FamilyHistoryControl.FatherKidneyFlag = argFamilyHistoryRow.Father_Kidney_Flag
        m_FamilyHistoryControl.FatherCancerFlag = argFamilyHistoryRow.Father_Cancer_Flag
        m_FamilyHistoryControl.FatherBackFlag = argFamilyHistoryRow.Father_Back_Flag
        m_FamilyHistoryControl.FatherOtherFlag = argFamilyHistoryRow.Father_Other_Flag
        ' Worked case: load a record whose father Other flag is True with the text "X", then load
        ' one whose flag is False. The control still shows "X", now with the flag off. Saving the
        ' second record leaves "X" out of its row, because SaveFamilyHistory also skips the text
        ' when the flag is off. That row keeps the text it was loaded with.
        If m_FamilyHistoryControl.FatherOtherFlag Then
            m_FamilyHistoryControl.FatherOtherConditions = argFamilyHistoryRow.Father_Other_Conditions
        End If
        ' The brother's block follows the same pattern using the Brother_ columns.
        m_FamilyHistoryControl.BrotherDiabetesFlag = argFamilyHistoryRow.Brother_Diabetes_Flag
        m_FamilyHistoryControl.BrotherHeartFlag = argFamilyHistoryRow.Brother_Heart_Flag
        m_FamilyHistoryControl.BrotherKidneyFlag = argFamilyHistoryRow.Brother_Kidney_Flag
        m_FamilyHistoryControl.BrotherCancerFlag = argFamilyHistoryRow.Brother_Cancer_Flag
        m_FamilyHistoryControl.BrotherBackFlag = argFamilyHistoryRow.Brother_Back_Flag
        m_FamilyHistoryControl.BrotherOtherFlag = argFamilyHistoryRow.Brother_Other_Flag
        If m_FamilyHistoryControl.BrotherOtherFlag Then
            m_FamilyHistoryControl.BrotherOtherConditions = argFamilyHistoryRow.Brother_Other_Conditions
        End If
        ' The sister's block comes last. After it, the control holds all 24 flags from this row:
        ' six for each of four relatives.
        m_FamilyHistoryControl.SisterDiabetesFlag = argFamilyHistoryRow.Sister_Diabetes_Flag
        m_FamilyHistoryControl.SisterHeartFlag = argFamilyHistoryRow.Sister_Heart_Flag
        m_FamilyHistoryControl.SisterKidneyFlag = argFamilyHistoryRow.Sister_Kidney_Flag
        m_FamilyHistoryControl.SisterCancerFlag = argFamilyHistoryRow.Sister_Cancer_Flag
        m_FamilyHistoryControl.SisterBackFlag = argFamilyHistoryRow.Sister_Back_Flag
        m_FamilyHistoryControl.SisterOtherFlag = argFamilyHistoryRow.Sister_Other_Flag
        If m_FamilyHistoryControl.SisterOtherFlag Then
            m_FamilyHistoryControl.SisterOtherConditions = argFamilyHistoryRow.Sister_Other_Conditions
        End If

        ' The method returns True whether zero or all four of the condition texts were copied.
        Return True
    End Function

    ''' <summary>
    ''' Inverse of LoadFamilyHistory, copying the control's flags and texts into the row.
    ''' </summary>
    Private Function SaveFamilyHistory(ByVal argFamilyHistoryRow As PatientSurvey.Family_HistoryRow) As Boolean
        ' This method is reached only from Save, which first creates a missing row. The Nothing
        ' branch is therefore not taken from there.
        If argFamilyHistoryRow Is Nothing Then Return False
        ' The six flags for each relative are always written, so unticking one in the control
        ' clears it in the row. Only the condition texts are conditional.
        argFamilyHistoryRow.Mother_Diabetes_Flag = m_FamilyHistoryControl.MotherDiabetesFlag
        argFamilyHistoryRow.Mother_Heart_Flag = m_FamilyHistoryControl.MotherHeartFlag
        argFamilyHistoryRow.Mother_Kidney_Flag = m_FamilyHistoryControl.MotherKidneyFlag
        argFamilyHistoryRow.Mother_Cancer_Flag = m_FamilyHistoryControl.MotherCancerFlag
        argFamilyHistoryRow.Mother_Back_Flag = m_FamilyHistoryControl.MotherBackFlag
        argFamilyHistoryRow.Mother_Other_Flag = m_FamilyHistoryControl.MotherOtherFlag
        ' With the Other flag off, the row's conditions column is left as it was. Text saved
        ' earlier stays in the row and in the file even though the flag is now False.
        If m_FamilyHistoryControl.MotherOtherFlag Then
            argFamilyHistoryRow.Mother_Other_Conditions = m_FamilyHistoryControl.MotherOtherConditions
        End If

        ' The father's block follows the same rule. Example: with FatherOtherFlag False and
        ' "asthma" typed in the control, the row gets False and its Father_Other_Conditions stays
        ' as it was.
        argFamilyHistoryRow.Father_Diabetes_Flag = m_FamilyHistoryControl.FatherDiabetesFlag
        argFamilyHistoryRow.Father_Heart_Flag = m_FamilyHistoryControl.FatherHeartFlag
        argFamilyHistoryRow.Father_Kidney_Flag = m_FamilyHistoryControl.FatherKidneyFlag
        argFamilyHistoryRow.Father_Cancer_Flag = m_FamilyHistoryControl.FatherCancerFlag
        argFamilyHistoryRow.Father_Back_Flag = m_FamilyHistoryControl.FatherBackFlag
        argFamilyHistoryRow.Father_Other_Flag = m_FamilyHistoryControl.FatherOtherFlag
        If m_FamilyHistoryControl.FatherOtherFlag Then
            argFamilyHistoryRow.Father_Other_Conditions = m_FamilyHistoryControl.FatherOtherConditions
        End If

        ' The brother's block follows the same flags-then-guarded-text order.
        argFamilyHistoryRow.Brother_Diabetes_Flag = m_FamilyHistoryControl.BrotherDiabetesFlag
        argFamilyHistoryRow.Brother_Heart_Flag = m_FamilyHistoryControl.BrotherHeartFlag
        argFamilyHistoryRow.Brother_Kidney_Flag = m_FamilyHistoryControl.BrotherKidneyFlag
        argFamilyHistoryRow.Brother_Cancer_Flag = m_FamilyHistoryControl.BrotherCancerFlag
        argFamilyHistoryRow.Brother_Back_Flag = m_FamilyHistoryControl.BrotherBackFlag
        argFamilyHistoryRow.Brother_Other_Flag = m_FamilyHistoryControl.BrotherOtherFlag
        If m_FamilyHistoryControl.BrotherOtherFlag Then
            argFamilyHistoryRow.Brother_Other_Conditions = m_FamilyHistoryControl.BrotherOtherConditions
        End If

        ' The sister's block is the last one written.
        argFamilyHistoryRow.Sister_Diabetes_Flag = m_FamilyHistoryControl.SisterDiabetesFlag
        argFamilyHistoryRow.Sister_Heart_Flag = m_FamilyHistoryControl.SisterHeartFlag
        argFamilyHistoryRow.Sister_Kidney_Flag = m_FamilyHistoryControl.SisterKidneyFlag
        argFamilyHistoryRow.Sister_Cancer_Flag = m_FamilyHistoryControl.SisterCancerFlag
        argFamilyHistoryRow.Sister_Back_Flag = m_FamilyHistoryControl.SisterBackFlag
        argFamilyHistoryRow.Sister_Other_Flag = m_FamilyHistoryControl.SisterOtherFlag
        ' This is the last guarded write. With SisterOtherFlag off, the row's sister text is left
        ' as it was.
        If m_FamilyHistoryControl.SisterOtherFlag Then
            argFamilyHistoryRow.Sister_Other_Conditions = m_FamilyHistoryControl.SisterOtherConditions
        End If

        ' True does not show how many of the four texts were actually written.
        Return True
    End Function

    ''' <summary>
    ''' Copies the 24 vaccination dates from the row into the control, in the same vaccine order
    ''' Validate checks them.
    ''' </summary>
    Private Function LoadImmunizationRecords(ByVal argImmunizationRecordsRow As PatientSurvey.ImmunizationRecordsRow) As Boolean
        ' This method is reached only from Load. Unlike the family history methods, nothing here
        ' is conditional. All 24 dates are overwritten from the row, including blank ones.
        If argImmunizationRecordsRow Is Nothing Then Return False
        ' Dates go straight from the row into the control, without Validate. A date Validate would
        ' reject is loaded and displayed, and only a later call to Validate reports it.
        m_ImmunizationRecordsControl.Polio1Date = argImmunizationRecordsRow.Polio1Date
        m_ImmunizationRecordsControl.Polio2Date = argImmunizationRecordsRow.Polio2Date
        m_ImmunizationRecordsControl.Polio3Date = argImmunizationRecordsRow.Polio3Date
        m_ImmunizationRecordsControl.Polio4Date = argImmunizationRecordsRow.Polio4Date
        m_ImmunizationRecordsControl.Polio5Date = argImmunizationRecordsRow.Polio5Date

        m_ImmunizationRecordsControl.DTP1Date = argImmunizationRecordsRow.DTP1Date
        m_ImmunizationRecordsControl.DTP2Date = argImmunizationRecordsRow.DTP2Date
        m_ImmunizationRecordsControl.DTP3Date = argImmunizationRecordsRow.DTP3Date
        m_ImmunizationRecordsControl.DTP4Date = argImmunizationRecordsRow.DTP4Date
        m_ImmunizationRecordsControl.DTP5Date = argImmunizationRecordsRow.DTP5Date
        ' The booster is placed after DTP dose 5, which matches its position as item 11 in
        ' Validate's numbering.
        m_ImmunizationRecordsControl.DTPBoosterDate = argImmunizationRecordsRow.DTPBoosterDate

        ' MMR has two doses, items 12 and 13 in Validate's numbering.
        m_ImmunizationRecordsControl.MMR1Date = argImmunizationRecordsRow.MMR1Date
        m_ImmunizationRecordsControl.MMR2Date = argImmunizationRecordsRow.MMR2Date

        ' There are four HIB doses, items 14 to 17 in Validate's numbering.
        m_ImmunizationRecordsControl.HIB1Date = argImmunizationRecordsRow.HIB1Date
        m_ImmunizationRecordsControl.HIB2Date = argImmunizationRecordsRow.HIB2Date
        m_ImmunizationRecordsControl.HIB3Date = argImmunizationRecordsRow.HIB3Date
        m_ImmunizationRecordsControl.HIB4Date = argImmunizationRecordsRow.HIB4Date

        ' There are three hepatitis B doses, items 18 to 20 in Validate's numbering.
        m_ImmunizationRecordsControl.HepatitisB1Date = argImmunizationRecordsRow.HepatitisB1Date
        m_ImmunizationRecordsControl.HepatitisB2Date = argImmunizationRecordsRow.HepatitisB2Date
        m_ImmunizationRecordsControl.HepatitisB3Date = argImmunizationRecordsRow.HepatitisB3Date

        ' Varicella doses 1 and 2 are items 21 and 22. The two hepatitis A doses below fill items
        ' 23 and 24.
        m_ImmunizationRecordsControl.Varicella1Date = argImmunizationRecordsRow.Varicella1Date
        m_ImmunizationRecordsControl.Varicella2Date = argImmunizationRecordsRow.Varicella2Date

        m_ImmunizationRecordsControl.HepatitisA1Date = argImmunizationRecordsRow.HepatitisA1Date
        m_ImmunizationRecordsControl.HepatitisA2Date = argImmunizationRecordsRow.HepatitisA2Date
        Return True
    End Function

    ''' <summary>
    ''' Writes the control's 24 vaccination dates into the row, in the same order
    ''' LoadImmunizationRecords reads them.
    ''' </summary>
    Private Function SaveImmunizationRecords(ByVal argImmunizationRecordsRow As PatientSurvey.ImmunizationRecordsRow) As Boolean
        ' This method is reached only from Save. It copies the control's date properties, whereas
        ' Validate reads the Text of the masked boxes.
        If argImmunizationRecordsRow Is Nothing Then Return False
        argImmunizationRecordsRow.Polio1Date = m_ImmunizationRecordsControl.Polio1Date
        argImmunizationRecordsRow.Polio2Date = m_ImmunizationRecordsControl.Polio2Date
        argImmunizationRecordsRow.Polio3Date = m_ImmunizationRecordsControl.Polio3Date
        argImmunizationRecordsRow.Polio4Date = m_ImmunizationRecordsControl.Polio4Date
        argImmunizationRecordsRow.Polio5Date = m_ImmunizationRecordsControl.Polio5Date

        ' The five DTP doses and the booster are written in the same order they are loaded. Each
        ' column receives the property with the same name.
        argImmunizationRecordsRow.DTP1Date = m_ImmunizationRecordsControl.DTP1Date
        argImmunizationRecordsRow.DTP2Date = m_ImmunizationRecordsControl.DTP2Date
        argImmunizationRecordsRow.DTP3Date = m_ImmunizationRecordsControl.DTP3Date
        argImmunizationRecordsRow.DTP4Date = m_ImmunizationRecordsControl.DTP4Date
        argImmunizationRecordsRow.DTP5Date = m_ImmunizationRecordsControl.DTP5Date
        argImmunizationRecordsRow.DTPBoosterDate = m_ImmunizationRecordsControl.DTPBoosterDate

        argImmunizationRecordsRow.MMR1Date = m_ImmunizationRecordsControl.MMR1Date
        argImmunizationRecordsRow.MMR2Date = m_ImmunizationRecordsControl.MMR2Date

        argImmunizationRecordsRow.HIB1Date = m_ImmunizationRecordsControl.HIB1Date
        argImmunizationRecordsRow.HIB2Date = m_ImmunizationRecordsControl.HIB2Date
        argImmunizationRecordsRow.HIB3Date = m_ImmunizationRecordsControl.HIB3Date
        argImmunizationRecordsRow.HIB4Date = m_ImmunizationRecordsControl.HIB4Date

        argImmunizationRecordsRow.HepatitisB1Date = m_ImmunizationRecordsControl.HepatitisB1Date
        argImmunizationRecordsRow.HepatitisB2Date = m_ImmunizationRecordsControl.HepatitisB2Date
        argImmunizationRecordsRow.HepatitisB3Date = m_ImmunizationRecordsControl.HepatitisB3Date

        argImmunizationRecordsRow.Varicella1Date = m_ImmunizationRecordsControl.Varicella1Date
        argImmunizationRecordsRow.Varicella2Date = m_ImmunizationRecordsControl.Varicella2Date

        argImmunizationRecordsRow.HepatitisA1Date = m_ImmunizationRecordsControl.HepatitisA1Date
        argImmunizationRecordsRow.HepatitisA2Date = m_ImmunizationRecordsControl.HepatitisA2Date
        ' The method always returns True once the row is not Nothing.
        Return True
    End Function

    ''' <summary>
    ''' Copies the primary and secondary insurance fields from the row into the control. The
    ''' secondary fields carry the SI prefix on both sides.
    ''' </summary>
    Private Function LoadInsuranceInformation(ByVal argInsuranceInformationRow As PatientSurvey.Medical_InsuranceRow) As Boolean
        ' This method is reached only from Load. Control property names and column names differ
        ' here, so pairs must be matched by meaning. InsuredName goes with Insureds_Name,
        ' InsuranceCompany with Name_of_Insurance_Company, and Phone with Insurance_Phone.
        If argInsuranceInformationRow Is Nothing Then Return False
        m_InsuranceInformationControl.InsuredName = argInsuranceInformationRow.Insureds_Name
        m_InsuranceInformationControl.SSN = argInsuranceInformationRow.SSN
        ' RelationshipToInsured exists only for the primary insurance. The secondary block below
        ' has no matching field.
        m_InsuranceInformationControl.RelationshipToInsured = argInsuranceInformationRow.Relationship_to_Insured
        m_InsuranceInformationControl.InsuranceCompany = argInsuranceInformationRow.Name_of_Insurance_Company
        m_InsuranceInformationControl.Address = argInsuranceInformationRow.Address
        m_InsuranceInformationControl.Phone = argInsuranceInformationRow.Insurance_Phone
        ' Policy and, further down, PolicyGroup are the primary values copied into the control.
        ' Validate, however, checks the boxes txtPolicyNumber and txtPolicyGroup rather than these
        ' properties.
        m_InsuranceInformationControl.Policy = argInsuranceInformationRow.Policy

        ' The seven SI fields mirror the primary ones, minus the relationship. Here the company
        ' column is SI_Name_of_Insurance, which is shorter than the primary
        ' Name_of_Insurance_Company.
        m_InsuranceInformationControl.SIInsuredName = argInsuranceInformationRow.SI_Insureds_Name
        m_InsuranceInformationControl.SISSN = argInsuranceInformationRow.SI_SSN
        m_InsuranceInformationControl.SIInsuranceCompany = argInsuranceInformationRow.SI_Name_of_Insurance
        m_InsuranceInformationControl.SIAddress = argInsuranceInformationRow.SI_Address
        m_InsuranceInformationControl.SIPhone = argInsuranceInformationRow.SI_Insurance_Phone
        m_InsuranceInformationControl.SIPolicy = argInsuranceInformationRow.SI_Policy
        ' SI_Policy_Group is loaded with the other SI fields, while the primary group number comes
        ' last. Each field is independent, so the order has no effect.
        m_InsuranceInformationControl.SIPolicyGroup = argInsuranceInformationRow.SI_Policy_Group

        m_InsuranceInformationControl.PolicyGroup = argInsuranceInformationRow.Policy_Group
        ' True is returned whenever the row is not Nothing.
        Return True
    End Function

    ''' <summary>
    ''' Inverse of LoadInsuranceInformation; the same 15 fields go back into the row.
    ''' </summary>
    Private Function SaveInsuranceInformation(ByVal argInsuranceInformationRow As PatientSurvey.Medical_InsuranceRow) As Boolean
        ' This method is reached only from Save. It makes 15 assignments, the same pairs
        ' LoadInsuranceInformation uses, in a slightly different order.
        If argInsuranceInformationRow Is Nothing Then Return False
        ' Every value is written without a condition. Clearing a field in the control writes that
        ' cleared value into the row on the next Save.
        argInsuranceInformationRow.Insureds_Name = m_InsuranceInformationControl.InsuredName
        argInsuranceInformationRow.SSN = m_InsuranceInformationControl.SSN
        argInsuranceInformationRow.Relationship_to_Insured = m_InsuranceInformationControl.RelationshipToInsured
        argInsuranceInformationRow.Name_of_Insurance_Company = m_InsuranceInformationControl.InsuranceCompany
        argInsuranceInformationRow.Address = m_InsuranceInformationControl.Address
        argInsuranceInformationRow.Insurance_Phone = m_InsuranceInformationControl.Phone
        argInsuranceInformationRow.Policy = m_InsuranceInformationControl.Policy

        argInsuranceInformationRow.SI_Insureds_Name = m_InsuranceInformationControl.SIInsuredName
        argInsuranceInformationRow.SI_SSN = m_InsuranceInformationControl.SISSN
        argInsuranceInformationRow.SI_Name_of_Insurance = m_InsuranceInformationControl.SIInsuranceCompany
        argInsuranceInformationRow.SI_Address = m_InsuranceInformationControl.SIAddress
        argInsuranceInformationRow.SI_Insurance_Phone = m_InsuranceInformationControl.SIPhone
        argInsuranceInformationRow.SI_Policy = m_InsuranceInformationControl.SIPolicy

        ' Both group numbers are written last. Each column is independent, so moving these lines
        ' does not change the row.
        argInsuranceInformationRow.Policy_Group = m_InsuranceInformationControl.PolicyGroup
        argInsuranceInformationRow.SI_Policy_Group = m_InsuranceInformationControl.SIPolicyGroup

        ' The method always returns True after the Nothing check.
        Return True
    End Function


    ''' <summary>
    ''' Copies the survey part of the Patient_Health row into the control. That covers complaints,
    ''' blood type, ten slots each of blood pressure, blood sugar, cholesterol and PSA, present and
    ''' past conditions, pain kinds, treatments and work.
    ''' </summary>
    Private Function LoadPatientHealth(ByVal argPatientHealthRow As PatientSurvey.Patient_HealthRow) As Boolean
        ' This method is reached only from Load, with the same row LoadCurrentHealthInformation
        ' has just read. The two methods read different columns of that row.
        If argPatientHealthRow Is Nothing Then Return False
        ' In this class, only Major_Complaints and Major_Complaints_3 are copied, into
        ' MajorComplaints and MajorComplaints3.
        m_PatientHealthInformationControl.MajorComplaints = argPatientHealthRow.Major_Complaints
        m_PatientHealthInformationControl.MajorComplaints3 = argPatientHealthRow.Major_Complaints_3
        m_PatientHealthInformationControl.Treatments = argPatientHealthRow.Treatments
        ' BloodType is copied as it is, and nothing in this class checks it.
        m_PatientHealthInformationControl.BloodType = argPatientHealthRow.BloodType

        ' Each blood pressure slot carries a date and two readings, A and B, kept together by slot
        ' number 1 to 10.
        m_PatientHealthInformationControl.BloodPreasureDate1 = argPatientHealthRow.BloodPreasureDate1
        ' Readings A and B stay with their date through the shared slot number. Row slot N goes
        ' only to control slot N, with no shift of the kind applied to cholesterol.
        m_PatientHealthInformationControl.BloodPreasureReadingA1 = argPatientHealthRow.BloodPreasureReadingA1
        m_PatientHealthInformationControl.BloodPreasureReadingB1 = argPatientHealthRow.BloodPreasureReadingB1
        m_PatientHealthInformationControl.BloodPreasureDate2 = argPatientHealthRow.BloodPreasureDate2
        m_PatientHealthInformationControl.BloodPreasureReadingA2 = argPatientHealthRow.BloodPreasureReadingA2
        m_PatientHealthInformationControl.BloodPreasureReadingB2 = argPatientHealthRow.BloodPreasureReadingB2
        m_PatientHealthInformationControl.BloodPreasureDate3 = argPatientHealthRow.BloodPreasureDate3
        m_PatientHealthInformationControl.BloodPreasureReadingA3 = argPatientHealthRow.BloodPreasureReadingA3
        m_PatientHealthInformationControl.BloodPreasureReadingB3 = argPatientHealthRow.BloodPreasureReadingB3
        m_PatientHealthInformationControl.BloodPreasureDate4 = argPatientHealthRow.BloodPreasureDate4
        m_PatientHealthInformationControl.BloodPreasureReadingA4 = argPatientHealthRow.BloodPreasureReadingA4
        m_PatientHealthInformationControl.BloodPreasureReadingB4 = argPatientHealthRow.BloodPreasureReadingB4
        m_PatientHealthInformationControl.BloodPreasureDate5 = argPatientHealthRow.BloodPreasureDate5
        m_PatientHealthInformationControl.BloodPreasureReadingA5 = argPatientHealthRow.BloodPreasureReadingA5
        m_PatientHealthInformationControl.BloodPreasureReadingB5 = argPatientHealthRow.BloodPreasureReadingB5
        m_PatientHealthInformationControl.BloodPreasureDate6 = argPatientHealthRow.BloodPreasureDate6
        m_PatientHealthInformationControl.BloodPreasureReadingA6 = argPatientHealthRow.BloodPreasureReadingA6
        m_PatientHealthInformationControl.BloodPreasureReadingB6 = argPatientHealthRow.BloodPreasureReadingB6
        m_PatientHealthInformationControl.BloodPreasureDate7 = argPatientHealthRow.BloodPreasureDate7
        m_PatientHealthInformationControl.BloodPreasureReadingA7 = argPatientHealthRow.BloodPreasureReadingA7
        m_PatientHealthInformationControl.BloodPreasureReadingB7 = argPatientHealthRow.BloodPreasureReadingB7
        m_PatientHealthInformationControl.BloodPreasureDate8 = argPatientHealthRow.BloodPreasureDate8
        m_PatientHealthInformationControl.BloodPreasureReadingA8 = argPatientHealthRow.BloodPreasureReadingA8
        m_PatientHealthInformationControl.BloodPreasureReadingB8 = argPatientHealthRow.BloodPreasureReadingB8
        m_PatientHealthInformationControl.BloodPreasureDate9 = argPatientHealthRow.BloodPreasureDate9
        m_PatientHealthInformationControl.BloodPreasureReadingA9 = argPatientHealthRow.BloodPreasureReadingA9
        m_PatientHealthInformationControl.BloodPreasureReadingB9 = argPatientHealthRow.BloodPreasureReadingB9
        m_PatientHealthInformationControl.BloodPreasureDate10 = argPatientHealthRow.BloodPreasureDate10
        m_PatientHealthInformationControl.BloodPreasureReadingA10 = argPatientHealthRow.BloodPreasureReadingA10
        m_PatientHealthInformationControl.BloodPreasureReadingB10 = argPatientHealthRow.BloodPreasureReadingB10

        ' Each blood sugar slot pairs one date with one reading, numbered 1 to 10.
        m_PatientHealthInformationControl.BloodSugarDate1 = argPatientHealthRow.BloodSugarDate1
        ' Reading N goes with date N. Validate's items 11 to 20 check the blood sugar date boxes
        ' but never the readings.
        m_PatientHealthInformationControl.BloodSugarReading1 = argPatientHealthRow.BloodSugarReading1
        m_PatientHealthInformationControl.BloodSugarDate2 = argPatientHealthRow.BloodSugarDate2
        m_PatientHealthInformationControl.BloodSugarReading2 = argPatientHealthRow.BloodSugarReading2
        m_PatientHealthInformationControl.BloodSugarDate3 = argPatientHealthRow.BloodSugarDate3
        m_PatientHealthInformationControl.BloodSugarReading3 = argPatientHealthRow.BloodSugarReading3
        m_PatientHealthInformationControl.BloodSugarDate4 = argPatientHealthRow.BloodSugarDate4
        m_PatientHealthInformationControl.BloodSugarReading4 = argPatientHealthRow.BloodSugarReading4
        m_PatientHealthInformationControl.BloodSugarDate5 = argPatientHealthRow.BloodSugarDate5
        m_PatientHealthInformationControl.BloodSugarReading5 = argPatientHealthRow.BloodSugarReading5
        m_PatientHealthInformationControl.BloodSugarDate6 = argPatientHealthRow.BloodSugarDate6
        m_PatientHealthInformationControl.BloodSugarReading6 = argPatientHealthRow.BloodSugarReading6
        m_PatientHealthInformationControl.BloodSugarDate7 = argPatientHealthRow.BloodSugarDate7
        m_PatientHealthInformationControl.BloodSugarReading7 = argPatientHealthRow.BloodSugarReading7
        m_PatientHealthInformationControl.BloodSugarDate8 = argPatientHealthRow.BloodSugarDate8
        m_PatientHealthInformationControl.BloodSugarReading8 = argPatientHealthRow.BloodSugarReading8
        m_PatientHealthInformationControl.BloodSugarDate9 = argPatientHealthRow.BloodSugarDate9
        m_PatientHealthInformationControl.BloodSugarReading9 = argPatientHealthRow.BloodSugarReading9
        m_PatientHealthInformationControl.BloodSugarDate10 = argPatientHealthRow.BloodSugarDate10
        m_PatientHealthInformationControl.BloodSugarReading10 = argPatientHealthRow.BloodSugarReading10

        ' Each cholesterol slot holds a date with LDL and HDL values. Only slots 1 to 4, 9 and 10
        ' map to the control slot of the same number.
        m_PatientHealthInformationControl.CholesterolDate1 = argPatientHealthRow.CholesterolDate1
        ' LDL and HDL always travel with their date. The shift for slots 5 to 8 below therefore
        ' moves all three values of a slot together.
        m_PatientHealthInformationControl.CholesterolLDL1 = argPatientHealthRow.CholesterolLDL1
        m_PatientHealthInformationControl.CholesterolHDL1 = argPatientHealthRow.CholesterolHDL1
        m_PatientHealthInformationControl.CholesterolDate2 = argPatientHealthRow.CholesterolDate2
        m_PatientHealthInformationControl.CholesterolLDL2 = argPatientHealthRow.CholesterolLDL2
        m_PatientHealthInformationControl.CholesterolHDL2 = argPatientHealthRow.CholesterolHDL2
        m_PatientHealthInformationControl.CholesterolDate3 = argPatientHealthRow.CholesterolDate3
        m_PatientHealthInformationControl.CholesterolLDL3 = argPatientHealthRow.CholesterolLDL3
        m_PatientHealthInformationControl.CholesterolHDL3 = argPatientHealthRow.CholesterolHDL3
        m_PatientHealthInformationControl.CholesterolDate4 = argPatientHealthRow.CholesterolDate4
        m_PatientHealthInformationControl.CholesterolLDL4 = argPatientHealthRow.CholesterolLDL4
        m_PatientHealthInformationControl.CholesterolHDL4 = argPatientHealthRow.CholesterolHDL4
        ' Cholesterol rows 5 to 8 do not map to the control slot of the same number. Row 5 goes to
        ' control slot 8, and rows 6, 7 and 8 go to control slots 5, 6 and 7. SavePatientHealth
        ' applies the inverse mapping, so a load followed by a save puts every value back in the
        ' row it came from. Changing only one side moves readings between rows.
        m_PatientHealthInformationControl.CholesterolDate8 = argPatientHealthRow.CholesterolDate5
        m_PatientHealthInformationControl.CholesterolLDL8 = argPatientHealthRow.CholesterolLDL5
        m_PatientHealthInformationControl.CholesterolHDL8 = argPatientHealthRow.CholesterolHDL5
        ' Row 6 into control slot 5 continues the shifted mapping; rows 9 and 10 map to their own
        ' numbers again.
        m_PatientHealthInformationControl.CholesterolDate5 = argPatientHealthRow.CholesterolDate6
        m_PatientHealthInformationControl.CholesterolLDL5 = argPatientHealthRow.CholesterolLDL6
        m_PatientHealthInformationControl.CholesterolHDL5 = argPatientHealthRow.CholesterolHDL6
        ' Rows 7 and 8 go to control slots 6 and 7, which completes the cycle: row 5 to slot 8,
        ' row 6 to slot 5, row 7 to slot 6, row 8 to slot 7. Example: an LDL of 130 stored in row
        ' 7 appears in control slot 6.
        m_PatientHealthInformationControl.CholesterolDate6 = argPatientHealthRow.CholesterolDate7
        m_PatientHealthInformationControl.CholesterolLDL6 = argPatientHealthRow.CholesterolLDL7
        m_PatientHealthInformationControl.CholesterolHDL6 = argPatientHealthRow.CholesterolHDL7
        m_PatientHealthInformationControl.CholesterolDate7 = argPatientHealthRow.CholesterolDate8
        m_PatientHealthInformationControl.CholesterolLDL7 = argPatientHealthRow.CholesterolLDL8
        m_PatientHealthInformationControl.CholesterolHDL7 = argPatientHealthRow.CholesterolHDL8
        ' Slots 9 and 10 map straight again, matching the Save side.
        m_PatientHealthInformationControl.CholesterolDate9 = argPatientHealthRow.CholesterolDate9
        m_PatientHealthInformationControl.CholesterolLDL9 = argPatientHealthRow.CholesterolLDL9
        m_PatientHealthInformationControl.CholesterolHDL9 = argPatientHealthRow.CholesterolHDL9
        m_PatientHealthInformationControl.CholesterolDate10 = argPatientHealthRow.CholesterolDate10
        m_PatientHealthInformationControl.CholesterolLDL10 = argPatientHealthRow.CholesterolLDL10
        m_PatientHealthInformationControl.CholesterolHDL10 = argPatientHealthRow.CholesterolHDL10

        ' PSA slots map straight from 1 to 10, unlike cholesterol. Validate's items 31 to 40 check
        ' the PSA date boxes.
        m_PatientHealthInformationControl.PSADate1 = argPatientHealthRow.PSADate1
        m_PatientHealthInformationControl.PSAReading1 = argPatientHealthRow.PSAReading1
        m_PatientHealthInformationControl.PSADate2 = argPatientHealthRow.PSADate2
        m_PatientHealthInformationControl.PSAReading2 = argPatientHealthRow.PSAReading2
        m_PatientHealthInformationControl.PSADate3 = argPatientHealthRow.PSADate3
        m_PatientHealthInformationControl.PSAReading3 = argPatientHealthRow.PSAReading3
        m_PatientHealthInformationControl.PSADate4 = argPatientHealthRow.PSADate4
        m_PatientHealthInformationControl.PSAReading4 = argPatientHealthRow.PSAReading4
        m_PatientHealthInformationControl.PSADate5 = argPatientHealthRow.PSADate5
        m_PatientHealthInformationControl.PSAReading5 = argPatientHealthRow.PSAReading5
        m_PatientHealthInformationControl.PSADate6 = argPatientHealthRow.PSADate6
        m_PatientHealthInformationControl.PSAReading6 = argPatientHealthRow.PSAReading6
        m_PatientHealthInformationControl.PSADate7 = argPatientHealthRow.PSADate7
        m_PatientHealthInformationControl.PSAReading7 = argPatientHealthRow.PSAReading7
        m_PatientHealthInformationControl.PSADate8 = argPatientHealthRow.PSADate8
        m_PatientHealthInformationControl.PSAReading8 = argPatientHealthRow.PSAReading8
        m_PatientHealthInformationControl.PSADate9 = argPatientHealthRow.PSADate9
        m_PatientHealthInformationControl.PSAReading9 = argPatientHealthRow.PSAReading9
        m_PatientHealthInformationControl.PSADate10 = argPatientHealthRow.PSADate10
        m_PatientHealthInformationControl.PSAReading10 = argPatientHealthRow.PSAReading10

        ' Present and past conditions are two parallel lists of the same 41 flags. Each row column
        ' ends in _Flag and maps to the control property of the same meaning without that suffix.
        m_PatientHealthInformationControl.PresentNeckPain = argPatientHealthRow.Present_Neck_Pain_Flag
        ' Each present flag is a plain copy. Nothing ties a present flag to its past counterpart,
        ' so both can be set for the same condition.
        m_PatientHealthInformationControl.PresentMiddleBackPain = argPatientHealthRow.Present_Middle_Back_Pain_Flag
        m_PatientHealthInformationControl.PresentLowBackPain = argPatientHealthRow.Present_Low_Back_Pain_Flag
        m_PatientHealthInformationControl.PresentHeadache = argPatientHealthRow.Present_Headache_Flag
        m_PatientHealthInformationControl.PresentDizziness = argPatientHealthRow.Present_Dizziness_Flag
        m_PatientHealthInformationControl.PresentConvulsions = argPatientHealthRow.Present_Convulsions_Flag
        ' Several control names are shorter than their columns. PresentFainting maps to
        ' Present_Fainting_Visual_Disturbances_Nausea_Flag and PresentSwelling to
        ' Present_Swelling_Stiffness_of_Joints_Flag, so match the pairs by column when editing.
        m_PatientHealthInformationControl.PresentFainting = argPatientHealthRow.Present_Fainting_Visual_Disturbances_Nausea_Flag
        m_PatientHealthInformationControl.PresentShoulderPain = argPatientHealthRow.Present_Shoulder_Pain_Flag
        m_PatientHealthInformationControl.PresentPainInUpperArms = argPatientHealthRow.Present_Pain_in_upper_arms_or_elbows_Flag
        m_PatientHealthInformationControl.PresentHandPain = argPatientHealthRow.Present_Hand_Pain_Flag
        m_PatientHealthInformationControl.PresentPainInUpperLeg = argPatientHealthRow.Present_Pain_in_upper_leg_or_hip_Flag
        m_PatientHealthInformationControl.PresentPainInLowerLeg = argPatientHealthRow.Present_Pain_in_lower_leg_or_knee_Flag
        m_PatientHealthInformationControl.PresentPainInAnkle = argPatientHealthRow.Present_Pain_in_Ankle_or_foot_Flag
        m_PatientHealthInformationControl.PresentSwelling = argPatientHealthRow.Present_Swelling_Stiffness_of_Joints_Flag
        m_PatientHealthInformationControl.PresentJawPain = argPatientHealthRow.Present_Jaw_Pain_Flag
        m_PatientHealthInformationControl.PresentTinnitus = argPatientHealthRow.Present_Tinnitus_Flag
        m_PatientHealthInformationControl.PresentRapidHeartBeat = argPatientHealthRow.Present_Rapid_Heart_Beat_Flag
        m_PatientHealthInformationControl.PresentChestPain = argPatientHealthRow.Present_Chest_Pain_Flag
        m_PatientHealthInformationControl.PresentLossOfAppetite = argPatientHealthRow.Present_Loss_of_Appetite_Flag
        m_PatientHealthInformationControl.PresentBloodDisorder = argPatientHealthRow.Present_Blood_Disorder_Flag
        m_PatientHealthInformationControl.PresentExcessiveThirst = argPatientHealthRow.Present_Excessive_Thirst_Flag
        m_PatientHealthInformationControl.PresentChronicCough = argPatientHealthRow.Present_Chronic_Cough_Flag
        m_PatientHealthInformationControl.PresentChronicSinusitis = argPatientHealthRow.Present_Chronic_Sinusitis_Flag
        m_PatientHealthInformationControl.PresentGeneralFatigue = argPatientHealthRow.Present_General_Fatigue_Flag
        m_PatientHealthInformationControl.PresentPainfulUrination = argPatientHealthRow.Present_Painful_Urination_Flag
        m_PatientHealthInformationControl.PresentFrequentUrination = argPatientHealthRow.Present_Frequent_Urination_Flag
        m_PatientHealthInformationControl.PresentAbdominalPain = argPatientHealthRow.Present_Abdominal_Pain_Flag
        m_PatientHealthInformationControl.PresentDifficultySwallowing = argPatientHealthRow.Present_Difficulty_in_Swallowing_Flag
        m_PatientHealthInformationControl.PresentDepression = argPatientHealthRow.Present_Depression_Flag
        m_PatientHealthInformationControl.PresentHighBloodPressure = argPatientHealthRow.Present_High_Blood_Pressure_Flag
        m_PatientHealthInformationControl.PresentAngina = argPatientHealthRow.Present_Angina_Flag
        m_PatientHealthInformationControl.PresentHeartAttack = argPatientHealthRow.Present_Heart_Attack_Flag
        m_PatientHealthInformationControl.PresentStroke = argPatientHealthRow.Present_Stroke_Flag
        m_PatientHealthInformationControl.PresentAsthma = argPatientHealthRow.Present_Asthma_Flag
        m_PatientHealthInformationControl.PresentCancer = argPatientHealthRow.Present_Cancer_Flag
        m_PatientHealthInformationControl.PresentEmphysema = argPatientHealthRow.Present_Emphysema_Flag
        m_PatientHealthInformationControl.PresentArthritis = argPatientHealthRow.Present_Arthritis_Flag
        m_PatientHealthInformationControl.PresentDiabetes = argPatientHealthRow.Present_Diabetes_Flag
        m_PatientHealthInformationControl.PresentUlcer = argPatientHealthRow.Present_Ulcer_Flag
        m_PatientHealthInformationControl.PresentBladderInfection = argPatientHealthRow.Present_Bladder_Infection_Flag
        m_PatientHealthInformationControl.PresentColitis = argPatientHealthRow.Present_Colitis_Flag

        ' The same conditions as the present list above, in the same order, for past history.
        m_PatientHealthInformationControl.PastNeckPain = argPatientHealthRow.Past_Neck_Pain_Flag
        m_PatientHealthInformationControl.PastMiddleBackPain = argPatientHealthRow.Past_Middle_Back_Pain_Flag
        m_PatientHealthInformationControl.PastLowBackPain = argPatientHealthRow.Past_Low_Back_Pain_Flag
        m_PatientHealthInformationControl.PastHeadache = argPatientHealthRow.Past_Headache_Flag
        m_PatientHealthInformationControl.PastDizziness = argPatientHealthRow.Past_Dizziness_Flag
        m_PatientHealthInformationControl.PastConvulsions = argPatientHealthRow.Past_Convulsions_Flag
        ' PastFainting maps to the same long column name as PresentFainting, with Past_ in front.
        m_PatientHealthInformationControl.PastFainting = argPatientHealthRow.Past_Fainting_Visual_Disturbances_Nausea_Flag
        m_PatientHealthInformationControl.PastShoulderPain = argPatientHealthRow.Past_Shoulder_Pain_Flag
        m_PatientHealthInformationControl.PastPainInUpperArms = argPatientHealthRow.Past_Pain_in_upper_arms_or_elbows_Flag
        m_PatientHealthInformationControl.PastHandPain = argPatientHealthRow.Past_Hand_Pain_Flag
        m_PatientHealthInformationControl.PastPainInUpperLeg = argPatientHealthRow.Past_Pain_in_upper_leg_or_hip_Flag
        m_PatientHealthInformationControl.PastPainInLowerLeg = argPatientHealthRow.Past_Pain_in_lower_leg_or_knee_Flag
        m_PatientHealthInformationControl.PastPainInAnkle = argPatientHealthRow.Past_Pain_in_Ankle_or_foot_Flag
        m_PatientHealthInformationControl.PastSwelling = argPatientHealthRow.Past_Swelling_Stiffness_of_Joints_Flag
        m_PatientHealthInformationControl.PastJawPain = argPatientHealthRow.Past_Jaw_Pain_Flag
        m_PatientHealthInformationControl.PastTinnitus = argPatientHealthRow.Past_Tinnitus_Flag
        m_PatientHealthInformationControl.PastRapidHeartBeat = argPatientHealthRow.Past_Rapid_Heart_Beat_Flag
        m_PatientHealthInformationControl.PastChestPain = argPatientHealthRow.Past_Chest_Pain_Flag
        m_PatientHealthInformationControl.PastLossOfAppetite = argPatientHealthRow.Past_Loss_of_Appetite_Flag
        m_PatientHealthInformationControl.PastBloodDisorder = argPatientHealthRow.Past_Blood_Disorder_Flag
        m_PatientHealthInformationControl.PastExcessiveThirst = argPatientHealthRow.Past_Excessive_Thirst_Flag
        m_PatientHealthInformationControl.PastChronicCough = argPatientHealthRow.Past_Chronic_Cough_Flag
        m_PatientHealthInformationControl.PastChronicSinusitis = argPatientHealthRow.Past_Chronic_Sinusitis_Flag
        m_PatientHealthInformationControl.PastGeneralFatigue = argPatientHealthRow.Past_General_Fatigue_Flag
        m_PatientHealthInformationControl.PastPainfulUrination = argPatientHealthRow.Past_Painful_Urination_Flag
        m_PatientHealthInformationControl.PastFrequentUrination = argPatientHealthRow.Past_Frequent_Urination_Flag
        m_PatientHealthInformationControl.PastAbdominalPain = argPatientHealthRow.Past_Abdominal_Pain_Flag
        m_PatientHealthInformationControl.PastDifficultySwallowing = argPatientHealthRow.Past_Difficulty_in_Swallowing_Flag
        m_PatientHealthInformationControl.PastDepression = argPatientHealthRow.Past_Depression_Flag
        m_PatientHealthInformationControl.PastHighBloodPressure = argPatientHealthRow.Past_High_Blood_Pressure_Flag
        m_PatientHealthInformationControl.PastAngina = argPatientHealthRow.Past_Angina_Flag
        m_PatientHealthInformationControl.PastHeartAttack = argPatientHealthRow.Past_Heart_Attack_Flag
        m_PatientHealthInformationControl.PastStroke = argPatientHealthRow.Past_Stroke_Flag
        m_PatientHealthInformationControl.PastAsthma = argPatientHealthRow.Past_Asthma_Flag
        m_PatientHealthInformationControl.PastCancer = argPatientHealthRow.Past_Cancer_Flag
        m_PatientHealthInformationControl.PastEmphysema = argPatientHealthRow.Past_Emphysema_Flag
        m_PatientHealthInformationControl.PastArthritis = argPatientHealthRow.Past_Arthritis_Flag
        m_PatientHealthInformationControl.PastDiabetes = argPatientHealthRow.Past_Diabetes_Flag
        m_PatientHealthInformationControl.PastUlcer = argPatientHealthRow.Past_Ulcer_Flag
        m_PatientHealthInformationControl.PastBladderInfection = argPatientHealthRow.Past_Bladder_Infection_Flag
        m_PatientHealthInformationControl.PastColitis = argPatientHealthRow.Past_Colitis_Flag

        ' Twelve pain-kind flags are copied as they are; none depends on another.
        m_PatientHealthInformationControl.CurrentPainSharpShooting = argPatientHealthRow.Current_Pain_Sharp_Shooting_Flag
        ' Sharp-shooting, sharp-dull, shooting and dull are four separate flags. Each has its own
        ' column, and setting one does not set or clear another.
        m_PatientHealthInformationControl.CurrentPainSharpDull = argPatientHealthRow.Current_Pain_Sharp_Dull_Flag
        m_PatientHealthInformationControl.CurrentPainAches = argPatientHealthRow.Current_Pain_Aches_Flag
        m_PatientHealthInformationControl.CurrentPainDull = argPatientHealthRow.Current_Pain_Dull_Flag
        m_PatientHealthInformationControl.CurrentPainSoreness = argPatientHealthRow.Current_Pain_Soreness_Flag
        m_PatientHealthInformationControl.CurrentPainWeakness = argPatientHealthRow.Current_Pain_Weakness_Flag
        m_PatientHealthInformationControl.CurrentPainThrobbingGnawing = argPatientHealthRow.Current_Pain_Throbbing_Gnawing_Flag
        m_PatientHealthInformationControl.CurrentPainNumbness = argPatientHealthRow.Current_Pain_Numbness_Flag
        m_PatientHealthInformationControl.CurrentPainShooting = argPatientHealthRow.Current_Pain_Shooting_Flag
        m_PatientHealthInformationControl.CurrentPainGrippingConstricting = argPatientHealthRow.Current_Pain_Gripping_Constricting_Flag
        m_PatientHealthInformationControl.CurrentPainBurning = argPatientHealthRow.Current_Pain_Burning_Flag
        m_PatientHealthInformationControl.CurrentPainTingling = argPatientHealthRow.Current_Pain_Tingling_Flag

        ' ProblemBegan and DescribeHowProblemBegan are copied with no flag guarding them.
        m_PatientHealthInformationControl.ProblemBegan = argPatientHealthRow.Problem_Began
        m_PatientHealthInformationControl.DescribeHowProblemBegan = argPatientHealthRow.Describe_how_your_problem_began

        ' Treatments received are eight fixed flags plus Other, whose description is loaded only
        ' when Other is set.
        m_PatientHealthInformationControl.TreatmentReceivedSurgery = argPatientHealthRow.Treatement_Received_Surgery_Flag
        m_PatientHealthInformationControl.TreatmentReceivedSpinalInjections = argPatientHealthRow.Treatement_Received_Spinal_Injections_Flag
        m_PatientHealthInformationControl.TreatmentReceivedPhysicalTherapy = argPatientHealthRow.Treatement_Received_Physical_Therapy_Flag
        m_PatientHealthInformationControl.TreatmentReceivedChiropractic = argPatientHealthRow.Treatement_Received_Chiropractic_Flag
        m_PatientHealthInformationControl.TreatmentReceivedMedicine = argPatientHealthRow.Treatement_Received_Medecine_Flag
        m_PatientHealthInformationControl.TreatmentReceivedXRay = argPatientHealthRow._Treatement_Received_X_Ray_Flag
        m_PatientHealthInformationControl.TreatmentReceivedAcupuncture = argPatientHealthRow.Treatement_Received_Acupucture_Flag
        m_PatientHealthInformationControl.TreatmentReceivedOccupationalTherapy = argPatientHealthRow.Treatement_Received_OccupationalTherapy_Flag
        ' The Other flag must be assigned before the test below reads it back. With these two
        ' statements swapped, the test would see the value left from the previous record.
        m_PatientHealthInformationControl.TreatementReceivedOther = argPatientHealthRow.Treatement_Received_Other_Flag
        ' Reads back the flag just assigned. When it is False, the control's description keeps its
        ' previous text.
        If m_PatientHealthInformationControl.TreatementReceivedOther Then
            m_PatientHealthInformationControl.TreatementReceivedOtherDescription = argPatientHealthRow.Treatement_Received_Other
        End If

        ' The previous-treatment flags follow the same Other pattern: the description is copied
        ' only when the Other flag is set.
        m_PatientHealthInformationControl.TreatedPreviouslyForSameCondition = argPatientHealthRow.Treated_previously_for_same_condition_Flag
        ' The previous-treatment flags are independent of each other. Nothing here requires
        ' TreatedPreviouslyForSameCondition for TreatedPreviouslyByMD, or the reverse.
        m_PatientHealthInformationControl.TreatedPreviouslyByMD = argPatientHealthRow.Treated_previously_by_MD_Flag
        m_PatientHealthInformationControl.TreatedPreviouslyByChiropractor = argPatientHealthRow.Treated_previously_by_Chiropractor_Flag
        m_PatientHealthInformationControl.TreatedPreviouslyByPhysicalTherapist = argPatientHealthRow.Treated_previously_by_Physical_Therapist_Flag
        m_PatientHealthInformationControl.TreatedPreviouslyByOccupationalTherapist = argPatientHealthRow.Treated_previously_by_Occupational_Therapist_Flag
        m_PatientHealthInformationControl.TreatedPreviouslyByOther = argPatientHealthRow.Treated_previously_by_Other_Flag
        If m_PatientHealthInformationControl.TreatedPreviouslyByOther Then
            m_PatientHealthInformationControl.TreatedPreviouslyByOtherDescription = argPatientHealthRow.Treated_previously_by_Other
        End If

        ' The better and worse lists each hold the same eight choices; only the Other description
        ' is conditional.
        m_PatientHealthInformationControl.ProblemBetterNothing = argPatientHealthRow.Makes_Problem_Better_Nothing_Flag
        ' Setting ProblemBetterNothing does not clear the other choices. All eight are copied as
        ' the row holds them, so Nothing and Walking can both be True.
        m_PatientHealthInformationControl.ProblemBetterLyingDown = argPatientHealthRow.Makes_Problem_Better_Lying_Down_Flag
        m_PatientHealthInformationControl.ProblemBetterWalking = argPatientHealthRow.Makes_problem_better_Walking_Flag
        m_PatientHealthInformationControl.ProblemBetterStanding = argPatientHealthRow.Makes_Problem_Better_Standing_Flag
        m_PatientHealthInformationControl.ProblemBetterSitting = argPatientHealthRow.Makes_Problem_Better_Sitting_Flag
        m_PatientHealthInformationControl.ProblemBetterMovementExercise = argPatientHealthRow.Makes_Problem_Better_Movement_Exercise_Flag
        m_PatientHealthInformationControl.ProblemBetterInactivity = argPatientHealthRow.Makes_Problem_Better_Inactivity_Flag
        ' Other is the eighth flag in this list, and it alone guards a description.
        m_PatientHealthInformationControl.ProblemBetterOther = argPatientHealthRow.Makes_Problem_Better_Other_Flag
        If m_PatientHealthInformationControl.ProblemBetterOther Then
            m_PatientHealthInformationControl.ProblemBetterOtherDescription = argPatientHealthRow.Makes_Problem_Better_Other
        End If

        ' The worse list mirrors the better list. The two lists are independent, so the same
        ' activity can be marked in both.
        m_PatientHealthInformationControl.ProblemWorseNothing = argPatientHealthRow.Makes_Problem_Worse_Nothing_Flag
        m_PatientHealthInformationControl.ProblemWorseLyingDown = argPatientHealthRow.Makes_Problem_Worse_Lying_Down_Flag
        m_PatientHealthInformationControl.ProblemWorseWalking = argPatientHealthRow.Makes_Problem_Worse_Walking_Flag
        m_PatientHealthInformationControl.ProblemWorseStanding = argPatientHealthRow.Makes_Problem_Worse_Standing_Flag
        m_PatientHealthInformationControl.ProblemWorseSitting = argPatientHealthRow.Makes_Problem_Worse_Sitting_Flag
        m_PatientHealthInformationControl.ProblemWorseMovementExercise = argPatientHealthRow.Makes_Problem_Worse_Movement_Exercise_Flag
        m_PatientHealthInformationControl.ProblemWorseInactivity = argPatientHealthRow.Makes_Problem_Worse_Inactivity_Flag
        ' This follows the same Other rule as ProblemBetterOther: the description is copied only
        ' when this flag is True.
        m_PatientHealthInformationControl.ProblemWorseOther = argPatientHealthRow.Makes_Problem_Worse_Other_Flag
        If m_PatientHealthInformationControl.ProblemWorseOther Then
            m_PatientHealthInformationControl.ProblemWorseOtherDescription = argPatientHealthRow.Makes_Problem_Worse_Other
        End If

        ' WorkType is copied only when DoYouWork is set; otherwise the control keeps its earlier
        ' text.
        m_PatientHealthInformationControl.DoYouWork = argPatientHealthRow.Do_you_work_Flag
        If m_PatientHealthInformationControl.DoYouWork Then
            m_PatientHealthInformationControl.WorkType = argPatientHealthRow.Work_Type
        End If
        ' ComplaintsAffect and PatientsInitials are copied whatever the flags above hold.
        m_PatientHealthInformationControl.ComplaintsAffect = argPatientHealthRow.ComplaintsAffect
        ' Patients_Initials goes into PatientsInitials without any condition.
        m_PatientHealthInformationControl.PatientsInitials = argPatientHealthRow.Patients_Initials

        ' True only means no exception occurred. It does not show which of the guarded
        ' descriptions were copied.
        Return True
    End Function

    ''' <summary>
    ''' Inverse of LoadPatientHealth, writing into the same row SaveCurrentHealthInformation uses.
    ''' Every conditional description follows one rule: with its flag off, the row keeps its earlier
    ''' text.
    ''' </summary>
    Private Function SavePatientHealth(ByVal argPatientHealthRow As PatientSurvey.Patient_HealthRow) As Boolean
        ' This method is reached only from Save, right after SaveCurrentHealthInformation has
        ' written its columns into the same row.
        If argPatientHealthRow Is Nothing Then Return False
        ' Complaints, treatments and blood type are written first, with no conditions.
        argPatientHealthRow.Major_Complaints = m_PatientHealthInformationControl.MajorComplaints
        argPatientHealthRow.Major_Complaints_3 = m_PatientHealthInformationControl.MajorComplaints3
        argPatientHealthRow.Treatments = m_PatientHealthInformationControl.Treatments
        argPatientHealthRow.BloodType = m_PatientHealthInformationControl.BloodType

        ' The 30 blood pressure assignments write date, A and B for slots 1 to 10, each into the
        ' slot with the same number.
        argPatientHealthRow.BloodPreasureDate1 = m_PatientHealthInformationControl.BloodPreasureDate1
        argPatientHealthRow.BloodPreasureReadingA1 = m_PatientHealthInformationControl.BloodPreasureReadingA1
        argPatientHealthRow.BloodPreasureReadingB1 = m_PatientHealthInformationControl.BloodPreasureReadingB1
        argPatientHealthRow.BloodPreasureDate2 = m_PatientHealthInformationControl.BloodPreasureDate2
        argPatientHealthRow.BloodPreasureReadingA2 = m_PatientHealthInformationControl.BloodPreasureReadingA2
        argPatientHealthRow.BloodPreasureReadingB2 = m_PatientHealthInformationControl.BloodPreasureReadingB2
        argPatientHealthRow.BloodPreasureDate3 = m_PatientHealthInformationControl.BloodPreasureDate3
        argPatientHealthRow.BloodPreasureReadingA3 = m_PatientHealthInformationControl.BloodPreasureReadingA3
        argPatientHealthRow.BloodPreasureReadingB3 = m_PatientHealthInformationControl.BloodPreasureReadingB3
        argPatientHealthRow.BloodPreasureDate4 = m_PatientHealthInformationControl.BloodPreasureDate4
        argPatientHealthRow.BloodPreasureReadingA4 = m_PatientHealthInformationControl.BloodPreasureReadingA4
        argPatientHealthRow.BloodPreasureReadingB4 = m_PatientHealthInformationControl.BloodPreasureReadingB4
        argPatientHealthRow.BloodPreasureDate5 = m_PatientHealthInformationControl.BloodPreasureDate5
        argPatientHealthRow.BloodPreasureReadingA5 = m_PatientHealthInformationControl.BloodPreasureReadingA5
        argPatientHealthRow.BloodPreasureReadingB5 = m_PatientHealthInformationControl.BloodPreasureReadingB5
        argPatientHealthRow.BloodPreasureDate6 = m_PatientHealthInformationControl.BloodPreasureDate6
        argPatientHealthRow.BloodPreasureReadingA6 = m_PatientHealthInformationControl.BloodPreasureReadingA6
        argPatientHealthRow.BloodPreasureReadingB6 = m_PatientHealthInformationControl.BloodPreasureReadingB6
        argPatientHealthRow.BloodPreasureDate7 = m_PatientHealthInformationControl.BloodPreasureDate7
        argPatientHealthRow.BloodPreasureReadingA7 = m_PatientHealthInformationControl.BloodPreasureReadingA7
        argPatientHealthRow.BloodPreasureReadingB7 = m_PatientHealthInformationControl.BloodPreasureReadingB7
        argPatientHealthRow.BloodPreasureDate8 = m_PatientHealthInformationControl.BloodPreasureDate8
        argPatientHealthRow.BloodPreasureReadingA8 = m_PatientHealthInformationControl.BloodPreasureReadingA8
        argPatientHealthRow.BloodPreasureReadingB8 = m_PatientHealthInformationControl.BloodPreasureReadingB8
        argPatientHealthRow.BloodPreasureDate9 = m_PatientHealthInformationControl.BloodPreasureDate9
        argPatientHealthRow.BloodPreasureReadingA9 = m_PatientHealthInformationControl.BloodPreasureReadingA9
        argPatientHealthRow.BloodPreasureReadingB9 = m_PatientHealthInformationControl.BloodPreasureReadingB9
        argPatientHealthRow.BloodPreasureDate10 = m_PatientHealthInformationControl.BloodPreasureDate10
        argPatientHealthRow.BloodPreasureReadingA10 = m_PatientHealthInformationControl.BloodPreasureReadingA10
        argPatientHealthRow.BloodPreasureReadingB10 = m_PatientHealthInformationControl.BloodPreasureReadingB10

        ' Blood sugar pairs are written straight, slot N into slot N.
        argPatientHealthRow.BloodSugarDate1 = m_PatientHealthInformationControl.BloodSugarDate1
        argPatientHealthRow.BloodSugarReading1 = m_PatientHealthInformationControl.BloodSugarReading1
        argPatientHealthRow.BloodSugarDate2 = m_PatientHealthInformationControl.BloodSugarDate2
        argPatientHealthRow.BloodSugarReading2 = m_PatientHealthInformationControl.BloodSugarReading2
        argPatientHealthRow.BloodSugarDate3 = m_PatientHealthInformationControl.BloodSugarDate3
        argPatientHealthRow.BloodSugarReading3 = m_PatientHealthInformationControl.BloodSugarReading3
        argPatientHealthRow.BloodSugarDate4 = m_PatientHealthInformationControl.BloodSugarDate4
        argPatientHealthRow.BloodSugarReading4 = m_PatientHealthInformationControl.BloodSugarReading4
        argPatientHealthRow.BloodSugarDate5 = m_PatientHealthInformationControl.BloodSugarDate5
        argPatientHealthRow.BloodSugarReading5 = m_PatientHealthInformationControl.BloodSugarReading5
        argPatientHealthRow.BloodSugarDate6 = m_PatientHealthInformationControl.BloodSugarDate6
        argPatientHealthRow.BloodSugarReading6 = m_PatientHealthInformationControl.BloodSugarReading6
        argPatientHealthRow.BloodSugarDate7 = m_PatientHealthInformationControl.BloodSugarDate7
        argPatientHealthRow.BloodSugarReading7 = m_PatientHealthInformationControl.BloodSugarReading7
        argPatientHealthRow.BloodSugarDate8 = m_PatientHealthInformationControl.BloodSugarDate8
        argPatientHealthRow.BloodSugarReading8 = m_PatientHealthInformationControl.BloodSugarReading8
        argPatientHealthRow.BloodSugarDate9 = m_PatientHealthInformationControl.BloodSugarDate9
        argPatientHealthRow.BloodSugarReading9 = m_PatientHealthInformationControl.BloodSugarReading9
        argPatientHealthRow.BloodSugarDate10 = m_PatientHealthInformationControl.BloodSugarDate10
        argPatientHealthRow.BloodSugarReading10 = m_PatientHealthInformationControl.BloodSugarReading10

        ' Slots 1 to 4 are written straight. The shifted block follows.
        argPatientHealthRow.CholesterolDate1 = m_PatientHealthInformationControl.CholesterolDate1
        argPatientHealthRow.CholesterolLDL1 = m_PatientHealthInformationControl.CholesterolLDL1
        argPatientHealthRow.CholesterolHDL1 = m_PatientHealthInformationControl.CholesterolHDL1
        argPatientHealthRow.CholesterolDate2 = m_PatientHealthInformationControl.CholesterolDate2
        argPatientHealthRow.CholesterolLDL2 = m_PatientHealthInformationControl.CholesterolLDL2
        argPatientHealthRow.CholesterolHDL2 = m_PatientHealthInformationControl.CholesterolHDL2
        argPatientHealthRow.CholesterolDate3 = m_PatientHealthInformationControl.CholesterolDate3
        argPatientHealthRow.CholesterolLDL3 = m_PatientHealthInformationControl.CholesterolLDL3
        argPatientHealthRow.CholesterolHDL3 = m_PatientHealthInformationControl.CholesterolHDL3
        argPatientHealthRow.CholesterolDate4 = m_PatientHealthInformationControl.CholesterolDate4
        argPatientHealthRow.CholesterolLDL4 = m_PatientHealthInformationControl.CholesterolLDL4
        argPatientHealthRow.CholesterolHDL4 = m_PatientHealthInformationControl.CholesterolHDL4
        ' This is the inverse of the shift in LoadPatientHealth. Control slot 8 is written back to
        ' row 5, and control slots 5, 6 and 7 go to rows 6, 7 and 8. Both methods have to change
        ' together, or a reading loaded from one row is saved into another.
        argPatientHealthRow.CholesterolDate5 = m_PatientHealthInformationControl.CholesterolDate8
        ' Worked example: if control slot 8 holds the date "D8", it is written into row slot 5.
        ' The next Load moves it back to control slot 8.
        argPatientHealthRow.CholesterolLDL5 = m_PatientHealthInformationControl.CholesterolLDL8
        argPatientHealthRow.CholesterolHDL5 = m_PatientHealthInformationControl.CholesterolHDL8
        ' Control slot 5 goes to row 6, which completes the inverse shift; slots 9 and 10 map
        ' straight.
        argPatientHealthRow.CholesterolDate6 = m_PatientHealthInformationControl.CholesterolDate5
        argPatientHealthRow.CholesterolLDL6 = m_PatientHealthInformationControl.CholesterolLDL5
        argPatientHealthRow.CholesterolHDL6 = m_PatientHealthInformationControl.CholesterolHDL5
        argPatientHealthRow.CholesterolDate7 = m_PatientHealthInformationControl.CholesterolDate6
        argPatientHealthRow.CholesterolLDL7 = m_PatientHealthInformationControl.CholesterolLDL6
        argPatientHealthRow.CholesterolHDL7 = m_PatientHealthInformationControl.CholesterolHDL6
        argPatientHealthRow.CholesterolDate8 = m_PatientHealthInformationControl.CholesterolDate7
        argPatientHealthRow.CholesterolLDL8 = m_PatientHealthInformationControl.CholesterolLDL7
        argPatientHealthRow.CholesterolHDL8 = m_PatientHealthInformationControl.CholesterolHDL7
        ' Slots 9 and 10 are written straight, matching the Load side.
        argPatientHealthRow.CholesterolDate9 = m_PatientHealthInformationControl.CholesterolDate9
        argPatientHealthRow.CholesterolLDL9 = m_PatientHealthInformationControl.CholesterolLDL9
        argPatientHealthRow.CholesterolHDL9 = m_PatientHealthInformationControl.CholesterolHDL9
        argPatientHealthRow.CholesterolDate10 = m_PatientHealthInformationControl.CholesterolDate10
        argPatientHealthRow.CholesterolLDL10 = m_PatientHealthInformationControl.CholesterolLDL10
        argPatientHealthRow.CholesterolHDL10 = m_PatientHealthInformationControl.CholesterolHDL10

        ' PSA is written straight, slot N into slot N.
        argPatientHealthRow.PSADate1 = m_PatientHealthInformationControl.PSADate1
        argPatientHealthRow.PSAReading1 = m_PatientHealthInformationControl.PSAReading1
        argPatientHealthRow.PSADate2 = m_PatientHealthInformationControl.PSADate2
        argPatientHealthRow.PSAReading2 = m_PatientHealthInformationControl.PSAReading2
        argPatientHealthRow.PSADate3 = m_PatientHealthInformationControl.PSADate3
        argPatientHealthRow.PSAReading3 = m_PatientHealthInformationControl.PSAReading3
        argPatientHealthRow.PSADate4 = m_PatientHealthInformationControl.PSADate4
        argPatientHealthRow.PSAReading4 = m_PatientHealthInformationControl.PSAReading4
        argPatientHealthRow.PSADate5 = m_PatientHealthInformationControl.PSADate5
        argPatientHealthRow.PSAReading5 = m_PatientHealthInformationControl.PSAReading5
        argPatientHealthRow.PSADate6 = m_PatientHealthInformationControl.PSADate6
        argPatientHealthRow.PSAReading6 = m_PatientHealthInformationControl.PSAReading6
        argPatientHealthRow.PSADate7 = m_PatientHealthInformationControl.PSADate7
        argPatientHealthRow.PSAReading7 = m_PatientHealthInformationControl.PSAReading7
        argPatientHealthRow.PSADate8 = m_PatientHealthInformationControl.PSADate8
        argPatientHealthRow.PSAReading8 = m_PatientHealthInformationControl.PSAReading8
        argPatientHealthRow.PSADate9 = m_PatientHealthInformationControl.PSADate9
        argPatientHealthRow.PSAReading9 = m_PatientHealthInformationControl.PSAReading9
        argPatientHealthRow.PSADate10 = m_PatientHealthInformationControl.PSADate10
        argPatientHealthRow.PSAReading10 = m_PatientHealthInformationControl.PSAReading10

        ' The 41 present flags are written from the control. Each assignment is the inverse of one
        ' line in LoadPatientHealth.
        argPatientHealthRow.Present_Neck_Pain_Flag = m_PatientHealthInformationControl.PresentNeckPain
        argPatientHealthRow.Present_Middle_Back_Pain_Flag = m_PatientHealthInformationControl.PresentMiddleBackPain
        argPatientHealthRow.Present_Low_Back_Pain_Flag = m_PatientHealthInformationControl.PresentLowBackPain
        argPatientHealthRow.Present_Headache_Flag = m_PatientHealthInformationControl.PresentHeadache
        argPatientHealthRow.Present_Dizziness_Flag = m_PatientHealthInformationControl.PresentDizziness
        argPatientHealthRow.Present_Convulsions_Flag = m_PatientHealthInformationControl.PresentConvulsions
        argPatientHealthRow.Present_Fainting_Visual_Disturbances_Nausea_Flag = m_PatientHealthInformationControl.PresentFainting
        argPatientHealthRow.Present_Shoulder_Pain_Flag = m_PatientHealthInformationControl.PresentShoulderPain
        argPatientHealthRow.Present_Pain_in_upper_arms_or_elbows_Flag = m_PatientHealthInformationControl.PresentPainInUpperArms
        argPatientHealthRow.Present_Hand_Pain_Flag = m_PatientHealthInformationControl.PresentHandPain
        argPatientHealthRow.Present_Pain_in_upper_leg_or_hip_Flag = m_PatientHealthInformationControl.PresentPainInUpperLeg
        argPatientHealthRow.Present_Pain_in_lower_leg_or_knee_Flag = m_PatientHealthInformationControl.PresentPainInLowerLeg
        argPatientHealthRow.Present_Pain_in_Ankle_or_foot_Flag = m_PatientHealthInformationControl.PresentPainInAnkle
        argPatientHealthRow.Present_Swelling_Stiffness_of_Joints_Flag = m_PatientHealthInformationControl.PresentSwelling
        argPatientHealthRow.Present_Jaw_Pain_Flag = m_PatientHealthInformationControl.PresentJawPain
        argPatientHealthRow.Present_Tinnitus_Flag = m_PatientHealthInformationControl.PresentTinnitus
        argPatientHealthRow.Present_Rapid_Heart_Beat_Flag = m_PatientHealthInformationControl.PresentRapidHeartBeat
        argPatientHealthRow.Present_Chest_Pain_Flag = m_PatientHealthInformationControl.PresentChestPain
        argPatientHealthRow.Present_Loss_of_Appetite_Flag = m_PatientHealthInformationControl.PresentLossOfAppetite
        argPatientHealthRow.Present_Blood_Disorder_Flag = m_PatientHealthInformationControl.PresentBloodDisorder
        argPatientHealthRow.Present_Excessive_Thirst_Flag = m_PatientHealthInformationControl.PresentExcessiveThirst
        argPatientHealthRow.Present_Chronic_Cough_Flag = m_PatientHealthInformationControl.PresentChronicCough
        argPatientHealthRow.Present_Chronic_Sinusitis_Flag = m_PatientHealthInformationControl.PresentChronicSinusitis
        argPatientHealthRow.Present_General_Fatigue_Flag = m_PatientHealthInformationControl.PresentGeneralFatigue
        argPatientHealthRow.Present_Painful_Urination_Flag = m_PatientHealthInformationControl.PresentPainfulUrination
        argPatientHealthRow.Present_Frequent_Urination_Flag = m_PatientHealthInformationControl.PresentFrequentUrination
        argPatientHealthRow.Present_Abdominal_Pain_Flag = m_PatientHealthInformationControl.PresentAbdominalPain
        argPatientHealthRow.Present_Difficulty_in_Swallowing_Flag = m_PatientHealthInformationControl.PresentDifficultySwallowing
        argPatientHealthRow.Present_Depression_Flag = m_PatientHealthInformationControl.PresentDepression
        argPatientHealthRow.Present_High_Blood_Pressure_Flag = m_PatientHealthInformationControl.PresentHighBloodPressure
        argPatientHealthRow.Present_Angina_Flag = m_PatientHealthInformationControl.PresentAngina
        argPatientHealthRow.Present_Heart_Attack_Flag = m_PatientHealthInformationControl.PresentHeartAttack
        argPatientHealthRow.Present_Stroke_Flag = m_PatientHealthInformationControl.PresentStroke
        argPatientHealthRow.Present_Asthma_Flag = m_PatientHealthInformationControl.PresentAsthma
        argPatientHealthRow.Present_Cancer_Flag = m_PatientHealthInformationControl.PresentCancer
        argPatientHealthRow.Present_Emphysema_Flag = m_PatientHealthInformationControl.PresentEmphysema
        argPatientHealthRow.Present_Arthritis_Flag = m_PatientHealthInformationControl.PresentArthritis
        argPatientHealthRow.Present_Diabetes_Flag = m_PatientHealthInformationControl.PresentDiabetes
        argPatientHealthRow.Present_Ulcer_Flag = m_PatientHealthInformationControl.PresentUlcer
        argPatientHealthRow.Present_Bladder_Infection_Flag = m_PatientHealthInformationControl.PresentBladderInfection
        argPatientHealthRow.Present_Colitis_Flag = m_PatientHealthInformationControl.PresentColitis

        ' The past flags use the same 41 names with the Past_ prefix.
        argPatientHealthRow.Past_Neck_Pain_Flag = m_PatientHealthInformationControl.PastNeckPain
        argPatientHealthRow.Past_Middle_Back_Pain_Flag = m_PatientHealthInformationControl.PastMiddleBackPain
        argPatientHealthRow.Past_Low_Back_Pain_Flag = m_PatientHealthInformationControl.PastLowBackPain
        argPatientHealthRow.Past_Headache_Flag = m_PatientHealthInformationControl.PastHeadache
        argPatientHealthRow.Past_Dizziness_Flag = m_PatientHealthInformationControl.PastDizziness
        argPatientHealthRow.Past_Convulsions_Flag = m_PatientHealthInformationControl.PastConvulsions
        argPatientHealthRow.Past_Fainting_Visual_Disturbances_Nausea_Flag = m_PatientHealthInformationControl.PastFainting
        argPatientHealthRow.Past_Shoulder_Pain_Flag = m_PatientHealthInformationControl.PastShoulderPain
        argPatientHealthRow.Past_Pain_in_upper_arms_or_elbows_Flag = m_PatientHealthInformationControl.PastPainInUpperArms
        argPatientHealthRow.Past_Hand_Pain_Flag = m_PatientHealthInformationControl.PastHandPain
        argPatientHealthRow.Past_Pain_in_upper_leg_or_hip_Flag = m_PatientHealthInformationControl.PastPainInUpperLeg
        argPatientHealthRow.Past_Pain_in_lower_leg_or_knee_Flag = m_PatientHealthInformationControl.PastPainInLowerLeg
        argPatientHealthRow.Past_Pain_in_Ankle_or_foot_Flag = m_PatientHealthInformationControl.PastPainInAnkle
        argPatientHealthRow.Past_Swelling_Stiffness_of_Joints_Flag = m_PatientHealthInformationControl.PastSwelling
        argPatientHealthRow.Past_Jaw_Pain_Flag = m_PatientHealthInformationControl.PastJawPain
        argPatientHealthRow.Past_Tinnitus_Flag = m_PatientHealthInformationControl.PastTinnitus
        argPatientHealthRow.Past_Rapid_Heart_Beat_Flag = m_PatientHealthInformationControl.PastRapidHeartBeat
        argPatientHealthRow.Past_Chest_Pain_Flag = m_PatientHealthInformationControl.PastChestPain
        argPatientHealthRow.Past_Loss_of_Appetite_Flag = m_PatientHealthInformationControl.PastLossOfAppetite
        argPatientHealthRow.Past_Blood_Disorder_Flag = m_PatientHealthInformationControl.PastBloodDisorder
        argPatientHealthRow.Past_Excessive_Thirst_Flag = m_PatientHealthInformationControl.PastExcessiveThirst
        argPatientHealthRow.Past_Chronic_Cough_Flag = m_PatientHealthInformationControl.PastChronicCough
        argPatientHealthRow.Past_Chronic_Sinusitis_Flag = m_PatientHealthInformationControl.PastChronicSinusitis
        argPatientHealthRow.Past_General_Fatigue_Flag = m_PatientHealthInformationControl.PastGeneralFatigue
        argPatientHealthRow.Past_Painful_Urination_Flag = m_PatientHealthInformationControl.PastPainfulUrination
        argPatientHealthRow.Past_Frequent_Urination_Flag = m_PatientHealthInformationControl.PastFrequentUrination
        argPatientHealthRow.Past_Abdominal_Pain_Flag = m_PatientHealthInformationControl.PastAbdominalPain
        argPatientHealthRow.Past_Difficulty_in_Swallowing_Flag = m_PatientHealthInformationControl.PastDifficultySwallowing
        argPatientHealthRow.Past_Depression_Flag = m_PatientHealthInformationControl.PastDepression
        argPatientHealthRow.Past_High_Blood_Pressure_Flag = m_PatientHealthInformationControl.PastHighBloodPressure
        argPatientHealthRow.Past_Angina_Flag = m_PatientHealthInformationControl.PastAngina
        argPatientHealthRow.Past_Heart_Attack_Flag = m_PatientHealthInformationControl.PastHeartAttack
        argPatientHealthRow.Past_Stroke_Flag = m_PatientHealthInformationControl.PastStroke
        argPatientHealthRow.Past_Asthma_Flag = m_PatientHealthInformationControl.PastAsthma
        argPatientHealthRow.Past_Cancer_Flag = m_PatientHealthInformationControl.PastCancer
        argPatientHealthRow.Past_Emphysema_Flag = m_PatientHealthInformationControl.PastEmphysema
        argPatientHealthRow.Past_Arthritis_Flag = m_PatientHealthInformationControl.PastArthritis
        argPatientHealthRow.Past_Diabetes_Flag = m_PatientHealthInformationControl.PastDiabetes
        argPatientHealthRow.Past_Ulcer_Flag = m_PatientHealthInformationControl.PastUlcer
        argPatientHealthRow.Past_Bladder_Infection_Flag = m_PatientHealthInformationControl.PastBladderInfection
        argPatientHealthRow.Past_Colitis_Flag = m_PatientHealthInformationControl.PastColitis

        ' The twelve pain flags are written as they are.
        argPatientHealthRow.Current_Pain_Sharp_Shooting_Flag = m_PatientHealthInformationControl.CurrentPainSharpShooting
        argPatientHealthRow.Current_Pain_Sharp_Dull_Flag = m_PatientHealthInformationControl.CurrentPainSharpDull
        argPatientHealthRow.Current_Pain_Aches_Flag = m_PatientHealthInformationControl.CurrentPainAches
        argPatientHealthRow.Current_Pain_Dull_Flag = m_PatientHealthInformationControl.CurrentPainDull
        argPatientHealthRow.Current_Pain_Soreness_Flag = m_PatientHealthInformationControl.CurrentPainSoreness
        argPatientHealthRow.Current_Pain_Weakness_Flag = m_PatientHealthInformationControl.CurrentPainWeakness
        argPatientHealthRow.Current_Pain_Throbbing_Gnawing_Flag = m_PatientHealthInformationControl.CurrentPainThrobbingGnawing
        argPatientHealthRow.Current_Pain_Numbness_Flag = m_PatientHealthInformationControl.CurrentPainNumbness
        argPatientHealthRow.Current_Pain_Shooting_Flag = m_PatientHealthInformationControl.CurrentPainShooting
        argPatientHealthRow.Current_Pain_Gripping_Constricting_Flag = m_PatientHealthInformationControl.CurrentPainGrippingConstricting
        argPatientHealthRow.Current_Pain_Burning_Flag = m_PatientHealthInformationControl.CurrentPainBurning
        argPatientHealthRow.Current_Pain_Tingling_Flag = m_PatientHealthInformationControl.CurrentPainTingling

        ' The problem-start fields are written with no conditions.
        argPatientHealthRow.Problem_Began = m_PatientHealthInformationControl.ProblemBegan
        argPatientHealthRow.Describe_how_your_problem_began = m_PatientHealthInformationControl.DescribeHowProblemBegan

        ' The fixed treatment flags are always written, so unticking one clears it in the row.
        argPatientHealthRow.Treatement_Received_Surgery_Flag = m_PatientHealthInformationControl.TreatmentReceivedSurgery
        argPatientHealthRow.Treatement_Received_Spinal_Injections_Flag = m_PatientHealthInformationControl.TreatmentReceivedSpinalInjections
        argPatientHealthRow.Treatement_Received_Physical_Therapy_Flag = m_PatientHealthInformationControl.TreatmentReceivedPhysicalTherapy
        argPatientHealthRow.Treatement_Received_Chiropractic_Flag = m_PatientHealthInformationControl.TreatmentReceivedChiropractic
        argPatientHealthRow.Treatement_Received_Medecine_Flag = m_PatientHealthInformationControl.TreatmentReceivedMedicine
        argPatientHealthRow._Treatement_Received_X_Ray_Flag = m_PatientHealthInformationControl.TreatmentReceivedXRay
        argPatientHealthRow.Treatement_Received_Acupucture_Flag = m_PatientHealthInformationControl.TreatmentReceivedAcupuncture
        argPatientHealthRow.Treatement_Received_OccupationalTherapy_Flag = m_PatientHealthInformationControl.TreatmentReceivedOccupationalTherapy
        ' The Other flag goes into the row before the guard below reads it back, so these two
        ' statements cannot be swapped.
        argPatientHealthRow.Treatement_Received_Other_Flag = m_PatientHealthInformationControl.TreatementReceivedOther
        ' Tests the row flag set on the line above, which equals the control's value, so it
        ' behaves like the control-based tests further down.
        If argPatientHealthRow.Treatement_Received_Other_Flag Then
            argPatientHealthRow.Treatement_Received_Other = m_PatientHealthInformationControl.TreatementReceivedOtherDescription
        End If

        ' The previous-treatment flags are written here. Only the Other description below is
        ' guarded.
        argPatientHealthRow.Treated_previously_for_same_condition_Flag = m_PatientHealthInformationControl.TreatedPreviouslyForSameCondition
        argPatientHealthRow.Treated_previously_by_MD_Flag = m_PatientHealthInformationControl.TreatedPreviouslyByMD
        argPatientHealthRow.Treated_previously_by_Chiropractor_Flag = m_PatientHealthInformationControl.TreatedPreviouslyByChiropractor
        argPatientHealthRow.Treated_previously_by_Physical_Therapist_Flag = m_PatientHealthInformationControl.TreatedPreviouslyByPhysicalTherapist
        argPatientHealthRow.Treated_previously_by_Occupational_Therapist_Flag = m_PatientHealthInformationControl.TreatedPreviouslyByOccupationalTherapist
        ' The guard below reads this flag from the control rather than from the row. Both hold the
        ' same value after this assignment.
        argPatientHealthRow.Treated_previously_by_Other_Flag = m_PatientHealthInformationControl.TreatedPreviouslyByOther
        ' With TreatedPreviouslyByOther off, Treated_previously_by_Other keeps whatever the row
        ' held before.
        If m_PatientHealthInformationControl.TreatedPreviouslyByOther Then
            argPatientHealthRow.Treated_previously_by_Other = m_PatientHealthInformationControl.TreatedPreviouslyByOtherDescription
        End If

        argPatientHealthRow.Makes_Problem_Better_Nothing_Flag = m_PatientHealthInformationControl.ProblemBetterNothing
        argPatientHealthRow.Makes_Problem_Better_Lying_Down_Flag = m_PatientHealthInformationControl.ProblemBetterLyingDown
        argPatientHealthRow.Makes_problem_better_Walking_Flag = m_PatientHealthInformationControl.ProblemBetterWalking
        argPatientHealthRow.Makes_Problem_Better_Standing_Flag = m_PatientHealthInformationControl.ProblemBetterStanding
        argPatientHealthRow.Makes_Problem_Better_Sitting_Flag = m_PatientHealthInformationControl.ProblemBetterSitting
        argPatientHealthRow.Makes_Problem_Better_Movement_Exercise_Flag = m_PatientHealthInformationControl.ProblemBetterMovementExercise
        argPatientHealthRow.Makes_Problem_Better_Inactivity_Flag = m_PatientHealthInformationControl.ProblemBetterInactivity
        ' ProblemBetterOther is written before its guard. The guard reads the control value, not
        ' the row column.
        argPatientHealthRow.Makes_Problem_Better_Other_Flag = m_PatientHealthInformationControl.ProblemBetterOther
        If m_PatientHealthInformationControl.ProblemBetterOther Then
            argPatientHealthRow.Makes_Problem_Better_Other = m_PatientHealthInformationControl.ProblemBetterOtherDescription
        End If

        argPatientHealthRow.Makes_Problem_Worse_Nothing_Flag = m_PatientHealthInformationControl.ProblemWorseNothing
        argPatientHealthRow.Makes_Problem_Worse_Lying_Down_Flag = m_PatientHealthInformationControl.ProblemWorseLyingDown
        argPatientHealthRow.Makes_Problem_Worse_Walking_Flag = m_PatientHealthInformationControl.ProblemWorseWalking
        argPatientHealthRow.Makes_Problem_Worse_Standing_Flag = m_PatientHealthInformationControl.ProblemWorseStanding
        argPatientHealthRow.Makes_Problem_Worse_Sitting_Flag = m_PatientHealthInformationControl.ProblemWorseSitting
        argPatientHealthRow.Makes_Problem_Worse_Movement_Exercise_Flag = m_PatientHealthInformationControl.ProblemWorseMovementExercise
        argPatientHealthRow.Makes_Problem_Worse_Inactivity_Flag = m_PatientHealthInformationControl.ProblemWorseInactivity
        ' The worse list's Other flag follows the same write-then-guard order as the better list.
        argPatientHealthRow.Makes_Problem_Worse_Other_Flag = m_PatientHealthInformationControl.ProblemWorseOther
        If m_PatientHealthInformationControl.ProblemWorseOther Then
            argPatientHealthRow.Makes_Problem_Worse_Other = m_PatientHealthInformationControl.ProblemWorseOtherDescription
        End If

        ' With DoYouWork off, Work_Type keeps its earlier value in the row and in the saved file.
        argPatientHealthRow.Do_you_work_Flag = m_PatientHealthInformationControl.DoYouWork
        ' Example: with DoYouWork False and "driver" typed in WorkType, the row gets False and its
        ' Work_Type column stays unchanged.
        If m_PatientHealthInformationControl.DoYouWork Then
            argPatientHealthRow.Work_Type = m_PatientHealthInformationControl.WorkType
        End If
        ' ComplaintsAffect and Patients_Initials are always written, whatever the flags hold.
        argPatientHealthRow.ComplaintsAffect = m_PatientHealthInformationControl.ComplaintsAffect
        argPatientHealthRow.Patients_Initials = m_PatientHealthInformationControl.PatientsInitials

        ' The method returns True after the Nothing check, whether or not any guarded description
        ' was written.
        Return True
    End Function

    ''' <summary>
    ''' Reads argFilename into m_PatientSurvey, then fills the controls from row 0 of
    ''' Patient_Health, Family_History, ImmunizationRecords and Medical_Insurance. Returns False on
    ''' any exception.
    ''' </summary>
    Public Function Load(ByVal argFilename As String) As Boolean
        ' The whole body sits inside Try. An exception from Clear, ReadXml, any (0) index or any
        ' copy helper therefore ends in the Catch below.
        Try
            ' ReadXml adds the file's rows to the tables m_PatientSurvey already holds and does
            ' not empty them, so the tables are emptied first and index 0 is a row from this file.
            m_PatientSurvey.Clear()
            ' Clear has already run, so if ReadXml fails, the dataset no longer holds the previous
            ' record's rows, while the controls still display that record. A Save after such a
            ' failure uses whatever row 0 now exists, or creates new rows, and writes the controls
            ' into them.
            m_PatientSurvey.ReadXml(argFilename)
            ' All four rows are fetched before any control is touched. If any of these tables is
            ' empty, indexing (0) throws and the Catch returns False, and the controls keep what
            ' they showed before. Once the Load calls below start, an exception in one of them
            ' leaves the controls filled so far with this file's values.
            Dim patientHealth As PatientSurvey.Patient_HealthRow = m_PatientSurvey.Patient_Health(0)
            ' Only row 0 is shown. If the file holds more Family_History rows, they stay in the
            ' dataset and Save writes them back unchanged.
            Dim FamilyHistory As PatientSurvey.Family_HistoryRow = m_PatientSurvey.Family_History(0)
            ' Row 0 of ImmunizationRecords supplies all 24 dates.
            Dim ImmunizationRecords As PatientSurvey.ImmunizationRecordsRow = m_PatientSurvey.ImmunizationRecords(0)
            ' This is the last fetch. An empty Medical_Insurance table still makes the whole Load
            ' return False before any control changes.
            Dim insuranceInformation As PatientSurvey.Medical_InsuranceRow = m_PatientSurvey.Medical_Insurance(0)

            ' The same Patient_Health row feeds both LoadCurrentHealthInformation and
            ' LoadPatientHealth. Physician, dentist and survey answers all live in that one row.
            LoadCurrentHealthInformation(patientHealth)
            ' The controls are filled in a fixed order: current health, family, immunization,
            ' insurance, then patient health. Each call writes a different control, so the order
            ' only decides which controls already show new values if one call throws.
            LoadFamilyHistory(FamilyHistory)
            LoadImmunizationRecords(ImmunizationRecords)
            LoadInsuranceInformation(insuranceInformation)
            ' LoadPatientHealth runs last. If it throws, the other four controls already show the
            ' new file while the Catch returns False.
            LoadPatientHealth(patientHealth)

            ' True means every fetch and Load call finished without an exception. The Boolean
            ' results of the Load calls are not checked.
            Return True
        Catch ex As Exception
            ' Every failure comes back as the same False and the exception is dropped. That covers
            ' a missing or malformed file and an empty table alike, so callers cannot tell which
            ' one occurred.
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Copies the five controls into row 0 of each of the four tables, creating those rows on first
    ''' use, then writes the whole dataset to argFilename.
    ''' </summary>
    Public Function Save(ByVal argFilename As String) As Boolean
        ' This starts as Nothing and is always replaced in the Try or in the Catch before it is
        ' used.
        Dim patientHealth As PatientSurvey.Patient_HealthRow = Nothing
        ' Index 0 on an empty table throws, so the Catch is the path for a survey that has never
        ' been loaded or saved. It creates the row and adds it, and every later Save finds that
        ' row at index 0 and updates it in place.
        Try
            ' The Catch handles any exception, not only an empty table, and creates a row in every
            ' case.
            patientHealth = m_PatientSurvey.Patient_Health(0)
        Catch ex As Exception
            ' NewPatient_HealthRow returns a detached row with the table's column defaults. It
            ' does not belong to the table until the next line adds it.
            patientHealth = m_PatientSurvey.Patient_Health.NewPatient_HealthRow()
            ' The row is added before the copy helpers set its columns. It is therefore already in
            ' the table when WriteXml runs, and its values are included.
            m_PatientSurvey.Patient_Health.Rows.Add(patientHealth)
        End Try

        Dim FamilyHistory As PatientSurvey.Family_HistoryRow = Nothing
        ' The same find-or-create pattern repeats for each remaining table. Each table is handled
        ' separately, so one table can get a new row while another reuses its existing row 0.
        Try
            FamilyHistory = m_PatientSurvey.Family_History(0)
        Catch ex As Exception
            FamilyHistory = m_PatientSurvey.Family_History.NewFamily_HistoryRow()
            m_PatientSurvey.Family_History.Rows.Add(FamilyHistory)
        End Try

        Dim ImmunizationRecords As PatientSurvey.ImmunizationRecordsRow = Nothing
        Try
            ImmunizationRecords = m_PatientSurvey.ImmunizationRecords(0)
        Catch ex As Exception
            ' A new ImmunizationRecords row is created and added only when indexing row 0 threw.
            ImmunizationRecords = m_PatientSurvey.ImmunizationRecords.NewImmunizationRecordsRow()
            m_PatientSurvey.ImmunizationRecords.Rows.Add(ImmunizationRecords)
        End Try

        Dim insuranceInformation As PatientSurvey.Medical_InsuranceRow = Nothing
        Try
            insuranceInformation = m_PatientSurvey.Medical_Insurance(0)
        Catch ex As Exception
            ' The same creation path applies to Medical_Insurance.
            insuranceInformation = m_PatientSurvey.Medical_Insurance.NewMedical_InsuranceRow()
            m_PatientSurvey.Medical_Insurance.Rows.Add(insuranceInformation)
        End Try

        ' SaveCurrentHealthInformation and SavePatientHealth write into the same row. Their column
        ' sets do not overlap, so the order of the two calls does not matter.
        SaveCurrentHealthInformation(patientHealth)
        ' SaveFamilyHistory receives the row found or created above, so it cannot get Nothing from
        ' here.
        SaveFamilyHistory(FamilyHistory)
        ' SaveImmunizationRecords writes all 24 dates without a condition.
        SaveImmunizationRecords(ImmunizationRecords)
        ' SaveInsuranceInformation writes all 15 insurance fields without a condition.
        SaveInsuranceInformation(insuranceInformation)
        ' SavePatientHealth runs last. WriteXml below sees both writes to the Patient_Health row.
        SavePatientHealth(patientHealth)

        ' WriteXml is outside any Try, so a write error propagates to the caller instead of
        ' returning False. The file receives every row m_PatientSurvey holds, not only row 0.
        ' Validate is not called in this method, so whatever the controls hold is written.
        m_PatientSurvey.WriteXml(argFilename)
        ' True is reached only after WriteXml returns; the results of the Save calls are not
        ' checked.
        Return True
    End Function
    ''' <summary>
    ''' Clears only the five controls; m_PatientSurvey keeps its rows. A Save after this writes the
    ''' controls' cleared state into those same rows and still writes out every other row the
    ''' dataset holds.
    ''' </summary>
    Public Sub ClearGui()
        ' Only the five controls bound to this instance are cleared. m_PatientSurvey and any file
        ' stay as they are. Load does not call this method.
        m_CurrentHealthInformationControl.ClearGUI()
        ' Each control clears itself, and the five calls are independent, so their order does not
        ' matter.
        m_FamilyHistoryControl.ClearGUI()
        m_ImmunizationRecordsControl.ClearGUI()
        m_InsuranceInformationControl.ClearGUI()
        m_PatientHealthInformationControl.ClearGUI()
    End Sub
End Class
