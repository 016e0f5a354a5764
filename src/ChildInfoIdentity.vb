''' <summary>
''' Holds a child's identity and contact details, plus two sets of parent contacts, as public
''' strings, and moves them between MainForm's text boxes and FileUtils. LoadGui copies the fields
''' into the boxes, while SaveData reads the boxes, not the fields, and passes each value to a
''' FileUtils setter, so edits on the form never flow back into this object. Validate checks the box
''' contents and stops at the first failing rule. SaveData performs no checks of its own, so those
''' rules hold only if Validate runs first and returns True. ClearGui empties the same boxes and
''' leaves the fields untouched.
''' </summary>
Public Class ChildInfoIdentity

    ' Child identity information

    Public firstName As String
    ''' <summary>
    ''' Within this class these fields are only read, by LoadGui; nothing here assigns them, so they
    ''' keep whatever values were set from outside until overwritten there.
    ''' </summary>
    Public middleInitial As String
    Public lastName As String
    Public nickName As String
    Public dateOfBirth As String
    Public homePhone As String
    Public address1 As String
    Public address2 As String
    Public city As String
    Public state As String
    Public zip As String

    ''' <summary>
    ''' First parent set; parentsPhone and parentsZip are among the fields that LoadGui turns from
    ''' Nothing into empty text.
    ''' </summary>
    Public parentsName1 As String
    Public parentsName2 As String
    Public parentsPhone As String
    Public parentsAddress1 As String
    Public parentsAddress2 As String
    Public parentsCity As String
    Public parentsState As String
    Public parentsZip As String
    ''' <summary>
    ''' Each underscored field feeds the form box with the same name minus the underscore, as
    ''' LoadGui shows; Visual Basic ignores case when matching names such as _parents2Name1 and
    ''' Parents2Name1.
    ''' </summary>
    Public _newEmail As String
    Public _newMobilePhone As String
    Public _newWebsite As String
    Public _newSchoolName As String
    Public _newSchoolPhone As String
    Public _newSchoolEmail As String
    Public _newParentHomePhone1 As String
    Public _newParentWorkPhone1 As String
    Public _newParentMobilePhone1 As String
    Public _newParentHomePhone2 As String
    Public _newParentWorkPhone2 As String
    Public _newParentMobilePhone2 As String
    Public _newParentEmailHome As String
    Public _newParentEmailWork As String
    Public _newParentEmailAlt As String
    ''' <summary>
    ''' Second parent set, mirroring the first one field for field.
    ''' </summary>
    Public _parents2Name1 As String
    Public _parents2Name2 As String
    Public _parents2Phone As String
    Public _parents2Address1 As String
    Public _parents2Address2 As String
    Public _parents2City As String
    Public _parents2State As String
    Public _parents2Zip As String
    Public _newParent2HomePhone1 As String
    Public _newParent2WorkPhone1 As String
    Public _newParent2MobilePhone1 As String
    Public _newParent2HomePhone2 As String
    Public _newParent2WorkPhone2 As String
    Public _newParent2MobilePhone2 As String
    Public _newParent2EmailHome As String
    Public _newParent2EmailWork As String
    Public _newParent2EmailAlt As String

    ''' <summary>
    ''' Reads the MainForm boxes directly, not this object's fields, and returns False at the first
    ''' failing rule, so later rules are never reached. Each check receives its own message text,
    ''' built by joining a field-specific constant with C_ERR_TO_SAVE_AN_EFT or by putting a label
    ''' in front of C_ERR_EMAIL.
    ''' </summary>
    Public Function Validate() As Boolean

        ' Validate the input fields
        If Not ValidationUtils.ValidatesPresenceOf(MainForm.FirstName.Text, Constants.C_ERR_FNAME_REQUIRED + Constants.C_ERR_TO_SAVE_AN_EFT) Then
            Return False
        End If

        ' Validate the first name as being A-Z only
        If Not ValidationUtils.ValidateAlphaString(MainForm.FirstName.Text, Constants.C_ERR_FNAME_REQUIRED + Constants.C_ERR_TO_SAVE_AN_EFT) Then
            Return False
        End If

        ' Validate the last name
        If Not ValidationUtils.ValidatesPresenceOf(MainForm.LastName.Text, Constants.C_ERR_LNAME_REQUIRED + Constants.C_ERR_TO_SAVE_AN_EFT) Then
            ' The last name follows the same two steps as the first name, and both steps pass the
            ' same message, so an empty name and a name with bad characters report identically.
            Return False
        End If

        ' Validate the last name as being A-Z only
        If Not ValidationUtils.ValidateAlphaString(MainForm.LastName.Text, Constants.C_ERR_LNAME_REQUIRED + Constants.C_ERR_TO_SAVE_AN_EFT) Then
            Return False
        End If


        ' Unlike the optional fields below, the home phone always goes to the format check, so
        ' whether a blank number passes depends entirely on ValidatesPhoneFormatOf.
        If Not ValidationUtils.ValidatesPhoneFormatOf(MainForm.HomePhone.Text, Constants.C_ERR_PHONE_FORMAT + Constants.C_ERR_TO_SAVE_AN_EFT) Then
            Return False
        End If


        ' Trim makes a box that holds only spaces count as empty: "   " trims to length 0, so the
        ' e-mail check is skipped and the field stays optional.
        If MainForm.newEmail.Text.Trim.Length <> 0 Then
            If Not ValidationUtils.EmailAddressCheck(MainForm.newEmail.Text, "E-mail " + Constants.C_ERR_EMAIL) Then
                Return False
            End If
        End If

        ' The school e-mail and the website follow the same rule: a blank box is skipped.
        If MainForm.newSchoolEmail.Text.Trim.Length <> 0 Then
            If Not ValidationUtils.EmailAddressCheck(MainForm.newSchoolEmail.Text, "School Email" + Constants.C_ERR_EMAIL) Then
                Return False
            End If
        End If
        If MainForm.newWebsite.Text.Trim.Length <> 0 Then
            If Not ValidationUtils.IsUrl(MainForm.newWebsite.Text, "Website " + Constants.C_ERR_EMAIL) Then
                Return False
            End If

        End If

        ' The date of birth is checked whether or not the box is blank, so ValidateDate alone
        ' decides whether an empty date is accepted.
        If Not ValidationUtils.ValidateDate(MainForm.dateOfBirth.Text, "Date of Birth Invalid") Then
            Return False
        End If

        ' Parent e-mails
        If MainForm.newParentEmailHome.Text.Trim.Length <> 0 Then
            ' The three first-parent e-mails are optional and checked independently; any single
            ' malformed address fails the whole validation.
            If Not ValidationUtils.EmailAddressCheck(MainForm.newParentEmailHome.Text, "Parents Home Email" + Constants.C_ERR_EMAIL) Then
                Return False
            End If
        End If
        If MainForm.newParentEmailWork.Text.Trim.Length <> 0 Then
            If Not ValidationUtils.EmailAddressCheck(MainForm.newParentEmailWork.Text, "Parents Work Email" + Constants.C_ERR_EMAIL) Then
                Return False
            End If
        End If

        If MainForm.newParentEmailAlt.Text.Trim.Length <> 0 Then
            If Not ValidationUtils.EmailAddressCheck(MainForm.newParentEmailAlt.Text, "Alternative Parents Email" + Constants.C_ERR_EMAIL) Then
                Return False
            End If
        End If

        ' The second parent set repeats the same three optional e-mail checks.
        If MainForm.newParent2EmailHome.Text.Trim.Length <> 0 Then
            If Not ValidationUtils.EmailAddressCheck(MainForm.newParent2EmailHome.Text, "Other Parents Home Email" + Constants.C_ERR_EMAIL) Then
                Return False
            End If
        End If
        If MainForm.newParent2EmailWork.Text.Trim.Length <> 0 Then
            If Not ValidationUtils.EmailAddressCheck(MainForm.newParent2EmailWork.Text, "Other Parents Work Email" + Constants.C_ERR_EMAIL) Then
                Return False
            End If
        End If

        If MainForm.newParent2EmailAlt.Text.Trim.Length <> 0 Then
            If Not ValidationUtils.EmailAddressCheck(MainForm.newParent2EmailAlt.Text, "Alternative Other Parents Email" + Constants.C_ERR_EMAIL) Then
                Return False
            End If
        End If

        ' Reached only when every rule above has passed.
        Return True

    End Function

    Public Function ValidateOther() As Boolean
        With MainForm


        End With

    End Function

    ''' <summary>
    ''' Copies straight from the form boxes to FileUtils, one setter per box, with no trimming or
    ''' checking, so it relies on Validate having run first; this object's fields are not updated.
    ''' </summary>
    Public Sub SaveData()
        Dim Ssn As String = Nothing
        With MainForm
            FileUtils.SetFirstName(.FirstName.Text)
            FileUtils.SetMiddleInitial(.MiddleInitial.Text)
            FileUtils.SetLastName(.LastName.Text)
            FileUtils.SetNickName(.NickName.Text)
            FileUtils.SetHomePhone(.HomePhone.Text)
            FileUtils.SetChildAddress1(.Address1.Text)
            FileUtils.SetChildAddress2(.Address2.Text)
            FileUtils.SetChildCity(.City.Text)
            FileUtils.SetChildState(.State.Text)
            FileUtils.SetChildZip(.Zip.Text)
            FileUtils.SetDOB(.dateOfBirth.Text)

            ' The first parent block goes through its own setters, followed by the extra child,
            ' school and first-parent contacts.
            FileUtils.SetParentName1(.ParentsName1.Text)
            FileUtils.SetParentName2(.ParentsName2.Text)
            FileUtils.SetParentPhone(.ParentsPhone.Text)
            FileUtils.SetParentAddress1(.ParentsAddress1.Text)
            FileUtils.SetParentAddress2(.ParentsAddress2.Text)
            FileUtils.SetParentCity(.ParentsCity.Text)
            FileUtils.SetParentState(.ParentsState.Text)
            FileUtils.SetParentZip(.ParentsZip.Text)
            FileUtils.SetNewEmail(.newEmail.Text)
            FileUtils.SetNewMobilePhone(.newMobilePhone.Text)
            FileUtils.SetNewWebsite(.newWebsite.Text)
            FileUtils.SetNewSchoolName(.newSchoolName.Text)
            FileUtils.SetNewSchoolPhone(.newSchoolPhone.Text)
            FileUtils.SetNewSchoolEmail(.newSchoolEmail.Text)
            FileUtils.SetNewParentHomePhone1(.newParentHomePhone1.Text)
            FileUtils.SetNewParentHomePhone2(.newParentHomePhone2.Text)
            FileUtils.SetNewParentWorkPhone1(.newParentWorkPhone1.Text)
            FileUtils.SetNewParentWorkPhone2(.newParentWorkPhone2.Text)
            FileUtils.SetNewParentMobilePhone1(.newParentMobilePhone1.Text)
            FileUtils.SetNewParentMobilePhone2(.newParentMobilePhone2.Text)
            FileUtils.SetNewParentEmailHome(.newParentEmailHome.Text)
            FileUtils.SetNewParentEmailWork(.newParentEmailWork.Text)
            FileUtils.SetNewParentEmailAlt(.newParentEmailAlt.Text)

            ' The second parent set uses the Parent2 setters, in the same order as the first set.
            FileUtils.SetParent2Name1(.Parents2Name1.Text)
            FileUtils.SetParent2Name2(.Parents2Name2.Text)
            FileUtils.SetParent2Phone(.Parents2Phone.Text)
            FileUtils.SetParent2Address1(.Parents2Address1.Text)
            FileUtils.SetParent2Address2(.Parents2Address2.Text)
            FileUtils.SetParent2City(.Parents2City.Text)
            FileUtils.SetParent2State(.Parents2State.Text)
            FileUtils.SetParent2Zip(.Parents2Zip.Text)
            FileUtils.SetNewParent2HomePhone1(.newParent2HomePhone1.Text)
            FileUtils.SetNewParent2HomePhone2(.newParent2HomePhone2.Text)
            FileUtils.SetNewParent2WorkPhone1(.newParent2WorkPhone1.Text)
            FileUtils.SetNewParent2WorkPhone2(.newParent2WorkPhone2.Text)
            FileUtils.SetNewParent2MobilePhone1(.newParent2MobilePhone1.Text)
            FileUtils.SetNewParent2MobilePhone2(.newParent2MobilePhone2.Text)
            FileUtils.SetNewParent2EmailHome(.newParent2EmailHome.Text)
            FileUtils.SetNewParent2EmailWork(.newParent2EmailWork.Text)
            FileUtils.SetNewParent2EmailAlt(.newParent2EmailAlt.Text)
        End With

    End Sub

    ''' <summary>
    ''' Copies each field into its box. If(value, String.Empty) yields the field when it is not
    ''' Nothing and an empty string otherwise; it is applied to the date, phone and zip fields,
    ''' while names, addresses, city, state and e-mails are assigned as they are.
    ''' </summary>
    Public Sub LoadGui()

        With MainForm

            .FirstName.Text = firstName
            .MiddleInitial.Text = middleInitial
            .LastName.Text = lastName
            .NickName.Text = nickName
            ' For a child loaded without a birth date, dateOfBirth is Nothing, so this box
            ' receives String.Empty.
            .dateOfBirth.Text = If(dateOfBirth, String.Empty)
            .HomePhone.Text = If(homePhone, String.Empty)
            .Address1.Text = address1
            .Address2.Text = address2
            .City.Text = city
            .State.Text = state
            .Zip.Text = If(zip, String.Empty)

            .ParentsName1.Text = parentsName1
            .ParentsName2.Text = parentsName2
            .ParentsPhone.Text = If(parentsPhone, String.Empty)
            .ParentsAddress1.Text = parentsAddress1
            .ParentsAddress2.Text = parentsAddress2
            .ParentsCity.Text = parentsCity
            .ParentsState.Text = parentsState
            .ParentsZip.Text = If(parentsZip, String.Empty)

            ' Child, school and first-parent extras; among these, only the phone fields are
            ' coalesced.
            .newEmail.Text = _newEmail
            .newMobilePhone.Text = If(_newMobilePhone, String.Empty)
            .newSchoolEmail.Text = _newSchoolEmail
            .newSchoolName.Text = _newSchoolName
            .newSchoolPhone.Text = If(_newSchoolPhone, String.Empty)
            .newWebsite.Text = _newWebsite

            .newParentEmailAlt.Text = _newParentEmailAlt
            .newParentEmailWork.Text = _newParentEmailWork
            .newParentEmailHome.Text = _newParentEmailHome
            .newParentHomePhone1.Text = If(_newParentHomePhone1, String.Empty)
            .newParentHomePhone2.Text = If(_newParentHomePhone2, String.Empty)
            .newParentMobilePhone1.Text = If(_newParentMobilePhone1, String.Empty)
            .newParentMobilePhone2.Text = If(_newParentMobilePhone2, String.Empty)
            .newParentWorkPhone1.Text = If(_newParentWorkPhone1, String.Empty)
            .newParentWorkPhone2.Text = If(_newParentWorkPhone2, String.Empty)

            ' The second parent set uses the same split: phones and zip are coalesced, and the
            ' remaining fields are assigned directly.
            .Parents2Name1.Text = _parents2Name1
            .Parents2Name2.Text = _parents2Name2
            .Parents2Phone.Text = If(_parents2Phone, String.Empty)
            .Parents2Address1.Text = _parents2Address1
            .Parents2Address2.Text = _parents2Address2
            .Parents2City.Text = _parents2City
            .Parents2State.Text = _parents2State
            .Parents2Zip.Text = If(_parents2Zip, String.Empty)
            .newParent2EmailAlt.Text = _newParent2EmailAlt
            .newParent2EmailWork.Text = _newParent2EmailWork
            .newParent2EmailHome.Text = _newParent2EmailHome
            .newParent2HomePhone1.Text = If(_newParent2HomePhone1, String.Empty)
            .newParent2HomePhone2.Text = If(_newParent2HomePhone2, String.Empty)
            .newParent2MobilePhone1.Text = If(_newParent2MobilePhone1, String.Empty)
            .newParent2MobilePhone2.Text = If(_newParent2MobilePhone2, String.Empty)
            .newParent2WorkPhone1.Text = If(_newParent2WorkPhone1, String.Empty)
            .newParent2WorkPhone2.Text = If(_newParent2WorkPhone2, String.Empty)


        End With

    End Sub

    ''' <summary>
    ''' Blanks every box that LoadGui fills, using String.Empty for exactly the boxes that LoadGui
    ''' coalesces and Nothing for the rest. The fields are left as they are, so a later LoadGui
    ''' shows the same values again.
    ''' </summary>
    Public Sub ClearGui()

        With MainForm

            .FirstName.Text = Nothing
            .MiddleInitial.Text = Nothing
            .LastName.Text = Nothing
            .NickName.Text = Nothing
            ' The date, phone and zip boxes get String.Empty, the same value LoadGui gives them
            ' when their fields are Nothing.
            .dateOfBirth.Text = String.Empty
            .HomePhone.Text = String.Empty
            .Address1.Text = Nothing
            .Address2.Text = Nothing
            .City.Text = Nothing
            .State.Text = Nothing
            .Zip.Text = String.Empty

            .ParentsName1.Text = Nothing
            .ParentsName2.Text = Nothing
            .ParentsPhone.Text = String.Empty
            .ParentsAddress1.Text = Nothing
            .ParentsAddress2.Text = Nothing
            .ParentsCity.Text = Nothing
            .ParentsState.Text = Nothing
            .ParentsZip.Text = String.Empty
            .newEmail.Text = Nothing
            .newMobilePhone.Text = String.Empty
            .newSchoolEmail.Text = Nothing
            .newSchoolName.Text = Nothing
            .newSchoolPhone.Text = String.Empty
            .newWebsite.Text = Nothing

            .newParentEmailAlt.Text = Nothing
            .newParentEmailWork.Text = Nothing
            .newParentEmailHome.Text = Nothing
            .newParentHomePhone1.Text = String.Empty
            .newParentHomePhone2.Text = String.Empty
            .newParentMobilePhone1.Text = String.Empty
            .newParentMobilePhone2.Text = String.Empty
            .newParentWorkPhone1.Text = String.Empty
            .newParentWorkPhone2.Text = String.Empty

            ' The second parent boxes are cleared with the same String.Empty and Nothing split as
            ' the first.
            .Parents2Name1.Text = Nothing
            .Parents2Name2.Text = Nothing
            .Parents2Phone.Text = String.Empty
            .Parents2Address1.Text = Nothing
            .Parents2Address2.Text = Nothing
            .Parents2City.Text = Nothing
            .Parents2State.Text = Nothing
            .Parents2Zip.Text = String.Empty
            .newParent2EmailAlt.Text = Nothing
            .newParent2EmailWork.Text = Nothing
            .newParent2EmailHome.Text = Nothing
            .newParent2HomePhone1.Text = String.Empty
            .newParent2HomePhone2.Text = String.Empty
            .newParent2MobilePhone1.Text = String.Empty
            .newParent2MobilePhone2.Text = String.Empty
            .newParent2WorkPhone1.Text = String.Empty
            .newParent2WorkPhone2.Text = String.Empty


        End With

    End Sub


End Class
