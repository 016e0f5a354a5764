Imports System.IO
Imports BriviRio.FileUtils
Imports BriviRio.ValidationUtils

''' <summary>
''' The child record's life on the form: New, Open, Close, the sample record, photos, fingerprints
''' and the wizard buttons. The record itself is kept by FileUtils; the tabs are filled and read by
''' the ChildInfo* classes, ChildThirdPartyContacts and MedicalInformation.
''' </summary>
Partial Public Class MainForm

    ''' <summary>
    ''' Started by AddPhoto after each picked picture, so the idle work runs once the pick and the
    ''' temp JPEG copy are done, not while the dialog is still up.
    ''' </summary>
    Friend WithEvents LoadPhotoIdleTimer As System.Windows.Forms.Timer

#Region "Temp folder and medical files"

    ''' <summary>
    ''' The program's temp folder, with the record's image folder below it. The folder constants
    ''' end in a backslash; the path is given with the platform's own separator so that GDI+ image
    ''' code opens the same files the managed file calls write.
    ''' </summary>
    Public Function getTmpPath() As String
        ' CreateDirectory builds every missing folder on the way and does nothing when the folder
        ' already exists. Creating the image folder below the temp folder therefore also creates
        ' the temp folder this method returns, so callers can use it for its side effect alone,
        ' before any file is written.
        Directory.CreateDirectory(EFTTmpPath())
        ' On Windows the separator already is a backslash, so the path comes back unchanged there.
        ' The trailing separator from the constant is kept, which is why callers can append a file
        ' name straight to it.
        Return sTmpPath.Replace("\", Path.DirectorySeparatorChar)
    End Function

    Private Function EFTTmpPath() As String
        ' Gives no guarantee that the folder exists; callers run getTmpPath first, as New_Click
        ' and OpenEFTFile do, so that the folder is created before FileUtils writes into it.
        Return sTmpEFTPath.Replace("\", Path.DirectorySeparatorChar)
    End Function

    ''' <summary>
    ''' The medical XML kept beside the open .eft (same name, .xml). Nothing while no file is named.
    ''' </summary>
    Public Function MedicalInformationXMLFilename() As String
        ' Follows sOpenedFile, which OpenEFTFile sets only after the file has opened, so a new
        ' unsaved record has no medical XML path. For example, an open file named C:\kids\anna.eft
        ' gives C:\kids\anna.xml.
        Return Path.ChangeExtension(sOpenedFile, ".xml")
    End Function

    ''' <summary>
    ''' The printed medical page, in the temp folder beside the printout that links to it.
    ''' </summary>
    Public Function MedicalInformationHTMLFilename() As String
        ' The temp path already ends in a separator, so the name is appended directly: anna.eft
        ' becomes anna_medical.html in the temp folder. With no file named, the name part is empty
        ' and the result is just _medical.html.
        Return getTmpPath() & Path.GetFileNameWithoutExtension(sOpenedFile) & "_medical.html"
    End Function

#End Region

#Region "New, Open, Close"

    ''' <summary>
    ''' Starts a new record in the temp folder on the tab NewStartOption names.
    ''' </summary>
    Public Sub New_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnNewChild.Click, btnNewChild_new.Click, NewToolStripMenuItem.Click, ToolStripButton1.Click, ToolStripMenuItem1.Click
        ' Clears every tab and releases any record still open, so the new record never inherits
        ' photos, flags or medical data from the last one.
        ClosedEftApplicationState()

        Dim stat As Integer = 0
        ' Called only to create the temp folders before CreateNewEFT writes the new record into
        ' the image folder.
        getTmpPath()
        FileUtils.CreateNewEFT(stat, EFTTmpPath())

        ' ClosedEftApplicationState left this Nothing, so a new record needs its own empty medical
        ' object before the Medical tab is used.
        childMedicalInformation = New MedicalInformation
        HideWelcomeScreen()
        TabControl1.SelectedIndex = NewStartOption
        ' The start tab is used once. Setting it back to 0 makes the next New open the first tab
        ' unless something sets NewStartOption again.
        NewStartOption = 0
        ' A new record counts as open, for example for the import guard, but as not yet saved.
        isEftFileOpen = True
        isEftRecentlySaved = False
    End Sub

    ''' <summary>
    ''' Opens file and fills every tab from it; progress is the window shown meanwhile.
    ''' </summary>
    Public Sub OpenEFTFile(ByVal file As String, ByVal progress As Object)
        ' Same reset as for New. A failed open therefore leaves the cleared tabs and the welcome
        ' panel, not the previous record.
        ClosedEftApplicationState()

        Dim stat As Integer = 0
        Dim size As Integer = 0
        Dim numRecords As Integer = 0
        ' A thrown error is turned into status 1, so it takes the same cleanup path as a status
        ' OpenEFT reports itself.
        Try
            getTmpPath()
            FileUtils.OpenEFT(stat, file, EFTTmpPath(), size, numRecords)
        Catch ex As Exception
            FileUtils.log("Unable to open " + file, ex)
            stat = 1
        End Try
        If stat <> 0 Then
            ' Releases anything OpenEFT may have left half open before the message, so the next
            ' New or Open starts from a closed state.
            FileUtils.CloseEFT()
            ErrBox("The file " + file + " could not be opened.")
            Return
        End If
        ' Set only after a successful open. Both medical file names derive from it, so it must be
        ' set before the medical XML is looked up below.
        sOpenedFile = file

        ' Each getter fills its member by reference, and only after all of them have run does
        ' LoadGui copy the members into the Identity controls. Adding a field needs both a getter
        ' call here and its place in LoadGui.
        childInfoData = New ChildInfoIdentity
        With childInfoData
            FileUtils.GetFirstName(.firstName)
            FileUtils.GetMiddleInitial(.middleInitial)
            FileUtils.GetLastName(.lastName)
            FileUtils.GetNickName(.nickName)
            FileUtils.GetHomePhone(.homePhone)
            FileUtils.GetChildAddress1(.address1)
            FileUtils.GetChildAddress2(.address2)
            FileUtils.GetChildCity(.city)
            FileUtils.GetChildState(.state)
            FileUtils.GetChildZip(.zip)
            FileUtils.GetDOB(.dateOfBirth)
            FileUtils.GetParentName1(.parentsName1)
            FileUtils.GetParentName2(.parentsName2)
            FileUtils.GetParentPhone(.parentsPhone)
            FileUtils.GetParentAddress1(.parentsAddress1)
            FileUtils.GetParentAddress2(.parentsAddress2)
            FileUtils.GetParentCity(.parentsCity)
            FileUtils.GetParentState(.parentsState)
            FileUtils.GetParentZip(.parentsZip)
            FileUtils.GetNewEmail(._newEmail)
            FileUtils.GetNewMobilePhone(._newMobilePhone)
            FileUtils.GetNewWebsite(._newWebsite)
            FileUtils.GetNewSchoolName(._newSchoolName)
            FileUtils.GetNewSchoolPhone(._newSchoolPhone)
            FileUtils.GetNewSchoolEmail(._newSchoolEmail)
            FileUtils.GetNewParentHomePhone1(._newParentHomePhone1)
            FileUtils.GetNewParentHomePhone2(._newParentHomePhone2)
            FileUtils.GetNewParentWorkPhone1(._newParentWorkPhone1)
            FileUtils.GetNewParentWorkPhone2(._newParentWorkPhone2)
            FileUtils.GetNewParentMobilePhone1(._newParentMobilePhone1)
            FileUtils.GetNewParentMobilePhone2(._newParentMobilePhone2)
            FileUtils.GetNewParentEmailHome(._newParentEmailHome)
            FileUtils.GetNewParentEmailWork(._newParentEmailWork)
            FileUtils.GetNewParentEmailAlt(._newParentEmailAlt)
            FileUtils.GetParent2Name1(._parents2Name1)
            FileUtils.GetParent2Name2(._parents2Name2)
            FileUtils.GetParent2Phone(._parents2Phone)
            FileUtils.GetParent2Address1(._parents2Address1)
            FileUtils.GetParent2Address2(._parents2Address2)
            FileUtils.GetParent2City(._parents2City)
            FileUtils.GetParent2State(._parents2State)
            FileUtils.GetParent2Zip(._parents2Zip)
            FileUtils.GetNewParent2HomePhone1(._newParent2HomePhone1)
            FileUtils.GetNewParent2HomePhone2(._newParent2HomePhone2)
            FileUtils.GetNewParent2WorkPhone1(._newParent2WorkPhone1)
            FileUtils.GetNewParent2WorkPhone2(._newParent2WorkPhone2)
            FileUtils.GetNewParent2MobilePhone1(._newParent2MobilePhone1)
            FileUtils.GetNewParent2MobilePhone2(._newParent2MobilePhone2)
            FileUtils.GetNewParent2EmailHome(._newParent2EmailHome)
            FileUtils.GetNewParent2EmailWork(._newParent2EmailWork)
            FileUtils.GetNewParent2EmailAlt(._newParent2EmailAlt)
        End With
        childInfoData.LoadGui()

        childDescriptionData = New ChildInfoDescription
        ' Description reads its own fields from the record inside LoadGui, so unlike Identity
        ' nothing is filled here first.
        childDescriptionData.LoadGui()

        childThirdPartyContacts = New ChildThirdPartyContacts
        With childThirdPartyContacts
            ' Each call fills one member from the numbered record field. The numbers run 750 to
            ' 813 for the first contacts and accounts, 851 to 858 for the extra Other accounts,
            ' 814 to 845 for contacts 4 and 5, and 901 to 980 for contacts 6 to 9 and the tenth,
            ' whose members end in 0. A number must stay paired with the same member wherever the
            ' record is written, or values show up in the wrong box on the next open.
            GetRecordFieldData(2, 1, 750, .firstName31)
            GetRecordFieldData(2, 1, 751, .firstName32)
            GetRecordFieldData(2, 1, 752, .firstName33)
            GetRecordFieldData(2, 1, 753, .lastName31)
            GetRecordFieldData(2, 1, 754, .lastName32)
            GetRecordFieldData(2, 1, 755, .lastName33)
            GetRecordFieldData(2, 1, 756, .fathersName31)
            GetRecordFieldData(2, 1, 757, .fathersName32)
            GetRecordFieldData(2, 1, 758, .fathersName33)
            GetRecordFieldData(2, 1, 759, .mothersName31)
            GetRecordFieldData(2, 1, 760, .mothersName32)
            GetRecordFieldData(2, 1, 761, .mothersName33)
            GetRecordFieldData(2, 1, 762, .streetAddress131)
            GetRecordFieldData(2, 1, 763, .streetAddress132)
            GetRecordFieldData(2, 1, 764, .streetAddress133)
            GetRecordFieldData(2, 1, 765, .streetAddress231)
            GetRecordFieldData(2, 1, 766, .streetAddress232)
            GetRecordFieldData(2, 1, 767, .streetAddress233)
            GetRecordFieldData(2, 1, 768, .city31)
            GetRecordFieldData(2, 1, 769, .city32)
            GetRecordFieldData(2, 1, 770, .city33)
            GetRecordFieldData(2, 1, 771, .state31)
            GetRecordFieldData(2, 1, 772, .state32)
            GetRecordFieldData(2, 1, 773, .state33)
            GetRecordFieldData(2, 1, 774, .zip31)
            GetRecordFieldData(2, 1, 775, .zip32)
            GetRecordFieldData(2, 1, 776, .zip33)
            GetRecordFieldData(2, 1, 777, .homePhoneFriend31)
            GetRecordFieldData(2, 1, 778, .homePhoneFriend32)
            GetRecordFieldData(2, 1, 779, .homePhoneFriend33)
            GetRecordFieldData(2, 1, 780, .mobilePhoneFriend31)
            GetRecordFieldData(2, 1, 781, .mobilePhoneFriend32)
            GetRecordFieldData(2, 1, 782, .mobilePhoneFriend33)
            GetRecordFieldData(2, 1, 783, .homePhoneParent31)
            GetRecordFieldData(2, 1, 784, .homePhoneParent32)
            GetRecordFieldData(2, 1, 785, .homePhoneParent33)
            GetRecordFieldData(2, 1, 786, .mobilePhoneParent31)
            GetRecordFieldData(2, 1, 787, .mobilePhoneParent32)
            GetRecordFieldData(2, 1, 788, .mobilePhoneParent33)
            GetRecordFieldData(2, 1, 789, .emailAddress31)
            GetRecordFieldData(2, 1, 790, .emailAddress32)
            GetRecordFieldData(2, 1, 791, .emailAddress33)
            GetRecordFieldData(2, 1, 792, .schoolName31)
            GetRecordFieldData(2, 1, 793, .schoolName32)
            GetRecordFieldData(2, 1, 794, .schoolName33)
            GetRecordFieldData(2, 1, 795, .schoolPhone31)
            GetRecordFieldData(2, 1, 796, .schoolPhone32)
            GetRecordFieldData(2, 1, 797, .schoolPhone33)
            GetRecordFieldData(2, 1, 798, .AOLUserName3)
            GetRecordFieldData(2, 1, 799, .AOLPassword3)
            GetRecordFieldData(2, 1, 800, .YahooUserName3)
            GetRecordFieldData(2, 1, 801, .YahooPassword3)
            GetRecordFieldData(2, 1, 802, .MSNUserName3)
            GetRecordFieldData(2, 1, 803, .MSNPassword3)
            GetRecordFieldData(2, 1, 804, .HotmailUserName3)
            GetRecordFieldData(2, 1, 805, .HotmailPassword3)
            GetRecordFieldData(2, 1, 806, .MySpaceUserName3)
            GetRecordFieldData(2, 1, 807, .MySpacePassword3)
            GetRecordFieldData(2, 1, 808, .FacebookUserName3)
            GetRecordFieldData(2, 1, 809, .FacebookPassword3)
            GetRecordFieldData(2, 1, 810, .OtherUserName3)
            GetRecordFieldData(2, 1, 811, .OtherPassword3)
            GetRecordFieldData(2, 1, 812, .XangaUserName3)
            GetRecordFieldData(2, 1, 813, .XangaPassword3)
            GetRecordFieldData(2, 1, 851, .OtherUserName32)
            GetRecordFieldData(2, 1, 852, .OtherPassword32)
            GetRecordFieldData(2, 1, 853, .OtherUserName33)
            GetRecordFieldData(2, 1, 854, .OtherPassword33)
            GetRecordFieldData(2, 1, 855, .OtherUserName34)
            GetRecordFieldData(2, 1, 856, .OtherPassword34)
            GetRecordFieldData(2, 1, 857, .OtherUserName35)
            GetRecordFieldData(2, 1, 858, .OtherPassword35)
            GetRecordFieldData(2, 1, 814, .firstName34)
            GetRecordFieldData(2, 1, 815, .firstName35)
            GetRecordFieldData(2, 1, 816, .lastName34)
            GetRecordFieldData(2, 1, 817, .lastName35)
            GetRecordFieldData(2, 1, 818, .fathersName34)
            GetRecordFieldData(2, 1, 819, .fathersName35)
            GetRecordFieldData(2, 1, 820, .mothersName34)
            GetRecordFieldData(2, 1, 821, .mothersName35)
            GetRecordFieldData(2, 1, 822, .streetAddress134)
            GetRecordFieldData(2, 1, 823, .streetAddress135)
            GetRecordFieldData(2, 1, 824, .streetAddress234)
            GetRecordFieldData(2, 1, 825, .streetAddress235)
            GetRecordFieldData(2, 1, 826, .city34)
            GetRecordFieldData(2, 1, 827, .city35)
            GetRecordFieldData(2, 1, 828, .state34)
            GetRecordFieldData(2, 1, 829, .state35)
            GetRecordFieldData(2, 1, 830, .zip34)
            GetRecordFieldData(2, 1, 831, .zip35)
            GetRecordFieldData(2, 1, 832, .homePhoneFriend34)
            GetRecordFieldData(2, 1, 833, .homePhoneFriend35)
            GetRecordFieldData(2, 1, 834, .mobilePhoneFriend34)
            GetRecordFieldData(2, 1, 835, .mobilePhoneFriend35)
            GetRecordFieldData(2, 1, 836, .homePhoneParent34)
            GetRecordFieldData(2, 1, 837, .homePhoneParent35)
            GetRecordFieldData(2, 1, 838, .mobilePhoneParent34)
            GetRecordFieldData(2, 1, 839, .mobilePhoneParent35)
            GetRecordFieldData(2, 1, 840, .emailAddress34)
            GetRecordFieldData(2, 1, 841, .emailAddress35)
            GetRecordFieldData(2, 1, 842, .schoolName34)
            GetRecordFieldData(2, 1, 843, .schoolName35)
            GetRecordFieldData(2, 1, 844, .schoolPhone34)
            GetRecordFieldData(2, 1, 845, .schoolPhone35)
            GetRecordFieldData(2, 1, 901, .firstName36)
            GetRecordFieldData(2, 1, 902, .firstName37)
            GetRecordFieldData(2, 1, 903, .firstName38)
            GetRecordFieldData(2, 1, 904, .firstName39)
            GetRecordFieldData(2, 1, 905, .firstName30)
            GetRecordFieldData(2, 1, 906, .lastName36)
            GetRecordFieldData(2, 1, 907, .lastName37)
            GetRecordFieldData(2, 1, 908, .lastName38)
            GetRecordFieldData(2, 1, 909, .lastName39)
            GetRecordFieldData(2, 1, 910, .lastName30)
            GetRecordFieldData(2, 1, 911, .fathersName36)
            GetRecordFieldData(2, 1, 912, .fathersName37)
            GetRecordFieldData(2, 1, 913, .fathersName38)
            GetRecordFieldData(2, 1, 914, .fathersName39)
            GetRecordFieldData(2, 1, 915, .fathersName30)
            GetRecordFieldData(2, 1, 916, .mothersName36)
            GetRecordFieldData(2, 1, 917, .mothersName37)
            GetRecordFieldData(2, 1, 918, .mothersName38)
            GetRecordFieldData(2, 1, 919, .mothersName39)
            GetRecordFieldData(2, 1, 920, .mothersName30)
            GetRecordFieldData(2, 1, 921, .streetAddress136)
            GetRecordFieldData(2, 1, 922, .streetAddress137)
            GetRecordFieldData(2, 1, 923, .streetAddress138)
            GetRecordFieldData(2, 1, 924, .streetAddress139)
            GetRecordFieldData(2, 1, 925, .streetAddress130)
            GetRecordFieldData(2, 1, 926, .streetAddress236)
            GetRecordFieldData(2, 1, 927, .streetAddress237)
            GetRecordFieldData(2, 1, 928, .streetAddress238)
            GetRecordFieldData(2, 1, 929, .streetAddress239)
            GetRecordFieldData(2, 1, 930, .streetAddress230)
            GetRecordFieldData(2, 1, 931, .city36)
            GetRecordFieldData(2, 1, 932, .city37)
            GetRecordFieldData(2, 1, 933, .city38)
            GetRecordFieldData(2, 1, 934, .city39)
            GetRecordFieldData(2, 1, 935, .city30)
            GetRecordFieldData(2, 1, 936, .state36)
            GetRecordFieldData(2, 1, 937, .state37)
            GetRecordFieldData(2, 1, 938, .state38)
            GetRecordFieldData(2, 1, 939, .state39)
            GetRecordFieldData(2, 1, 940, .state30)
            GetRecordFieldData(2, 1, 941, .zip36)
            GetRecordFieldData(2, 1, 942, .zip37)
            GetRecordFieldData(2, 1, 943, .zip38)
            GetRecordFieldData(2, 1, 944, .zip39)
            GetRecordFieldData(2, 1, 945, .zip30)
            GetRecordFieldData(2, 1, 946, .homePhoneFriend36)
            GetRecordFieldData(2, 1, 947, .homePhoneFriend37)
            GetRecordFieldData(2, 1, 948, .homePhoneFriend38)
            GetRecordFieldData(2, 1, 949, .homePhoneFriend39)
            GetRecordFieldData(2, 1, 950, .homePhoneFriend30)
            GetRecordFieldData(2, 1, 951, .mobilePhoneFriend36)
            GetRecordFieldData(2, 1, 952, .mobilePhoneFriend37)
            GetRecordFieldData(2, 1, 953, .mobilePhoneFriend38)
            GetRecordFieldData(2, 1, 954, .mobilePhoneFriend39)
            GetRecordFieldData(2, 1, 955, .mobilePhoneFriend30)
            GetRecordFieldData(2, 1, 956, .homePhoneParent36)
            GetRecordFieldData(2, 1, 957, .homePhoneParent37)
            GetRecordFieldData(2, 1, 958, .homePhoneParent38)
            GetRecordFieldData(2, 1, 959, .homePhoneParent39)
            GetRecordFieldData(2, 1, 960, .homePhoneParent30)
            GetRecordFieldData(2, 1, 961, .mobilePhoneParent36)
            GetRecordFieldData(2, 1, 962, .mobilePhoneParent37)
            GetRecordFieldData(2, 1, 963, .mobilePhoneParent38)
            GetRecordFieldData(2, 1, 964, .mobilePhoneParent39)
            GetRecordFieldData(2, 1, 965, .mobilePhoneParent30)
            GetRecordFieldData(2, 1, 966, .emailAddress36)
            GetRecordFieldData(2, 1, 967, .emailAddress37)
            GetRecordFieldData(2, 1, 968, .emailAddress38)
            GetRecordFieldData(2, 1, 969, .emailAddress39)
            GetRecordFieldData(2, 1, 970, .emailAddress30)
            GetRecordFieldData(2, 1, 971, .schoolName36)
            GetRecordFieldData(2, 1, 972, .schoolName37)
            GetRecordFieldData(2, 1, 973, .schoolName38)
            GetRecordFieldData(2, 1, 974, .schoolName39)
            GetRecordFieldData(2, 1, 975, .schoolName30)
            GetRecordFieldData(2, 1, 976, .schoolPhone36)
            GetRecordFieldData(2, 1, 977, .schoolPhone37)
            GetRecordFieldData(2, 1, 978, .schoolPhone38)
            GetRecordFieldData(2, 1, 979, .schoolPhone39)
            GetRecordFieldData(2, 1, 980, .schoolPhone30)
        End With
        ' LoadGui runs after every member is filled, so the contact controls show the whole record
        ' at once.
        childThirdPartyContacts.LoadGui()

        ' A photo kept in the record stays set, so the next save writes it back.
        FileUtils.GetType10RecordImage(image1File, Constants.C_FACE)
        ' Each call puts in the slot's variable the name of a file holding the record's image for
        ' that slot, or an empty name when the record has none.
        FileUtils.GetType10RecordImage(image2File, Constants.C_RIGHT)
        FileUtils.GetType10RecordImage(image3File, Constants.C_LEFT)
        FileUtils.GetType10RecordImage(image4File, Constants.C_MARK1)
        FileUtils.GetType10RecordImage(image5File, Constants.C_MARK2)
        FileUtils.GetType10RecordImage(image6File, Constants.C_BACK)
        ' Comparing with String.Empty in VB also treats Nothing as empty, so a slot the getter
        ' left unset counts as not set. A slot read from the record stays flagged, and a save
        ' without changes still writes the photo back.
        image1Set = image1File <> String.Empty
        image2Set = image2File <> String.Empty
        image3Set = image3File <> String.Empty
        image4Set = image4File <> String.Empty
        image5Set = image5File <> String.Empty
        image6Set = image6File <> String.Empty
        ' The slot pictures are read into memory from those files. A missing file gives Nothing,
        ' and LoadGui then shows that slot as empty.
        childPhotoData = New ChildInfoPhoto
        With childPhotoData
            .photo1 = ImageFromFile(image1File)
            .photo2 = ImageFromFile(image2File)
            .photo3 = ImageFromFile(image3File)
            .photo4 = ImageFromFile(image4File)
            .photo5 = ImageFromFile(image5File)
            .photo6 = ImageFromFile(image6File)
        End With
        childPhotoData.LoadGui()

        ' Prints are loaded through the same helper the fingerprint import uses, so both paths
        ' show the prints the same way.
        LoadFingerprints()

        ' Without an XML beside the file, the record opens with an empty medical object rather
        ' than the last record's data. This relies on sOpenedFile having been set above.
        childMedicalInformation = New MedicalInformation
        If System.IO.File.Exists(MedicalInformationXMLFilename) Then
            childMedicalInformation.Load(MedicalInformationXMLFilename)
        End If

        ' The status bar shows the full path of the open file until ClosedEftApplicationState
        ' clears it.
        ToolStripStatusLabel1.Text = file
        HideWelcomeScreen()
        TabControl1.SelectedIndex = 0
        isEftFileOpen = True
    End Sub

    ''' <summary>
    ''' Clears every tab, closes the record and brings the welcome panel back.
    ''' </summary>
    Public Sub ClosedEftApplicationState() Handles CloseToolStripMenuItem.Click
        ' The method also handles the Close menu item, as VB lets a handler leave out the event's
        ' parameters. Throwaway instances are enough here, since ClearGui works on the MainForm
        ' controls rather than on the instance's own fields.
        Call New ChildInfoIdentity().ClearGui()
        Call New ChildInfoDescription().ClearGui()
        Call New ChildInfoPhoto().ClearGui()
        Call New ChildInfoFingerprints().ClearGui()
        Call New ChildThirdPartyContacts().ClearGui()
        ' Makes sure there is an object to call ClearGui on, even when no record was open. It is
        ' then dropped, so the next New or Open creates a fresh one.
        If childMedicalInformation Is Nothing Then childMedicalInformation = New MedicalInformation
        childMedicalInformation.ClearGui()
        childMedicalInformation = Nothing

        ' Runs even when nothing is open, because New and Open also call this method before any
        ' record exists.
        FileUtils.CloseEFT()
        sOpenedFile = Nothing
        ' The slot flags and file names are cleared, so a closed record's photos are neither shown
        ' again nor written into the next record on save.
        image1Set = False : image2Set = False : image3Set = False
        image4Set = False : image5Set = False : image6Set = False
        image1File = String.Empty : image2File = String.Empty : image3File = String.Empty
        image4File = String.Empty : image5File = String.Empty : image6File = String.Empty
        ' The dropped-print flags that StoreDroppedFingerprints reads are cleared as well, so one
        ' record's prints never reach the next one's file.
        fpImage_RThumbPSet = False : fpImage_RIndexPSet = False : fpImage_RMiddlePSet = False : fpImage_RRingPSet = False : fpImage_RLittlePSet = False
        fpImage_LThumbPSet = False : fpImage_LIndexPSet = False : fpImage_LMiddlePSet = False : fpImage_LRingPSet = False : fpImage_LLittlePSet = False
        ToolStripStatusLabel1.Text = String.Empty
        isEftFileOpen = False
        ' After closing there is no record to save, so both flags go back to their starting state
        ' before the welcome panel returns.
        isEftRecentlySaved = False
        ShowWelcomeScreen()
    End Sub

    Private Sub ExitToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ExitToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Opens the sample record shipped beside the program; Save refuses to overwrite it.
    ''' </summary>
    Private Sub SampleChildInformationeftFileToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles SampleChildInformationeftFileToolStripMenuItem.Click
        ' The path is built from the program's own folder, so it works from whatever working
        ' directory the program was started in. Nothing is passed as the progress window.
        OpenEFTFile(My.Application.Info.DirectoryPath + "\demo.eft", Nothing)
    End Sub

    ''' <summary>
    ''' An image read into memory, so the file stays free; Nothing for no file.
    ''' </summary>
    Private Function ImageFromFile(ByVal fileName As String) As Image
        ' A Nothing name also matches String.Empty in VB, so both an unset and an empty name
        ' return Nothing. So does a name whose file has since been deleted.
        If fileName = String.Empty OrElse Not File.Exists(fileName) Then Return Nothing
        ' The bytes are read in one go, which closes the file at once. The image keeps only the
        ' MemoryStream, so the temp file can be overwritten or removed while the picture is still
        ' shown.
        Return Image.FromStream(New MemoryStream(File.ReadAllBytes(fileName)))
    End Function

#End Region

#Region "Wizard buttons"

    ''' <summary>
    ''' Each handler serves one tab's Next and the following tab's Prev, so both buttons land on the
    ''' same index. Going by the handlers, the tab order from 0 to 5 is photo, identity,
    ''' description, digital, contacts and medical. Moving a tab means changing these indices.
    ''' </summary>
    Private Sub PhotoNextButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles PhotoNextButton.Click, DescPrevButton.Click
        TabControl1.SelectedIndex = 1
    End Sub

    Private Sub IdentityPrevButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles IdentityPrevButton.Click
        TabControl1.SelectedIndex = 0
    End Sub

    Private Sub IdentityNextButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles IdentityNextButton.Click, DigitalPrevButton.Click
        TabControl1.SelectedIndex = 2
    End Sub

    Private Sub DescNextButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DescNextButton.Click, ContactsPrevButton.Click
        TabControl1.SelectedIndex = 3
    End Sub

    Private Sub DigitalNextButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles DigitalNextButton.Click, MedicalPrevButton.Click
        TabControl1.SelectedIndex = 4
    End Sub

    Private Sub ContactsNextButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ContactsNextButton.Click
        TabControl1.SelectedIndex = 5
    End Sub

#End Region

#Region "Photos"

    ''' <summary>
    ''' Picks a picture into box; PictureAddedEvent records it for the next save.
    ''' </summary>
    Private Sub AddPhoto(ByVal box As PictureBox, ByVal add As Button, ByVal remove As Button, ByVal customType As String)
        With OpenMyPicturesFileDialog1
            .Filter = Constants.C_IMAGE_FILTER
            .FileName = String.Empty
            ' The file name was cleared just above, so the last pick is not offered again. Cancel
            ' returns before any slot state changes.
            If .ShowDialog().Equals(DialogResult.Cancel) Then Return
        End With
        ' Loaded through ImageFromFile, so the picked file itself is not held open.
        box.BackgroundImage = ImageFromFile(OpenMyPicturesFileDialog1.FileName)
        ' This marks the slot as set and points it at a new temp JPEG copy. The copy, not the
        ' picked file, is what a later save puts into the record.
        ImageUtils.PictureAddedEvent(add, remove, box.BackgroundImage, customType)
        LoadPhotoIdleTimer.Start()
    End Sub

    Private Sub RemovePhoto(ByVal box As PictureBox, ByVal add As Button, ByVal remove As Button, ByVal customType As String)
        ImageUtils.PictureRemovedEvent(add, remove, customType)
        ' The placeholder picture is shown again. PictureRemovedEvent has already cleared the
        ' slot's file and flag, so the old photo is not saved again.
        box.BackgroundImage = My.Resources.photo_box
    End Sub

    Private Sub Add1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Add1.Click
        ' The picture boxes are numbered one higher than their buttons: PictureBox2 to PictureBox7
        ' belong to Add1 to Add6 and to the slots face, right, left, mark 1, mark 2 and back. Each
        ' Remove handler below uses the same pairing.
        AddPhoto(PictureBox2, Add1, Remove1, Constants.C_FACE)
    End Sub

    Private Sub Add2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Add2.Click
        AddPhoto(PictureBox3, Add2, Remove2, Constants.C_RIGHT)
    End Sub

    Private Sub Add3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Add3.Click
        AddPhoto(PictureBox4, Add3, Remove3, Constants.C_LEFT)
    End Sub

    Private Sub Add4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Add4.Click
        AddPhoto(PictureBox5, Add4, Remove4, Constants.C_MARK1)
    End Sub

    Private Sub Add5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Add5.Click
        AddPhoto(PictureBox6, Add5, Remove5, Constants.C_MARK2)
    End Sub

    Private Sub Add6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Add6.Click
        AddPhoto(PictureBox7, Add6, Remove6, Constants.C_BACK)
    End Sub

    Private Sub Remove1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Remove1.Click
        RemovePhoto(PictureBox2, Add1, Remove1, Constants.C_FACE)
    End Sub

    Private Sub Remove2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Remove2.Click
        RemovePhoto(PictureBox3, Add2, Remove2, Constants.C_RIGHT)
    End Sub

    Private Sub Remove3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Remove3.Click
        RemovePhoto(PictureBox4, Add3, Remove3, Constants.C_LEFT)
    End Sub

    Private Sub Remove4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Remove4.Click
        RemovePhoto(PictureBox5, Add4, Remove4, Constants.C_MARK1)
    End Sub

    Private Sub Remove5_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Remove5.Click
        RemovePhoto(PictureBox6, Add5, Remove5, Constants.C_MARK2)
    End Sub

    Private Sub Remove6_Click(ByVal sender As Object, ByVal e As EventArgs) Handles Remove6.Click
        RemovePhoto(PictureBox7, Add6, Remove6, Constants.C_BACK)
    End Sub

#End Region

#Region "Fingerprints"

    Private Sub Finger_DragEnter(ByVal sender As Object, ByVal e As DragEventArgs) Handles RightThumb.DragEnter, RightIndex.DragEnter, RightMiddle.DragEnter, RightRing.DragEnter, RightLittle.DragEnter, LeftThumb.DragEnter, LeftIndex.DragEnter, LeftMiddle.DragEnter, LeftRing.DragEnter, LeftLittle.DragEnter
        ' Only file drops get the Copy effect. Any other data keeps the effect at None, so the
        ' finger box refuses the drop.
        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If
    End Sub

    ''' <summary>
    ''' Shows the record's ten prints: an imported print (Type-4 record, finger codes 1 to 10 from
    ''' the right thumb) or else a dropped one kept under its finger's name.
    ''' </summary>
    Private Sub LoadFingerprints()
        childFingerPrintData = New ChildInfoFingerprints
        With childFingerPrintData
            ' The code numbers the fingers 1 to 5 from the right thumb to the right little finger,
            ' and 6 to 10 from the left thumb to the left little finger. The second argument names
            ' the fallback image for each finger.
            .rfinger1 = FingerprintImage(1, C_RTHUMB)
            .rfinger2 = FingerprintImage(2, C_RINDEX)
            .rfinger3 = FingerprintImage(3, C_RMIDDLE)
            .rfinger4 = FingerprintImage(4, C_RRING)
            .rfinger5 = FingerprintImage(5, C_RLITTLE)
            .lfinger1 = FingerprintImage(6, C_LTHUMB)
            .lfinger2 = FingerprintImage(7, C_LINDEX)
            .lfinger3 = FingerprintImage(8, C_LMIDDLE)
            .lfinger4 = FingerprintImage(9, C_LRING)
            .lfinger5 = FingerprintImage(10, C_LLITTLE)
        End With
        ' Filled only after all ten members are set, like the other tabs.
        childFingerPrintData.LoadGui()
    End Sub

    ''' <summary>
    ''' Dropped prints go into the record on save as Type-10 images under their finger's name, as
    ''' the photos do under theirs: first all old images are removed (add False), then the new ones
    ''' added (add True), since a name not found in the record falls back to a Type-10 by position.
    ''' </summary>
    Private Sub StoreDroppedFingerprints(ByVal add As Boolean)
        ' Each finger's flag and file name are passed by value, so the record is changed here but
        ' the form's flags and file names are not.
        StoreDroppedFingerprint(add, fpImage_RThumbPSet, fpImage_RThumbFile, C_RTHUMB)
        StoreDroppedFingerprint(add, fpImage_RIndexPSet, fpImage_RIndexFile, C_RINDEX)
        StoreDroppedFingerprint(add, fpImage_RMiddlePSet, fpImage_RMiddleFile, C_RMIDDLE)
        StoreDroppedFingerprint(add, fpImage_RRingPSet, fpImage_RRingFile, C_RRING)
        StoreDroppedFingerprint(add, fpImage_RLittlePSet, fpImage_RLittleFile, C_RLITTLE)
        StoreDroppedFingerprint(add, fpImage_LThumbPSet, fpImage_LThumbFile, C_LTHUMB)
        StoreDroppedFingerprint(add, fpImage_LIndexPSet, fpImage_LIndexFile, C_LINDEX)
        StoreDroppedFingerprint(add, fpImage_LMiddlePSet, fpImage_LMiddleFile, C_LMIDDLE)
        StoreDroppedFingerprint(add, fpImage_LRingPSet, fpImage_LRingFile, C_LRING)
        StoreDroppedFingerprint(add, fpImage_LLittlePSet, fpImage_LLittleFile, C_LLITTLE)
    End Sub

    Private Sub StoreDroppedFingerprint(ByVal add As Boolean, ByVal dropped As Boolean, ByVal file As String, ByVal finger As String)
        ' Only fingers flagged as dropped are touched. An imported print, which is not flagged, is
        ' left in the record whether add is True or False.
        If Not dropped Then Return
        If add Then
            FileUtils.AddType10RecordImage(file, finger)
        Else
            FileUtils.RemoveType10RecordImage(finger)
        End If
    End Sub

    Private Function FingerprintImage(ByVal fingerCode As Integer, ByVal customType As String) As Image
        Dim imageName As String = String.Empty
        ' The imported print is tried first. The finger's named image is used only when that
        ' lookup leaves the name empty, so an imported print wins over a dropped one.
        FileUtils.GetFingerprintImage(imageName, 4, fingerCode)
        If imageName = String.Empty Then FileUtils.GetType10RecordImage(imageName, customType)
        Return ImageFromFile(imageName)
    End Function

    ''' <summary>
    ''' Imports the prints of sourceFile into the open record and shows them. Returns the status of
    ''' FileUtils.ImportFingerprints: 0 done, 1 unreadable, 2 prints already present, 3 none found,
    ''' 4 the open file itself.
    ''' </summary>
    Friend Function ImportFingerprintsFrom(ByVal sourceFile As String) As Integer
        Dim stat As Integer = 0
        ' Uses the same temp folder the open record uses, without calling getTmpPath first. That
        ' folder exists because New and Open create it.
        FileUtils.ImportFingerprints(stat, sourceFile, EFTTmpPath())
        If stat = 0 Then
            ' Only on success are the tab reloaded and the record marked unsaved. Any other status
            ' leaves the record and the screen as they were.
            LoadFingerprints()
            isEftRecentlySaved = False
        End If
        Return stat
    End Function

    Private Sub ImportFingerprintsFrom2ndEFTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ImportFingerprintsFrom2ndEFTToolStripMenuItem.Click
        ' Refuses before the file dialog opens, since the prints need an open record to go into.
        If Not isEftFileOpen Then
            MessageBox.Show("Please open or create a record to import fingerprints into.", "Information")
            Return
        End If
        With ImportFileDialog1
            .Filter = Constants.C_EFT_FILTER
            .FileName = String.Empty
            If .ShowDialog().Equals(DialogResult.Cancel) Then Return
        End With

        ' Each status from ImportFingerprintsFrom gets its own message. A status outside 0 to 4
        ' shows nothing.
        Select Case ImportFingerprintsFrom(ImportFileDialog1.FileName)
            Case 0
                MessageBox.Show("Fingerprints Imported Successfully.", "Import Fingerprints")
            Case 1
                ErrBox("The selected file could not be read as an EFT file.")
            Case 2
                ErrBox("This record already holds fingerprints; they were not replaced.")
            Case 3
                ErrBox("No fingerprints were found in the selected file.")
            Case 4
                ErrBox("Please choose another file; the open record cannot import its own fingerprints.")
        End Select
    End Sub

    ''' <summary>
    ''' Releases the DigiScan capture device when photo loading has gone idle.
    ''' </summary>
    Public Sub UnregisterDigiScan()
        ' Only the device's Unregister is called here. The record state on the form is not
        ' touched, so this can run whether or not a record is open.
        DigiScanDevice.Unregister()
    End Sub

#End Region

End Class
