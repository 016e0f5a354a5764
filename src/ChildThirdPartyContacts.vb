Imports System
Imports System.Windows.Forms
Imports BriviRio.FileUtils


''' <summary>
''' Holds up to ten friend contacts for one child, together with one set of account logins. In most
''' member names the last digit is the slot, with 0 standing for slot 10. The digit 3 before it is
''' part of every name in this class. Each public field mirrors a MainForm box of the same base
''' name, and LoadGui copies the fields into those boxes. SaveData reads the boxes themselves, not
''' these fields.
''' </summary>
Public Class ChildThirdPartyContacts
	''' <summary>
	''' Slots 1 to 3 of each contact kind. Save fields are numbered 750 to 797.
	''' </summary>
	Public firstName31 As String
	Public firstName32 As String
	Public firstName33 As String
	''' <summary>
	''' Last names for slots 1 to 3 map to fields 753, 754 and 755, directly after the three first
	''' names.
	''' </summary>
	Public lastName31 As String
	Public lastName32 As String
	Public lastName33 As String
	''' <summary>
	''' Father's names for slots 1 to 3 map to fields 756 to 758. Validate checks the FathersName
	''' boxes with ValidateAlphaString.
	''' </summary>
	Public fathersName31 As String
	Public fathersName32 As String
	Public fathersName33 As String
	''' <summary>
	''' Mother's names for slots 1 to 3 map to fields 759 to 761, the last of the four name kinds in
	''' this block.
	''' </summary>
	Public mothersName31 As String
	Public mothersName32 As String
	Public mothersName33 As String
	''' <summary>
	''' streetAddress1 and streetAddress2 are the two address lines, followed by the slot digit.
	''' They load into the boxes named Address1 and Address2 with the same slot digit.
	''' </summary>
	Public streetAddress131 As String
	''' <summary>
	''' First address lines for slots 1 to 3 are saved from the Address131 to Address133 boxes to
	''' fields 762 to 764.
	''' </summary>
	Public streetAddress132 As String
	Public streetAddress133 As String
	''' <summary>
	''' Second address lines for slots 1 to 3 come from Address231 to Address233 and go to fields
	''' 765 to 767. The digit 2 after streetAddress marks the line, and the last digit is the slot.
	''' </summary>
	Public streetAddress231 As String
	Public streetAddress232 As String
	Public streetAddress233 As String
	''' <summary>
	''' Cities for slots 1 to 3 map to fields 768 to 770. None of the checks in Validate covers
	''' cities.
	''' </summary>
	Public city31 As String
	Public city32 As String
	Public city33 As String
	''' <summary>
	''' States for slots 1 to 3 map to fields 771 to 773.
	''' </summary>
	Public state31 As String
	Public state32 As String
	Public state33 As String
	''' <summary>
	''' Zips for slots 1 to 3 map to fields 774 to 776. LoadGui passes these through If(...,
	''' String.Empty) before it sets the box.
	''' </summary>
	Public zip31 As String
	Public zip32 As String
	Public zip33 As String
	''' <summary>
	''' Friend home phones for slots 1 to 3 map to fields 777 to 779.
	''' </summary>
	Public homePhoneFriend31 As String
	Public homePhoneFriend32 As String
	Public homePhoneFriend33 As String
	''' <summary>
	''' Friend mobile phones for slots 1 to 3 map to fields 780 to 782.
	''' </summary>
	Public mobilePhoneFriend31 As String
	Public mobilePhoneFriend32 As String
	Public mobilePhoneFriend33 As String
	''' <summary>
	''' Parent home phones for slots 1 to 3 map to fields 783 to 785.
	''' </summary>
	Public homePhoneParent31 As String
	Public homePhoneParent32 As String
	Public homePhoneParent33 As String
	''' <summary>
	''' Parent mobile phones for slots 1 to 3 map to fields 786 to 788.
	''' </summary>
	Public mobilePhoneParent31 As String
	Public mobilePhoneParent32 As String
	Public mobilePhoneParent33 As String
	''' <summary>
	''' Friend e-mails for slots 1 to 3 map to fields 789 to 791, and they are the first values
	''' Validate checks.
	''' </summary>
	Public emailAddress31 As String
	Public emailAddress32 As String
	Public emailAddress33 As String
	''' <summary>
	''' School names for slots 1 to 3 map to fields 792 to 794. Validate checks them with
	''' ValidateAlphaNumerical rather than the person-name rule.
	''' </summary>
	Public schoolName31 As String
	Public schoolName32 As String
	Public schoolName33 As String
	''' <summary>
	''' School phones for slots 1 to 3 map to fields 795 to 797, the last fields of the 750 block.
	''' </summary>
	Public schoolPhone31 As String
	Public schoolPhone32 As String
	Public schoolPhone33 As String
	''' <summary>
	''' Account logins for the child. There is a single set of these, not one per slot, so the
	''' trailing 3 is not a slot number. They are saved to fields 798 to 813.
	''' </summary>
	Public AOLUserName3 As String
	''' <summary>
	''' Each password sits next to its user name, both here and in the save fields. AOLUserName3
	''' goes to 798 and AOLPassword3 to 799.
	''' </summary>
	Public AOLPassword3 As String
	Public YahooUserName3 As String
	Public YahooPassword3 As String
	Public MSNUserName3 As String
	Public MSNPassword3 As String
	Public HotmailUserName3 As String
	Public HotmailPassword3 As String
	Public MySpaceUserName3 As String
	Public MySpacePassword3 As String
	Public FacebookUserName3 As String
	Public FacebookPassword3 As String
	''' <summary>
	''' This first Other login is saved to fields 810 and 811, inside the 798 block, while the four
	''' extra Other logins use 851 to 858.
	''' </summary>
	Public OtherUserName3 As String
	Public OtherPassword3 As String
	''' <summary>
	''' Xanga is the last pair of this block, at fields 812 and 813. LoadGui fills its boxes after
	''' the extra Other logins.
	''' </summary>
	Public XangaUserName3 As String
	Public XangaPassword3 As String
	''' <summary>
	''' The additional Other logins, numbered 32 to 35, follow OtherUserName3 and OtherPassword3.
	''' They are saved to fields 851 to 858.
	''' </summary>
	Public OtherUserName32 As String
	''' <summary>
	''' The digits 32 to 35 here number the extra Other logins. They are not friend slots, even
	''' though the contact fields use the same suffixes.
	''' </summary>
	Public OtherPassword32 As String
	Public OtherUserName33 As String
	Public OtherPassword33 As String
	Public OtherUserName34 As String
	Public OtherPassword34 As String
	Public OtherUserName35 As String
	Public OtherPassword35 As String
	''' <summary>
	''' Slots 4 and 5 of each contact kind. Save fields are numbered 814 to 845.
	''' </summary>
	Public firstName34 As String
	''' <summary>
	''' Slot 5 first name. The FirstName35 box goes to field 815, paired with slot 4 at 814.
	''' </summary>
	Public firstName35 As String
	''' <summary>
	''' From here on, each kind takes two adjacent fields, slot 4 then slot 5, so lastName34 and
	''' lastName35 use 816 and 817.
	''' </summary>
	Public lastName34 As String
	Public lastName35 As String
	Public fathersName34 As String
	Public fathersName35 As String
	Public mothersName34 As String
	Public mothersName35 As String
	Public streetAddress134 As String
	Public streetAddress135 As String
	Public streetAddress234 As String
	Public streetAddress235 As String
	''' <summary>
	''' Cities for slots 4 and 5 use fields 826 and 827, which is kind index 6 in the 814-based
	''' field formula.
	''' </summary>
	Public city34 As String
	Public city35 As String
	Public state34 As String
	Public state35 As String
	''' <summary>
	''' Zips 4 and 5 use fields 830 and 831. The phones for these slots follow in the same order as
	''' for slots 1 to 3: friend home, friend mobile, parent home, parent mobile.
	''' </summary>
	Public zip34 As String
	Public zip35 As String
	Public homePhoneFriend34 As String
	Public homePhoneFriend35 As String
	Public mobilePhoneFriend34 As String
	Public mobilePhoneFriend35 As String
	Public homePhoneParent34 As String
	Public homePhoneParent35 As String
	Public mobilePhoneParent34 As String
	Public mobilePhoneParent35 As String
	''' <summary>
	''' E-mails 4 and 5 use fields 840 and 841 and sit at indexes 3 and 4 of the friend e-mail list
	''' in Validate.
	''' </summary>
	Public emailAddress34 As String
	Public emailAddress35 As String
	Public schoolName34 As String
	Public schoolName35 As String
	''' <summary>
	''' School phones 4 and 5 use fields 844 and 845, the last fields of the 814 block.
	''' </summary>
	Public schoolPhone34 As String
	Public schoolPhone35 As String

    ''' <summary>
    ''' Slots 6 to 10, listed as 36, 37, 38, 39, then 30 for slot 10. Save fields are numbered 901
    ''' to 980.
    ''' </summary>
    Public firstName36 As String
    ''' <summary>
    ''' Slot 7 first name. The FirstName37 box goes to field 902.
    ''' </summary>
    Public firstName37 As String
    Public firstName38 As String
    Public firstName39 As String
    ''' <summary>
    ''' firstName30 is slot 10, not slot 0. It is saved to field 905, the fifth field of the
    ''' first-name run, and Validate reports it as slot 10.
    ''' </summary>
    Public firstName30 As String
    ''' <summary>
    ''' Last names for slots 6 to 10 use fields 906 to 910, which is kind index 1 in the 901 + 5 ×
    ''' kind formula.
    ''' </summary>
    Public lastName36 As String
    Public lastName37 As String
    Public lastName38 As String
    Public lastName39 As String
    Public lastName30 As String
    ''' <summary>
    ''' Father's names for slots 6 to 10 use fields 911 to 915.
    ''' </summary>
    Public fathersName36 As String
    Public fathersName37 As String
    Public fathersName38 As String
    Public fathersName39 As String
    Public fathersName30 As String
    ''' <summary>
    ''' Mother's names for slots 6 to 10 use fields 916 to 920.
    ''' </summary>
    Public mothersName36 As String
    Public mothersName37 As String
    Public mothersName38 As String
    Public mothersName39 As String
    Public mothersName30 As String
    ''' <summary>
    ''' First address lines for slots 6 to 10 use fields 921 to 925, and the second address lines
    ''' use 926 to 930.
    ''' </summary>
    Public streetAddress136 As String
    Public streetAddress137 As String
    Public streetAddress138 As String
    Public streetAddress139 As String
    Public streetAddress130 As String
    Public streetAddress236 As String
    Public streetAddress237 As String
    Public streetAddress238 As String
    Public streetAddress239 As String
    Public streetAddress230 As String
    ''' <summary>
    ''' Cities for slots 6 to 10 use fields 931 to 935.
    ''' </summary>
    Public city36 As String
    Public city37 As String
    Public city38 As String
    Public city39 As String
    Public city30 As String
    ''' <summary>
    ''' States for slots 6 to 10 use fields 936 to 940.
    ''' </summary>
    Public state36 As String
    Public state37 As String
    Public state38 As String
    Public state39 As String
    Public state30 As String
    ''' <summary>
    ''' Zips for slots 6 to 10 use fields 941 to 945.
    ''' </summary>
    Public zip36 As String
    Public zip37 As String
    Public zip38 As String
    Public zip39 As String
    Public zip30 As String
    ''' <summary>
    ''' Friend home phones for slots 6 to 10 use fields 946 to 950. The other three phone kinds
    ''' follow in runs of five, up to field 965.
    ''' </summary>
    Public homePhoneFriend36 As String
    Public homePhoneFriend37 As String
    Public homePhoneFriend38 As String
    Public homePhoneFriend39 As String
    Public homePhoneFriend30 As String
    Public mobilePhoneFriend36 As String
    Public mobilePhoneFriend37 As String
    Public mobilePhoneFriend38 As String
    Public mobilePhoneFriend39 As String
    Public mobilePhoneFriend30 As String
    Public homePhoneParent36 As String
    Public homePhoneParent37 As String
    Public homePhoneParent38 As String
    Public homePhoneParent39 As String
    Public homePhoneParent30 As String
    Public mobilePhoneParent36 As String
    Public mobilePhoneParent37 As String
    Public mobilePhoneParent38 As String
    Public mobilePhoneParent39 As String
    Public mobilePhoneParent30 As String
    ''' <summary>
    ''' E-mails for slots 6 to 10 use fields 966 to 970 and fill indexes 5 to 9 of the friend e-mail
    ''' list in Validate.
    ''' </summary>
    Public emailAddress36 As String
    Public emailAddress37 As String
    Public emailAddress38 As String
    Public emailAddress39 As String
    Public emailAddress30 As String
    ''' <summary>
    ''' School names for slots 6 to 10 use fields 971 to 975.
    ''' </summary>
    Public schoolName36 As String
    Public schoolName37 As String
    Public schoolName38 As String
    Public schoolName39 As String
    Public schoolName30 As String
    ''' <summary>
    ''' School phones for slots 6 to 10 use fields 976 to 980, the end of the 901 block.
    ''' </summary>
    Public schoolPhone36 As String
    Public schoolPhone37 As String
    Public schoolPhone38 As String
    Public schoolPhone39 As String
    Public schoolPhone30 As String
    ''' <summary>
    ''' Parent e-mails for all ten slots. These are checked by Validate and saved to fields 861 to
    ''' 870, but LoadGui does not fill them into the form.
    ''' </summary>
    Public emailAddressParent31 As String
    ''' <summary>
    ''' Parent e-mail suffixes follow the same pattern of 31 to 39 and then 30, so
    ''' emailAddressParent32 is slot 2 and field 862.
    ''' </summary>
    Public emailAddressParent32 As String
    Public emailAddressParent33 As String
    Public emailAddressParent34 As String
    Public emailAddressParent35 As String
    Public emailAddressParent36 As String
    Public emailAddressParent37 As String
    Public emailAddressParent38 As String
    Public emailAddressParent39 As String
    ''' <summary>
    ''' emailAddressParent30 is slot 10, field 870, and the last entry of the parent e-mail list in
    ''' Validate.
    ''' </summary>
    Public emailAddressParent30 As String
    ''' <summary>
    ''' School address, city, state, zip and contact person for all ten slots. SaveData writes these
    ''' to fields 551 to 600 and 981 to 990. LoadGui and ClearGui do not touch these boxes.
    ''' </summary>
    Public SchoolAddress131 As String
    ''' <summary>
    ''' Each school kind here spans all ten slots in one run of ten fields, with suffix 30 last.
    ''' SchoolAddress132 is the second entry, at field 562.
    ''' </summary>
    Public SchoolAddress132 As String
    Public SchoolAddress133 As String
    Public SchoolAddress134 As String
    Public SchoolAddress135 As String
    Public SchoolAddress136 As String
    Public SchoolAddress137 As String
    Public SchoolAddress138 As String
    Public SchoolAddress139 As String
    Public SchoolAddress130 As String
    ''' <summary>
    ''' Second school address lines start a new run at field 571 for slot 1 and end at field 580 for
    ''' slot 10.
    ''' </summary>
    Public SchoolAddress231 As String
    Public SchoolAddress232 As String
    Public SchoolAddress233 As String
    Public SchoolAddress234 As String
    Public SchoolAddress235 As String
    Public SchoolAddress236 As String
    Public SchoolAddress237 As String
    Public SchoolAddress238 As String
    Public SchoolAddress239 As String
    Public SchoolAddress230 As String
    ''' <summary>
    ''' School cities use fields 581 to 590. For example, SchoolCity35 gives 581 + 4 = 585.
    ''' </summary>
    Public SchoolCity31 As String
    Public SchoolCity32 As String
    Public SchoolCity33 As String
    Public SchoolCity34 As String
    Public SchoolCity35 As String
    Public SchoolCity36 As String
    Public SchoolCity37 As String
    Public SchoolCity38 As String
    Public SchoolCity39 As String
    Public SchoolCity30 As String
    ''' <summary>
    ''' School states use fields 591 to 600, the top of the 551 to 600 range.
    ''' </summary>
    Public SchoolState31 As String
    Public SchoolState32 As String
    Public SchoolState33 As String
    Public SchoolState34 As String
    Public SchoolState35 As String
    Public SchoolState36 As String
    Public SchoolState37 As String
    Public SchoolState38 As String
    Public SchoolState39 As String
    Public SchoolState30 As String
    ''' <summary>
    ''' School zips use fields 551 to 560, below the school addresses, even though SaveData writes
    ''' them after the school states.
    ''' </summary>
    Public SchoolZip31 As String
    Public SchoolZip32 As String
    Public SchoolZip33 As String
    Public SchoolZip34 As String
    Public SchoolZip35 As String
    Public SchoolZip36 As String
    Public SchoolZip37 As String
    Public SchoolZip38 As String
    Public SchoolZip39 As String
    Public SchoolZip30 As String
    ''' <summary>
    ''' Contact persons use fields 981 to 990, just after the 901 to 980 block, and they are the
    ''' last list Validate checks.
    ''' </summary>
    Public SchoolContactPerson31 As String
    Public SchoolContactPerson32 As String
    Public SchoolContactPerson33 As String
    Public SchoolContactPerson34 As String
    Public SchoolContactPerson35 As String
    Public SchoolContactPerson36 As String
    Public SchoolContactPerson37 As String
    Public SchoolContactPerson38 As String
    Public SchoolContactPerson39 As String
    Public SchoolContactPerson30 As String

    ''' <summary>
    ''' Checks the contact boxes on MainForm and returns False at the first value that fails. The
    ''' checks run in a fixed order: friend e-mails, parent e-mails, first names, last names,
    ''' father's names, mother's names, school names, then school contact persons. Only the first
    ''' failure in that order is reported. Addresses, cities, states, zips, phones and the account
    ''' logins are not checked here.
    ''' </summary>
    Public Function Validate() As Boolean

        ' Any exception raised by any of the checks ends up in the Catch block, so Validate never
        ' throws to its caller. An error gives the same False result as a failed check.
        Try
            ' Each Text is read once here, so the loop below checks a snapshot of the boxes taken
            ' before any check runs.
            Dim aStr() As String = {MainForm.EmailAddress31.Text, _
                       MainForm.EmailAddress32.Text, _
                       MainForm.EmailAddress33.Text, _
                       MainForm.EmailAddress34.Text, _
                       MainForm.EmailAddress35.Text, _
                       MainForm.EmailAddress36.Text, _
                       MainForm.EmailAddress37.Text, _
                       MainForm.EmailAddress38.Text, _
                       MainForm.EmailAddress39.Text, _
                       MainForm.EmailAddress30.Text}

            ' The loop bound comes from the array, so the loop covers exactly the ten entries
            ' built above.
            For i As Integer = 0 To aStr.Length() - 1
                ' An empty box is skipped, so every field is optional. The Integer length converts
                ' to Boolean: zero gives False and any other length gives True. A box cleared with
                ' Nothing by ClearGui reads back as an empty string, so Length does not fail here.
                If aStr(i).Length() Then
                    ' The number in the message is the slot, i + 1, not the suffix of the box
                    ' name. The array runs 31 to 39 and then 30, so EmailAddress30 sits at index 9
                    ' and is reported as "Friend 10 Email". Keep the order of the array in step
                    ' with this numbering. C_ERR_EMAIL is appended to the message text.
                    If Not EmailAddressCheck(aStr(i), "Friend " & (i + 1).ToString() & " Email" & C_ERR_EMAIL) Then
                        ' Returning here skips every later entry and list. With bad e-mails in
                        ' slots 2 and 5, only slot 2 is reported.
                        Return False
                    End If
                End If
            Next

            ' Reusing aStr works because each list is fully checked before the next array replaces
            ' it.
            aStr = New String() {MainForm.EmailAddressParent31.Text, _
               MainForm.EmailAddressParent32.Text, _
               MainForm.EmailAddressParent33.Text, _
               MainForm.EmailAddressParent34.Text, _
               MainForm.EmailAddressParent35.Text, _
              MainForm.EmailAddressParent36.Text, _
               MainForm.EmailAddressParent37.Text, _
               MainForm.EmailAddressParent38.Text, _
               MainForm.EmailAddressParent39.Text, _
               MainForm.EmailAddressParent30.Text}

            ' Parent e-mails are checked only after every friend e-mail has passed or was empty.
            For i As Integer = 0 To aStr.Length() - 1
                If aStr(i).Length() Then
                    ' Uses the same slot numbering as the friend e-mails. For example,
                    ' EmailAddressParent35 is at index 4 and is reported as "Parent 5 Email".
                    If Not EmailAddressCheck(aStr(i), "Parent " & (i + 1).ToString() & " Email" & C_ERR_EMAIL) Then
                        Return False
                    End If
                End If
            Next

            ' The four person-name lists use ValidateAlphaString. Their messages take the form
            ' kind, slot, then Invalid, without the C_ERR_EMAIL text that the e-mail lists append.
            aStr = New String() {MainForm.FirstName31.Text, _
                        MainForm.FirstName32.Text, _
                        MainForm.FirstName33.Text, _
                        MainForm.FirstName34.Text, _
                        MainForm.FirstName35.Text, _
        MainForm.FirstName36.Text, _
        MainForm.FirstName37.Text, _
        MainForm.FirstName38.Text, _
        MainForm.FirstName39.Text, _
        MainForm.FirstName30.Text}

            For i As Integer = 0 To aStr.Length() - 1
                If aStr(i).Length() Then
                    ' For FirstName33 at index 2, the message text passed is "First Name 3
                    ' Invalid".
                    If Not ValidateAlphaString(aStr(i), "First Name " & (i + 1).ToString() & " Invalid") Then
                        Return False
                    End If
                End If
            Next

            ' The last-name list is reached only when each of the ten first-name boxes is empty or
            ' has passed.
            aStr = New String() {MainForm.LastName31.Text, _
                MainForm.LastName32.Text, _
                MainForm.LastName33.Text, _
                MainForm.LastName34.Text, _
                MainForm.LastName35.Text, _
           MainForm.LastName36.Text, _
           MainForm.LastName37.Text, _
           MainForm.LastName38.Text, _
           MainForm.LastName39.Text, _
           MainForm.LastName30.Text}

            For i As Integer = 0 To aStr.Length() - 1
                If aStr(i).Length() Then
                    ' LastName30 sits at index 9, so a failure there carries the text "Last Name
                    ' 10 Invalid".
                    If Not ValidateAlphaString(aStr(i), "Last Name " & (i + 1).ToString() & " Invalid") Then
                        Return False
                    End If
                End If
            Next

            ' Father's names are checked by the same rule as first and last names.
            aStr = New String() {MainForm.FathersName31.Text, _
                MainForm.FathersName32.Text, _
                MainForm.FathersName33.Text, _
                MainForm.FathersName34.Text, _
                MainForm.FathersName35.Text, _
        MainForm.FathersName36.Text, _
        MainForm.FathersName37.Text, _
        MainForm.FathersName38.Text, _
        MainForm.FathersName39.Text, _
        MainForm.FathersName30.Text}

            For i As Integer = 0 To aStr.Length() - 1
                If aStr(i).Length() Then
                    ' The apostrophe in "Father's Name" belongs to the message argument, not to
                    ' the value being checked.
                    If Not ValidateAlphaString(aStr(i), "Father's Name " & (i + 1).ToString() & " Invalid") Then
                        Return False
                    End If
                End If
            Next

            ' Mother's names are the last of the four person-name lists.
            aStr = New String() {MainForm.MothersName31.Text, _
                MainForm.MothersName32.Text, _
                MainForm.MothersName33.Text, _
                MainForm.MothersName34.Text, _
                MainForm.MothersName35.Text, _
           MainForm.MothersName36.Text, _
MainForm.MothersName37.Text, _
MainForm.MothersName38.Text, _
MainForm.MothersName39.Text, _
MainForm.MothersName30.Text}

            For i As Integer = 0 To aStr.Length() - 1
                If aStr(i).Length() Then
                    If Not ValidateAlphaString(aStr(i), "Mother's Name " & (i + 1).ToString() & " Invalid") Then
                        Return False
                    End If
                End If
            Next

            ' School names are checked after all person names, so a bad school name is reported
            ' only when every name has passed.
            aStr = New String() {MainForm.SchoolName31.Text, _
                MainForm.SchoolName32.Text, _
                MainForm.SchoolName33.Text, _
                MainForm.SchoolName34.Text, _
                MainForm.SchoolName35.Text, _
    MainForm.SchoolName36.Text, _
    MainForm.SchoolName37.Text, _
    MainForm.SchoolName38.Text, _
    MainForm.SchoolName39.Text, _
    MainForm.SchoolName30.Text}

            For i As Integer = 0 To aStr.Length() - 1
                If aStr(i).Length() Then
                    ' School names go through ValidateAlphaNumerical, while the person-name lists
                    ' use ValidateAlphaString. A school name is therefore checked by a different
                    ' rule than a person's name.
                    If Not ValidateAlphaNumerical(aStr(i), "School Name " & (i + 1).ToString() & " Invalid") Then
                        Return False
                    End If
                End If
            Next

            ' A school contact person is a person's name, so this list goes back to
            ' ValidateAlphaString instead of the school-name rule.
            aStr = New String() {MainForm.SchoolContactPerson31.Text, _
                MainForm.SchoolContactPerson32.Text, _
                MainForm.SchoolContactPerson33.Text, _
                MainForm.SchoolContactPerson34.Text, _
                MainForm.SchoolContactPerson35.Text, _
        MainForm.SchoolContactPerson36.Text, _
        MainForm.SchoolContactPerson37.Text, _
        MainForm.SchoolContactPerson38.Text, _
        MainForm.SchoolContactPerson39.Text, _
        MainForm.SchoolContactPerson30.Text}

            For i As Integer = 0 To aStr.Length() - 1
                If aStr(i).Length() Then
                    ' A contact person in slot 6, SchoolContactPerson36 at index 5, carries the
                    ' text "School Contact Person 6 Invalid".
                    If Not ValidateAlphaString(aStr(i), "School Contact Person " & (i + 1).ToString() & " Invalid") Then
                        Return False
                    End If
                End If
            Next

            ' True means every non-empty box in all eight lists passed. A form with every box
            ' empty also returns True.
            Return True
        Catch ex As Exception
            ' Chr(13) & Chr(10) puts a carriage return and line feed between the two sentences of
            ' the message.
            MessageBox.Show("Contact Validation Resulted Error." & Chr(13) & Chr(10) & "If Problem Persists, Please Contact Manufacturer.")

            ' When an inner exception exists, only the inner exception is logged, not the wrapper
            ' around it.
            Logger.Err(If(ex.InnerException IsNot Nothing, ex.InnerException.ToString(), ex.ToString()))
            ' After a caught error, the remaining lists are not checked, and the message box has
            ' already been shown and closed before this returns.
            Return False
        End Try
    End Function

	''' <summary>
	''' Writes each form box into a numbered record field through SetRecordFieldData. The third
	''' argument is the field number that ties a box to its stored value. Changing or reusing a
	''' number moves where that value is kept. The calls are not in numeric order, and each call
	''' gives its own field number. Nothing is validated here, so call Validate first if checked
	''' values are wanted.
	''' </summary>
	Public Sub SaveData()

		' Every call below passes the same first two arguments, 2 and 1. Only the field number and
		' the box text differ from one call to the next.
		With MainForm
			' Slots 1 to 3 use fields 750 to 797 in runs of three per kind. Field = 750 + 3 × kind
			' + (slot − 1), with kind 0 for first name through kind 15 for school phone. For
			' example, FathersName32 gives 750 + 6 + 1 = 757.
			SetRecordFieldData(2, 1, 750, .FirstName31.Text)
			SetRecordFieldData(2, 1, 751, .FirstName32.Text)
			SetRecordFieldData(2, 1, 752, .FirstName33.Text)
			' Last names are kind 1, so LastName31 lands at 750 + 3 = 753.
			SetRecordFieldData(2, 1, 753, .LastName31.Text)
			SetRecordFieldData(2, 1, 754, .LastName32.Text)
			SetRecordFieldData(2, 1, 755, .LastName33.Text)
			SetRecordFieldData(2, 1, 756, .FathersName31.Text)
			SetRecordFieldData(2, 1, 757, .FathersName32.Text)
			SetRecordFieldData(2, 1, 758, .FathersName33.Text)
			SetRecordFieldData(2, 1, 759, .MothersName31.Text)
			SetRecordFieldData(2, 1, 760, .MothersName32.Text)
			SetRecordFieldData(2, 1, 761, .MothersName33.Text)
			SetRecordFieldData(2, 1, 762, .Address131.Text)
			SetRecordFieldData(2, 1, 763, .Address132.Text)
			SetRecordFieldData(2, 1, 764, .Address133.Text)
			SetRecordFieldData(2, 1, 765, .Address231.Text)
			SetRecordFieldData(2, 1, 766, .Address232.Text)
			SetRecordFieldData(2, 1, 767, .Address233.Text)
			' Cities are kind 6, so City33 gives 750 + 18 + 2 = 770.
			SetRecordFieldData(2, 1, 768, .City31.Text)
			SetRecordFieldData(2, 1, 769, .City32.Text)
			SetRecordFieldData(2, 1, 770, .City33.Text)
			SetRecordFieldData(2, 1, 771, .State31.Text)
			SetRecordFieldData(2, 1, 772, .State32.Text)
			SetRecordFieldData(2, 1, 773, .State33.Text)
			' Zip and phone boxes pass their Text here as it stands, with no formatting step
			' before the call.
			SetRecordFieldData(2, 1, 774, .Zip31.Text)
			SetRecordFieldData(2, 1, 775, .Zip32.Text)
			SetRecordFieldData(2, 1, 776, .Zip33.Text)
			SetRecordFieldData(2, 1, 777, .HomePhoneFriend31.Text)
			SetRecordFieldData(2, 1, 778, .HomePhoneFriend32.Text)
			SetRecordFieldData(2, 1, 779, .HomePhoneFriend33.Text)
			SetRecordFieldData(2, 1, 780, .MobilePhoneFriend31.Text)
			SetRecordFieldData(2, 1, 781, .MobilePhoneFriend32.Text)
			SetRecordFieldData(2, 1, 782, .MobilePhoneFriend33.Text)
			SetRecordFieldData(2, 1, 783, .HomePhoneParent31.Text)
			SetRecordFieldData(2, 1, 784, .HomePhoneParent32.Text)
			SetRecordFieldData(2, 1, 785, .HomePhoneParent33.Text)
			SetRecordFieldData(2, 1, 786, .MobilePhoneParent31.Text)
			SetRecordFieldData(2, 1, 787, .MobilePhoneParent32.Text)
			SetRecordFieldData(2, 1, 788, .MobilePhoneParent33.Text)
			' E-mails are kind 13, so slots 1 to 3 land at 750 + 39 = 789 through 791.
			SetRecordFieldData(2, 1, 789, .EmailAddress31.Text)
			SetRecordFieldData(2, 1, 790, .EmailAddress32.Text)
			SetRecordFieldData(2, 1, 791, .EmailAddress33.Text)
			SetRecordFieldData(2, 1, 792, .SchoolName31.Text)
			SetRecordFieldData(2, 1, 793, .SchoolName32.Text)
			SetRecordFieldData(2, 1, 794, .SchoolName33.Text)
			' School phones are kind 15 and end this block at 750 + 45 + 2 = 797.
			SetRecordFieldData(2, 1, 795, .SchoolPhone31.Text)
			SetRecordFieldData(2, 1, 796, .SchoolPhone32.Text)
			SetRecordFieldData(2, 1, 797, .SchoolPhone33.Text)
			' The account logins take fields 798 to 811 in pairs, user name first and password
			' second. Xanga follows at 812 and 813, just before the slot 4 and 5 fields begin at
			' 814.
			SetRecordFieldData(2, 1, 798, .AOLUserName3.Text)
			SetRecordFieldData(2, 1, 799, .AOLPassword3.Text)
			SetRecordFieldData(2, 1, 800, .YahooUserName3.Text)
			SetRecordFieldData(2, 1, 801, .YahooPassword3.Text)
			SetRecordFieldData(2, 1, 802, .MSNUserName3.Text)
			SetRecordFieldData(2, 1, 803, .MSNPassword3.Text)
			SetRecordFieldData(2, 1, 804, .HotmailUserName3.Text)
			SetRecordFieldData(2, 1, 805, .HotmailPassword3.Text)
			SetRecordFieldData(2, 1, 806, .MySpaceUserName3.Text)
			SetRecordFieldData(2, 1, 807, .MySpacePassword3.Text)
			SetRecordFieldData(2, 1, 808, .FacebookUserName3.Text)
			SetRecordFieldData(2, 1, 809, .FacebookPassword3.Text)
			SetRecordFieldData(2, 1, 810, .OtherUserName3.Text)
			SetRecordFieldData(2, 1, 811, .OtherPassword3.Text)
            SetRecordFieldData(2, 1, 812, .XangaUserName3.Text)
			SetRecordFieldData(2, 1, 813, .XangaPassword3.Text)
			' The extra Other logins, 32 to 35, use fields 851 to 858. Field number = 851 + 2 × (n
			' − 2) for the user name and one more for the password. For example, OtherPassword34
			' gives 851 + 4 + 1 = 856.
			SetRecordFieldData(2, 1, 851, .OtherUserName32.Text)
			SetRecordFieldData(2, 1, 852, .OtherPassword32.Text)
			SetRecordFieldData(2, 1, 853, .OtherUserName33.Text)
			SetRecordFieldData(2, 1, 854, .OtherPassword33.Text)
			SetRecordFieldData(2, 1, 855, .OtherUserName34.Text)
			SetRecordFieldData(2, 1, 856, .OtherPassword34.Text)
			SetRecordFieldData(2, 1, 857, .OtherUserName35.Text)
			SetRecordFieldData(2, 1, 858, .OtherPassword35.Text)
			' Slots 4 and 5 use fields 814 to 845, in pairs per kind in the same kind order as
			' slots 1 to 3. Field number = 814 + 2 × kind + (slot − 4). For example, City35 gives
			' 814 + 12 + 1 = 827.
			SetRecordFieldData(2, 1, 814, .FirstName34.Text)
			SetRecordFieldData(2, 1, 815, .FirstName35.Text)
			SetRecordFieldData(2, 1, 816, .LastName34.Text)
			SetRecordFieldData(2, 1, 817, .LastName35.Text)
			SetRecordFieldData(2, 1, 818, .FathersName34.Text)
			SetRecordFieldData(2, 1, 819, .FathersName35.Text)
			SetRecordFieldData(2, 1, 820, .MothersName34.Text)
			SetRecordFieldData(2, 1, 821, .MothersName35.Text)
			' Address boxes for slots 4 and 5 are kind 4, so Address135 gives 814 + 8 + 1 = 823.
			SetRecordFieldData(2, 1, 822, .Address134.Text)
			SetRecordFieldData(2, 1, 823, .Address135.Text)
			SetRecordFieldData(2, 1, 824, .Address234.Text)
			SetRecordFieldData(2, 1, 825, .Address235.Text)
			SetRecordFieldData(2, 1, 826, .City34.Text)
			SetRecordFieldData(2, 1, 827, .City35.Text)
			SetRecordFieldData(2, 1, 828, .State34.Text)
			SetRecordFieldData(2, 1, 829, .State35.Text)
			SetRecordFieldData(2, 1, 830, .Zip34.Text)
			SetRecordFieldData(2, 1, 831, .Zip35.Text)
			SetRecordFieldData(2, 1, 832, .HomePhoneFriend34.Text)
			SetRecordFieldData(2, 1, 833, .HomePhoneFriend35.Text)
			SetRecordFieldData(2, 1, 834, .MobilePhoneFriend34.Text)
			SetRecordFieldData(2, 1, 835, .MobilePhoneFriend35.Text)
			SetRecordFieldData(2, 1, 836, .HomePhoneParent34.Text)
			SetRecordFieldData(2, 1, 837, .HomePhoneParent35.Text)
			SetRecordFieldData(2, 1, 838, .MobilePhoneParent34.Text)
			SetRecordFieldData(2, 1, 839, .MobilePhoneParent35.Text)
			' E-mails are kind 13 in every block. Here 814 + 26 gives 840 for slot 4.
			SetRecordFieldData(2, 1, 840, .EmailAddress34.Text)
			SetRecordFieldData(2, 1, 841, .EmailAddress35.Text)
            ' School names for slots 4 and 5, kind 14, go to fields 842 and 843.
            SetRecordFieldData(2, 1, 842, .SchoolName34.Text)
			SetRecordFieldData(2, 1, 843, .SchoolName35.Text)
			SetRecordFieldData(2, 1, 844, .SchoolPhone34.Text)
			SetRecordFieldData(2, 1, 845, .SchoolPhone35.Text)


            ' Slots 6 to 10 use fields 901 to 980, in runs of five per kind. The box suffixes run
            ' 36, 37, 38, 39, 30, so suffix 30 is slot 10 and the last of each run. Field number =
            ' 901 + 5 × kind + offset, with offset 0 to 4 for suffixes 36 to 30. For example,
            ' City38 gives 901 + 30 + 2 = 933.
            SetRecordFieldData(2, 1, 901, .FirstName36.Text)
            SetRecordFieldData(2, 1, 902, .FirstName37.Text)
            SetRecordFieldData(2, 1, 903, .FirstName38.Text)
            SetRecordFieldData(2, 1, 904, .FirstName39.Text)
            SetRecordFieldData(2, 1, 905, .FirstName30.Text)

            ' Last names are kind 1, so LastName30 gives 901 + 5 + 4 = 910.
            SetRecordFieldData(2, 1, 906, .LastName36.Text)
            SetRecordFieldData(2, 1, 907, .LastName37.Text)
            SetRecordFieldData(2, 1, 908, .LastName38.Text)
            SetRecordFieldData(2, 1, 909, .LastName39.Text)
            SetRecordFieldData(2, 1, 910, .LastName30.Text)

            ' Father's names are kind 2 and use fields 911 to 915.
            SetRecordFieldData(2, 1, 911, .FathersName36.Text)
            SetRecordFieldData(2, 1, 912, .FathersName37.Text)
            SetRecordFieldData(2, 1, 913, .FathersName38.Text)
            SetRecordFieldData(2, 1, 914, .FathersName39.Text)
            SetRecordFieldData(2, 1, 915, .FathersName30.Text)

            ' Mother's names are kind 3 and use fields 916 to 920.
            SetRecordFieldData(2, 1, 916, .MothersName36.Text)
            SetRecordFieldData(2, 1, 917, .MothersName37.Text)
            SetRecordFieldData(2, 1, 918, .MothersName38.Text)
            SetRecordFieldData(2, 1, 919, .MothersName39.Text)
            SetRecordFieldData(2, 1, 920, .MothersName30.Text)

            ' First address lines are kind 4, so Address137 gives 901 + 20 + 1 = 922.
            SetRecordFieldData(2, 1, 921, .Address136.Text)
            SetRecordFieldData(2, 1, 922, .Address137.Text)
            SetRecordFieldData(2, 1, 923, .Address138.Text)
            SetRecordFieldData(2, 1, 924, .Address139.Text)
            SetRecordFieldData(2, 1, 925, .Address130.Text)

            ' Second address lines are kind 5 and use fields 926 to 930.
            SetRecordFieldData(2, 1, 926, .Address236.Text)
            SetRecordFieldData(2, 1, 927, .Address237.Text)
            SetRecordFieldData(2, 1, 928, .Address238.Text)
            SetRecordFieldData(2, 1, 929, .Address239.Text)
            SetRecordFieldData(2, 1, 930, .Address230.Text)

            SetRecordFieldData(2, 1, 931, .City36.Text)
            SetRecordFieldData(2, 1, 932, .City37.Text)
            SetRecordFieldData(2, 1, 933, .City38.Text)
            SetRecordFieldData(2, 1, 934, .City39.Text)
            SetRecordFieldData(2, 1, 935, .City30.Text)

            ' States are kind 7 and use fields 936 to 940.
            SetRecordFieldData(2, 1, 936, .State36.Text)
            SetRecordFieldData(2, 1, 937, .State37.Text)
            SetRecordFieldData(2, 1, 938, .State38.Text)
            SetRecordFieldData(2, 1, 939, .State39.Text)
            SetRecordFieldData(2, 1, 940, .State30.Text)

            ' Zips are kind 8, so Zip39 gives 901 + 40 + 3 = 944.
            SetRecordFieldData(2, 1, 941, .Zip36.Text)
            SetRecordFieldData(2, 1, 942, .Zip37.Text)
            SetRecordFieldData(2, 1, 943, .Zip38.Text)
            SetRecordFieldData(2, 1, 944, .Zip39.Text)
            SetRecordFieldData(2, 1, 945, .Zip30.Text)

            ' Friend home phones are kind 9 and use fields 946 to 950.
            SetRecordFieldData(2, 1, 946, .HomePhoneFriend36.Text)
            SetRecordFieldData(2, 1, 947, .HomePhoneFriend37.Text)
            SetRecordFieldData(2, 1, 948, .HomePhoneFriend38.Text)
            SetRecordFieldData(2, 1, 949, .HomePhoneFriend39.Text)
            SetRecordFieldData(2, 1, 950, .HomePhoneFriend30.Text)

            ' Friend mobile phones are kind 10 and use fields 951 to 955.
            SetRecordFieldData(2, 1, 951, .MobilePhoneFriend36.Text)
            SetRecordFieldData(2, 1, 952, .MobilePhoneFriend37.Text)
            SetRecordFieldData(2, 1, 953, .MobilePhoneFriend38.Text)
            SetRecordFieldData(2, 1, 954, .MobilePhoneFriend39.Text)
            SetRecordFieldData(2, 1, 955, .MobilePhoneFriend30.Text)

            ' Parent home phones are kind 11 and use fields 956 to 960.
            SetRecordFieldData(2, 1, 956, .HomePhoneParent36.Text)
            SetRecordFieldData(2, 1, 957, .HomePhoneParent37.Text)
            SetRecordFieldData(2, 1, 958, .HomePhoneParent38.Text)
            SetRecordFieldData(2, 1, 959, .HomePhoneParent39.Text)
            SetRecordFieldData(2, 1, 960, .HomePhoneParent30.Text)

            ' Parent mobile phones are kind 12, so MobilePhoneParent30 gives 901 + 60 + 4 = 965.
            SetRecordFieldData(2, 1, 961, .MobilePhoneParent36.Text)
            SetRecordFieldData(2, 1, 962, .MobilePhoneParent37.Text)
            SetRecordFieldData(2, 1, 963, .MobilePhoneParent38.Text)
            SetRecordFieldData(2, 1, 964, .MobilePhoneParent39.Text)
            SetRecordFieldData(2, 1, 965, .MobilePhoneParent30.Text)

            ' E-mails are kind 13 and use fields 966 to 970.
            SetRecordFieldData(2, 1, 966, .EmailAddress36.Text)
            SetRecordFieldData(2, 1, 967, .EmailAddress37.Text)
            SetRecordFieldData(2, 1, 968, .EmailAddress38.Text)
            SetRecordFieldData(2, 1, 969, .EmailAddress39.Text)
            SetRecordFieldData(2, 1, 970, .EmailAddress30.Text)

            ' School names are kind 14 and use fields 971 to 975.
            SetRecordFieldData(2, 1, 971, .SchoolName36.Text)
            SetRecordFieldData(2, 1, 972, .SchoolName37.Text)
            SetRecordFieldData(2, 1, 973, .SchoolName38.Text)
            SetRecordFieldData(2, 1, 974, .SchoolName39.Text)
            SetRecordFieldData(2, 1, 975, .SchoolName30.Text)

            ' School phones are kind 15, so SchoolPhone30 gives 901 + 75 + 4 = 980, the top of the
            ' block.
            SetRecordFieldData(2, 1, 976, .SchoolPhone36.Text)
            SetRecordFieldData(2, 1, 977, .SchoolPhone37.Text)
            SetRecordFieldData(2, 1, 978, .SchoolPhone38.Text)
            SetRecordFieldData(2, 1, 979, .SchoolPhone39.Text)
            SetRecordFieldData(2, 1, 980, .SchoolPhone30.Text)

            ' Parent e-mails use fields 861 to 870, which is 860 plus the slot number. Suffix 30
            ' counts as slot 10 and goes to 870.
            SetRecordFieldData(2, 1, 861, .EmailAddressParent31.Text)
            SetRecordFieldData(2, 1, 862, .EmailAddressParent32.Text)
            SetRecordFieldData(2, 1, 863, .EmailAddressParent33.Text)
            SetRecordFieldData(2, 1, 864, .EmailAddressParent34.Text)
            SetRecordFieldData(2, 1, 865, .EmailAddressParent35.Text)
            SetRecordFieldData(2, 1, 866, .EmailAddressParent36.Text)
            SetRecordFieldData(2, 1, 867, .EmailAddressParent37.Text)
            SetRecordFieldData(2, 1, 868, .EmailAddressParent38.Text)
            SetRecordFieldData(2, 1, 869, .EmailAddressParent39.Text)
            SetRecordFieldData(2, 1, 870, .EmailAddressParent30.Text)


            ' School addresses, cities and states fill fields 561 to 600 in runs of ten per kind,
            ' one field per slot, with suffix 30 last. Field = base + slot − 1, so
            ' SchoolAddress135 gives 561 + 4 = 565.
            SetRecordFieldData(2, 1, 561, .SchoolAddress131.Text)
            SetRecordFieldData(2, 1, 562, .SchoolAddress132.Text)
            SetRecordFieldData(2, 1, 563, .SchoolAddress133.Text)
            SetRecordFieldData(2, 1, 564, .SchoolAddress134.Text)
            SetRecordFieldData(2, 1, 565, .SchoolAddress135.Text)
            SetRecordFieldData(2, 1, 566, .SchoolAddress136.Text)
            SetRecordFieldData(2, 1, 567, .SchoolAddress137.Text)
            SetRecordFieldData(2, 1, 568, .SchoolAddress138.Text)
            SetRecordFieldData(2, 1, 569, .SchoolAddress139.Text)
            SetRecordFieldData(2, 1, 570, .SchoolAddress130.Text)
            ' Second school address lines start at field 571, and SchoolAddress230, as slot 10,
            ' gives 580.
            SetRecordFieldData(2, 1, 571, .SchoolAddress231.Text)
            SetRecordFieldData(2, 1, 572, .SchoolAddress232.Text)
            SetRecordFieldData(2, 1, 573, .SchoolAddress233.Text)
            SetRecordFieldData(2, 1, 574, .SchoolAddress234.Text)
            SetRecordFieldData(2, 1, 575, .SchoolAddress235.Text)
            SetRecordFieldData(2, 1, 576, .SchoolAddress236.Text)
            SetRecordFieldData(2, 1, 577, .SchoolAddress237.Text)
            SetRecordFieldData(2, 1, 578, .SchoolAddress238.Text)
            SetRecordFieldData(2, 1, 579, .SchoolAddress239.Text)
            SetRecordFieldData(2, 1, 580, .SchoolAddress230.Text)
            ' School cities start at field 581, and SchoolCity30 gives 590.
            SetRecordFieldData(2, 1, 581, .SchoolCity31.Text)
            SetRecordFieldData(2, 1, 582, .SchoolCity32.Text)
            SetRecordFieldData(2, 1, 583, .SchoolCity33.Text)
            SetRecordFieldData(2, 1, 584, .SchoolCity34.Text)
            SetRecordFieldData(2, 1, 585, .SchoolCity35.Text)
            SetRecordFieldData(2, 1, 586, .SchoolCity36.Text)
            SetRecordFieldData(2, 1, 587, .SchoolCity37.Text)
            SetRecordFieldData(2, 1, 588, .SchoolCity38.Text)
            SetRecordFieldData(2, 1, 589, .SchoolCity39.Text)
            SetRecordFieldData(2, 1, 590, .SchoolCity30.Text)
            ' School states start at field 591, and SchoolState30 gives 600.
            SetRecordFieldData(2, 1, 591, .SchoolState31.Text)
            SetRecordFieldData(2, 1, 592, .SchoolState32.Text)
            SetRecordFieldData(2, 1, 593, .SchoolState33.Text)
            SetRecordFieldData(2, 1, 594, .SchoolState34.Text)
            SetRecordFieldData(2, 1, 595, .SchoolState35.Text)
            SetRecordFieldData(2, 1, 596, .SchoolState36.Text)
            SetRecordFieldData(2, 1, 597, .SchoolState37.Text)
            SetRecordFieldData(2, 1, 598, .SchoolState38.Text)
            SetRecordFieldData(2, 1, 599, .SchoolState39.Text)
            SetRecordFieldData(2, 1, 600, .SchoolState30.Text)
            ' School zips are written last of the school kinds but take the lowest numbers, 551 to
            ' 560. For example, SchoolZip33 gives 553.
            SetRecordFieldData(2, 1, 551, .SchoolZip31.Text)
            SetRecordFieldData(2, 1, 552, .SchoolZip32.Text)
            SetRecordFieldData(2, 1, 553, .SchoolZip33.Text)
            SetRecordFieldData(2, 1, 554, .SchoolZip34.Text)
            SetRecordFieldData(2, 1, 555, .SchoolZip35.Text)
            SetRecordFieldData(2, 1, 556, .SchoolZip36.Text)
            SetRecordFieldData(2, 1, 557, .SchoolZip37.Text)
            SetRecordFieldData(2, 1, 558, .SchoolZip38.Text)
            SetRecordFieldData(2, 1, 559, .SchoolZip39.Text)
            SetRecordFieldData(2, 1, 560, .SchoolZip30.Text)

            ' Contact persons use fields 981 to 990, right after the slot 6 to 10 block ends at
            ' 980.
            SetRecordFieldData(2, 1, 981, .SchoolContactPerson31.Text)
            SetRecordFieldData(2, 1, 982, .SchoolContactPerson32.Text)
            SetRecordFieldData(2, 1, 983, .SchoolContactPerson33.Text)
            SetRecordFieldData(2, 1, 984, .SchoolContactPerson34.Text)
            SetRecordFieldData(2, 1, 985, .SchoolContactPerson35.Text)
            SetRecordFieldData(2, 1, 986, .SchoolContactPerson36.Text)
            SetRecordFieldData(2, 1, 987, .SchoolContactPerson37.Text)
            SetRecordFieldData(2, 1, 988, .SchoolContactPerson38.Text)
            SetRecordFieldData(2, 1, 989, .SchoolContactPerson39.Text)
            SetRecordFieldData(2, 1, 990, .SchoolContactPerson30.Text)
        End With
    End Sub


    ''' <summary>
    ''' Copies the public fields of this object into the matching MainForm boxes. The fields must
    ''' already hold the stored values before this is called. Nothing in this class reads the record
    ''' fields back. A field left as Nothing shows as an empty box.
    ''' </summary>
    Public Sub LoadGui()

        ' Values flow one way here, from field to box. Nothing is read from the boxes, so this
        ' object keeps its values after the call.
        With MainForm

            ' Name, address, city, state, e-mail and school-name boxes take the field as it is,
            ' while zip and phone boxes go through If(..., String.Empty).
            .FirstName31.Text = firstName31
            .FirstName32.Text = firstName32
            .FirstName33.Text = firstName33
            .LastName31.Text = lastName31
            .LastName32.Text = lastName32
            .LastName33.Text = lastName33
            .FathersName31.Text = fathersName31
            .FathersName32.Text = fathersName32
            .FathersName33.Text = fathersName33
            .MothersName31.Text = mothersName31
            .MothersName32.Text = mothersName32
            .MothersName33.Text = mothersName33
            .Address131.Text = streetAddress131
            .Address132.Text = streetAddress132
            .Address133.Text = streetAddress133
            .Address231.Text = streetAddress231
            .Address232.Text = streetAddress232
            .Address233.Text = streetAddress233
            .City31.Text = city31
            .City32.Text = city32
            .City33.Text = city33
            .State31.Text = state31
            .State32.Text = state32
            .State33.Text = state33
            ' If(zip31, String.Empty) yields zip31 unless it is Nothing, in which case the empty
            ' string is assigned.
            .Zip31.Text = If(zip31, String.Empty)
            .Zip32.Text = If(zip32, String.Empty)
            .Zip33.Text = If(zip33, String.Empty)
            .HomePhoneFriend31.Text = If(homePhoneFriend31, String.Empty)
            .HomePhoneFriend32.Text = If(homePhoneFriend32, String.Empty)
            .HomePhoneFriend33.Text = If(homePhoneFriend33, String.Empty)
            .MobilePhoneFriend31.Text = If(mobilePhoneFriend31, String.Empty)
            .MobilePhoneFriend32.Text = If(mobilePhoneFriend32, String.Empty)
            .MobilePhoneFriend33.Text = If(mobilePhoneFriend33, String.Empty)
            .HomePhoneParent31.Text = If(homePhoneParent31, String.Empty)
            .HomePhoneParent32.Text = If(homePhoneParent32, String.Empty)
            .HomePhoneParent33.Text = If(homePhoneParent33, String.Empty)
            .MobilePhoneParent31.Text = If(mobilePhoneParent31, String.Empty)
            .MobilePhoneParent32.Text = If(mobilePhoneParent32, String.Empty)
            .MobilePhoneParent33.Text = If(mobilePhoneParent33, String.Empty)
            .EmailAddress31.Text = emailAddress31
            .EmailAddress32.Text = emailAddress32
            .EmailAddress33.Text = emailAddress33
            .SchoolName31.Text = schoolName31
            .SchoolName32.Text = schoolName32
            .SchoolName33.Text = schoolName33
            .SchoolPhone31.Text = If(schoolPhone31, String.Empty)
            .SchoolPhone32.Text = If(schoolPhone32, String.Empty)
            .SchoolPhone33.Text = If(schoolPhone33, String.Empty)
            .AOLUserName3.Text = AOLUserName3
            .AOLPassword3.Text = AOLPassword3
            .YahooUserName3.Text = YahooUserName3
            .YahooPassword3.Text = YahooPassword3
            .MSNUserName3.Text = MSNUserName3
            .MSNPassword3.Text = MSNPassword3
            .HotmailUserName3.Text = HotmailUserName3
            .HotmailPassword3.Text = HotmailPassword3
            .MySpaceUserName3.Text = MySpaceUserName3
            .MySpacePassword3.Text = MySpacePassword3
            .FacebookUserName3.Text = FacebookUserName3
            .FacebookPassword3.Text = FacebookPassword3
            .OtherUserName3.Text = OtherUserName3
            .OtherPassword3.Text = OtherPassword3
            .OtherUserName32.Text = OtherUserName32
            .OtherPassword32.Text = OtherPassword32
            .OtherUserName33.Text = OtherUserName33
            .OtherPassword33.Text = OtherPassword33
            .OtherUserName34.Text = OtherUserName34
            .OtherPassword34.Text = OtherPassword34
            .OtherUserName35.Text = OtherUserName35
            .OtherPassword35.Text = OtherPassword35
            ' Xanga loads here after the extra Other logins, while SaveData writes it before them.
            ' Each assignment targets its own box, so the order between them has no effect.
            .XangaUserName3.Text = XangaUserName3
            .XangaPassword3.Text = XangaPassword3
            ' Slots 4 and 5 follow in the same kind order as slots 1 to 3, and each kind lists
            ' slot 4 before slot 5.
            .FirstName34.Text = firstName34
            .FirstName35.Text = firstName35
            .LastName34.Text = lastName34
            .LastName35.Text = lastName35
            .FathersName34.Text = fathersName34
            .FathersName35.Text = fathersName35
            .MothersName34.Text = mothersName34
            .MothersName35.Text = mothersName35
            ' The streetAddress1 fields feed the Address1 boxes, so streetAddress134 goes to
            ' Address134.
            .Address134.Text = streetAddress134
            .Address135.Text = streetAddress135
            .Address234.Text = streetAddress234
            .Address235.Text = streetAddress235
            .City34.Text = city34
            .City35.Text = city35
            .State34.Text = state34
            .State35.Text = state35
            ' Zip and phone fields for slots 4 and 5 also pass through If(..., String.Empty).
            .Zip34.Text = If(zip34, String.Empty)
            .Zip35.Text = If(zip35, String.Empty)
            .HomePhoneFriend34.Text = If(homePhoneFriend34, String.Empty)
            .HomePhoneFriend35.Text = If(homePhoneFriend35, String.Empty)
            .MobilePhoneFriend34.Text = If(mobilePhoneFriend34, String.Empty)
            .MobilePhoneFriend35.Text = If(mobilePhoneFriend35, String.Empty)
            .HomePhoneParent34.Text = If(homePhoneParent34, String.Empty)
            .HomePhoneParent35.Text = If(homePhoneParent35, String.Empty)
            .MobilePhoneParent34.Text = If(mobilePhoneParent34, String.Empty)
            .MobilePhoneParent35.Text = If(mobilePhoneParent35, String.Empty)
            .EmailAddress34.Text = emailAddress34
            .EmailAddress35.Text = emailAddress35
            .SchoolName34.Text = schoolName34
            .SchoolName35.Text = schoolName35
            .SchoolPhone34.Text = If(schoolPhone34, String.Empty)
            .SchoolPhone35.Text = If(schoolPhone35, String.Empty)

            ' Slots 6 to 10 follow the same suffix order as SaveData: 36, 37, 38, 39, then 30 for
            ' slot 10.
            .FirstName36.Text = firstName36
            .FirstName37.Text = firstName37
            .FirstName38.Text = firstName38
            .FirstName39.Text = firstName39
            .FirstName30.Text = firstName30

            .LastName36.Text = lastName36
            .LastName37.Text = lastName37
            .LastName38.Text = lastName38
            .LastName39.Text = lastName39
            .LastName30.Text = lastName30

            .FathersName36.Text = fathersName36
            .FathersName37.Text = fathersName37
            .FathersName38.Text = fathersName38
            .FathersName39.Text = fathersName39
            .FathersName30.Text = fathersName30

            .MothersName36.Text = mothersName36
            .MothersName37.Text = mothersName37
            .MothersName38.Text = mothersName38
            .MothersName39.Text = mothersName39
            .MothersName30.Text = mothersName30

            .Address136.Text = streetAddress136
            .Address137.Text = streetAddress137
            .Address138.Text = streetAddress138
            .Address139.Text = streetAddress139
            .Address130.Text = streetAddress130

            .Address236.Text = streetAddress236
            .Address237.Text = streetAddress237
            .Address238.Text = streetAddress238
            .Address239.Text = streetAddress239
            .Address230.Text = streetAddress230

            .City36.Text = city36
            .City37.Text = city37
            .City38.Text = city38
            .City39.Text = city39
            .City30.Text = city30

            .State36.Text = state36
            .State37.Text = state37
            .State38.Text = state38
            .State39.Text = state39
            .State30.Text = state30
            .State36.Text = state36
            .State37.Text = state37
            .State38.Text = state38
            .State39.Text = state39
            .State30.Text = state30

            ' Zip and phone fields for slots 6 to 10 keep the same If(..., String.Empty) pattern
            ' as the lower slots.
            .Zip36.Text = If(zip36, String.Empty)
            .Zip37.Text = If(zip37, String.Empty)
            .Zip38.Text = If(zip38, String.Empty)
            .Zip39.Text = If(zip39, String.Empty)
            .Zip30.Text = If(zip30, String.Empty)

            .HomePhoneFriend36.Text = If(homePhoneFriend36, String.Empty)
            .HomePhoneFriend37.Text = If(homePhoneFriend37, String.Empty)
            .HomePhoneFriend38.Text = If(homePhoneFriend38, String.Empty)
            .HomePhoneFriend39.Text = If(homePhoneFriend39, String.Empty)
            .HomePhoneFriend30.Text = If(homePhoneFriend30, String.Empty)


            .MobilePhoneFriend36.Text = If(mobilePhoneFriend36, String.Empty)
            .MobilePhoneFriend37.Text = If(mobilePhoneFriend37, String.Empty)
            .MobilePhoneFriend38.Text = If(mobilePhoneFriend38, String.Empty)
            .MobilePhoneFriend39.Text = If(mobilePhoneFriend39, String.Empty)
            .MobilePhoneFriend30.Text = If(mobilePhoneFriend30, String.Empty)

            .HomePhoneParent36.Text = If(homePhoneParent36, String.Empty)
            .HomePhoneParent37.Text = If(homePhoneParent37, String.Empty)
            .HomePhoneParent38.Text = If(homePhoneParent38, String.Empty)
            .HomePhoneParent39.Text = If(homePhoneParent39, String.Empty)
            .HomePhoneParent30.Text = If(homePhoneParent30, String.Empty)


            .MobilePhoneParent36.Text = If(mobilePhoneParent36, String.Empty)
            .MobilePhoneParent37.Text = If(mobilePhoneParent37, String.Empty)
            .MobilePhoneParent38.Text = If(mobilePhoneParent38, String.Empty)
            .MobilePhoneParent39.Text = If(mobilePhoneParent39, String.Empty)
            .MobilePhoneParent30.Text = If(mobilePhoneParent30, String.Empty)

            ' E-mail and school-name fields are assigned directly, as they are for slots 1 to 5.
            .EmailAddress36.Text = emailAddress36
            .EmailAddress37.Text = emailAddress37
            .EmailAddress38.Text = emailAddress38
            .EmailAddress39.Text = emailAddress39
            .EmailAddress30.Text = emailAddress30

            .SchoolName36.Text = schoolName36
            .SchoolName37.Text = schoolName37
            .SchoolName38.Text = schoolName38
            .SchoolName39.Text = schoolName39
            .SchoolName30.Text = schoolName30

            .SchoolPhone36.Text = If(schoolPhone36, String.Empty)
            .SchoolPhone37.Text = If(schoolPhone37, String.Empty)
            .SchoolPhone38.Text = If(schoolPhone38, String.Empty)
            .SchoolPhone39.Text = If(schoolPhone39, String.Empty)
            .SchoolPhone30.Text = If(schoolPhone30, String.Empty)
        End With

    End Sub

    ''' <summary>
    ''' Empties the MainForm boxes only. The public fields of this object keep their values, so a
    ''' later LoadGui brings the stored contacts back. Setting Text to Nothing leaves an empty
    ''' string in each box, so Validate sees the box as empty and skips it.
    ''' </summary>
    Public Sub ClearGui()

        ' No SetRecordFieldData call is made here, so the saved record keeps its values until
        ' SaveData runs again.
        With MainForm

            ' Name, address, city, state, e-mail and school-name boxes are set to Nothing, while
            ' zip and phone boxes get String.Empty. This is the same split that LoadGui makes with
            ' If.
            .FirstName31.Text = Nothing
            .FirstName32.Text = Nothing
            .FirstName33.Text = Nothing
            .LastName31.Text = Nothing
            .LastName32.Text = Nothing
            .LastName33.Text = Nothing
            .FathersName31.Text = Nothing
            .FathersName32.Text = Nothing
            .FathersName33.Text = Nothing
            .MothersName31.Text = Nothing
            .MothersName32.Text = Nothing
            .MothersName33.Text = Nothing
            .Address131.Text = Nothing
            .Address132.Text = Nothing
            .Address133.Text = Nothing
            .Address231.Text = Nothing
            .Address232.Text = Nothing
            .Address233.Text = Nothing
            .City31.Text = Nothing
            .City32.Text = Nothing
            .City33.Text = Nothing
            .State31.Text = Nothing
            .State32.Text = Nothing
            .State33.Text = Nothing
            .Zip31.Text = String.Empty
            .Zip32.Text = String.Empty
            .Zip33.Text = String.Empty
            .HomePhoneFriend31.Text = String.Empty
            .HomePhoneFriend32.Text = String.Empty
            .HomePhoneFriend33.Text = String.Empty
            .MobilePhoneFriend31.Text = String.Empty
            .MobilePhoneFriend32.Text = String.Empty
            .MobilePhoneFriend33.Text = String.Empty
            .HomePhoneParent31.Text = String.Empty
            .HomePhoneParent32.Text = String.Empty
            .HomePhoneParent33.Text = String.Empty
            .MobilePhoneParent31.Text = String.Empty
            .MobilePhoneParent32.Text = String.Empty
            .MobilePhoneParent33.Text = String.Empty
            .EmailAddress31.Text = Nothing
            .EmailAddress32.Text = Nothing
            .EmailAddress33.Text = Nothing
            .SchoolName31.Text = Nothing
            .SchoolName32.Text = Nothing
            .SchoolName33.Text = Nothing
            .SchoolPhone31.Text = String.Empty
            .SchoolPhone32.Text = String.Empty
            .SchoolPhone33.Text = String.Empty
            ' The whole login set is cleared, including the extra Other logins 32 to 35 and Xanga.
            .AOLUserName3.Text = Nothing
            .AOLPassword3.Text = Nothing
            .YahooUserName3.Text = Nothing
            .YahooPassword3.Text = Nothing
            .MSNUserName3.Text = Nothing
            .MSNPassword3.Text = Nothing
            .HotmailUserName3.Text = Nothing
            .HotmailPassword3.Text = Nothing
            .MySpaceUserName3.Text = Nothing
            .MySpacePassword3.Text = Nothing
            .FacebookUserName3.Text = Nothing
            .FacebookPassword3.Text = Nothing
            .OtherUserName3.Text = Nothing
            .OtherPassword3.Text = Nothing
            .OtherUserName32.Text = Nothing
            .OtherPassword32.Text = Nothing
            .OtherUserName33.Text = Nothing
            .OtherPassword33.Text = Nothing
            .OtherUserName34.Text = Nothing
            .OtherPassword34.Text = Nothing
            .OtherUserName35.Text = Nothing
            .OtherPassword35.Text = Nothing
            .XangaUserName3.Text = Nothing
            .XangaPassword3.Text = Nothing
            ' Slots 4 and 5 are cleared in the same order that LoadGui fills them.
            .FirstName34.Text = Nothing
            .FirstName35.Text = Nothing
            .LastName34.Text = Nothing
            .LastName35.Text = Nothing
            .FathersName34.Text = Nothing
            .FathersName35.Text = Nothing
            .MothersName34.Text = Nothing
            .MothersName35.Text = Nothing
            .Address134.Text = Nothing
            .Address135.Text = Nothing
            .Address234.Text = Nothing
            .Address235.Text = Nothing
            .City34.Text = Nothing
            .City35.Text = Nothing
            .State34.Text = Nothing
            .State35.Text = Nothing
            ' Zip and phone boxes for slots 4 and 5 get String.Empty, like those of slots 1 to 3.
            .Zip34.Text = String.Empty
            .Zip35.Text = String.Empty
            .HomePhoneFriend34.Text = String.Empty
            .HomePhoneFriend35.Text = String.Empty
            .MobilePhoneFriend34.Text = String.Empty
            .MobilePhoneFriend35.Text = String.Empty
            .HomePhoneParent34.Text = String.Empty
            .HomePhoneParent35.Text = String.Empty
            .MobilePhoneParent34.Text = String.Empty
            .MobilePhoneParent35.Text = String.Empty
            .EmailAddress34.Text = Nothing
            .EmailAddress35.Text = Nothing
            .SchoolName34.Text = Nothing
            .SchoolName35.Text = Nothing
            .SchoolPhone34.Text = String.Empty


            .SchoolPhone35.Text = String.Empty

            ' Clears slots 6 to 10, with suffix 30 as slot 10, in the same groups as LoadGui.
            .FirstName36.Text = Nothing
            .FirstName37.Text = Nothing
            .FirstName38.Text = Nothing
            .FirstName39.Text = Nothing
            .FirstName30.Text = Nothing

            .LastName36.Text = Nothing
            .LastName37.Text = Nothing
            .LastName38.Text = Nothing
            .LastName39.Text = Nothing
            .LastName30.Text = Nothing

            .FathersName36.Text = Nothing
            .FathersName37.Text = Nothing
            .FathersName38.Text = Nothing
            .FathersName39.Text = Nothing
            .FathersName30.Text = Nothing

            .MothersName36.Text = Nothing
            .MothersName37.Text = Nothing
            .MothersName38.Text = Nothing
            .MothersName39.Text = Nothing
            .MothersName30.Text = Nothing

            .Address136.Text = Nothing
            .Address137.Text = Nothing
            .Address138.Text = Nothing
            .Address139.Text = Nothing
            .Address130.Text = Nothing

            .Address236.Text = Nothing
            .Address237.Text = Nothing
            .Address238.Text = Nothing
            .Address239.Text = Nothing
            .Address230.Text = Nothing

            .City36.Text = Nothing
            .City37.Text = Nothing
            .City38.Text = Nothing
            .City39.Text = Nothing
            .City30.Text = Nothing

            .State36.Text = Nothing
            .State37.Text = Nothing
            .State38.Text = Nothing
            .State39.Text = Nothing
            .State30.Text = Nothing
            .State36.Text = Nothing
            .State37.Text = Nothing
            .State38.Text = Nothing
            .State39.Text = Nothing
            .State30.Text = Nothing

            ' Zips and phones for slots 6 to 10 are cleared with String.Empty.
            .Zip36.Text = String.Empty
            .Zip37.Text = String.Empty
            .Zip38.Text = String.Empty
            .Zip39.Text = String.Empty
            .Zip30.Text = String.Empty

            .HomePhoneFriend36.Text = String.Empty
            .HomePhoneFriend37.Text = String.Empty
            .HomePhoneFriend38.Text = String.Empty
            .HomePhoneFriend39.Text = String.Empty
            .HomePhoneFriend30.Text = String.Empty

            .MobilePhoneFriend36.Text = String.Empty
            .MobilePhoneFriend37.Text = String.Empty
            .MobilePhoneFriend38.Text = String.Empty
            .MobilePhoneFriend39.Text = String.Empty
            .MobilePhoneFriend30.Text = String.Empty

            .HomePhoneParent36.Text = String.Empty
            .HomePhoneParent37.Text = String.Empty
            .HomePhoneParent38.Text = String.Empty
            .HomePhoneParent39.Text = String.Empty
            .HomePhoneParent30.Text = String.Empty

            .MobilePhoneParent36.Text = String.Empty
            .MobilePhoneParent37.Text = String.Empty
            .MobilePhoneParent38.Text = String.Empty
            .MobilePhoneParent39.Text = String.Empty
            .MobilePhoneParent30.Text = String.Empty

            ' EmailAddress30 is slot 10, so clearing it empties the tenth entry of the friend
            ' e-mail list in Validate.
            .EmailAddress36.Text = Nothing
            .EmailAddress37.Text = Nothing
            .EmailAddress38.Text = Nothing
            .EmailAddress39.Text = Nothing
            .EmailAddress30.Text = Nothing

            .SchoolName36.Text = Nothing
            .SchoolName37.Text = Nothing
            .SchoolName38.Text = Nothing
            .SchoolName39.Text = Nothing
            .SchoolName30.Text = Nothing

            ' School phones are the last boxes cleared. Because SaveData reads the boxes, running
            ' it after this writes empty text for every box cleared here.
            .SchoolPhone36.Text = String.Empty
            .SchoolPhone37.Text = String.Empty
            .SchoolPhone38.Text = String.Empty
            .SchoolPhone39.Text = String.Empty
            .SchoolPhone30.Text = String.Empty


        End With

    End Sub
End Class
