' Builds printable HTML pages by filling ###name### placeholders in a caller-supplied template
' with values from the MainForm default instance's controls, resized photos, fingerprint images
' and document lists, then writes each page and returns its path. Each Create function first loads
' the template into the shared printTemplate field. GetControls then walks the form recursively
' and ReplaceText rewrites that field in place, so one page build must finish before another
' starts. Image files are written beside the page and referenced by relative names. The class also
' embeds a browser panel into MainForm, probes internet access and opens URLs in the registered
' browser.
Imports System.Net
Imports System.IO
Imports BriviRio.Constants
Imports BriviRio.ImageUtils

Class WebUtils

    ''' <summary>
    ''' Working copy of the page being built; each Create function sets it and ReplaceText rewrites
    ''' it, so between calls it holds whatever the last build left.
    ''' </summary>
    Private Shared printTemplate As String

    ''' <summary>
    ''' Hides the form's tab control and Panel3_debeseliai, then moves BrowserForm2's panel, already
    ''' showing sUrl, into SplitContainer1.Panel2 so it fills that area.
    ''' </summary>
    Public Shared Sub AddBrowsertoMainForm(ByVal sUrl As String, ByVal wb As WebBrowser)

        MainForm.TabControl1.Visible = False
        MainForm.Panel3_debeseliai.Visible = False
        BrowserForm2.Panel1.Dock = DockStyle.Fill
        BrowserForm2.WebBrowser1.Url = New System.Uri(sUrl)
        BrowserForm2.WebBrowser1.Show()
        BrowserForm2.WebBrowser1.Focus()

        ' Count before the Add is the index the panel will take: with one control already in
        ' Panel2 the id is 1, and the panel lands at index 1.
        MainForm.BrowserFormId = MainForm.SplitContainer1.Panel2.Controls.Count
        ' Adding the panel reparents it, so from here on it belongs to MainForm rather than
        ' BrowserForm2.
        MainForm.SplitContainer1.Panel2.Controls.Add(BrowserForm2.Panel1)

    End Sub

    ' generate an HTML page from controls on a Windows form
#Region "Create HTML Pages"
    ''' <summary>
    ''' Fills the form fields, six photo slots, the medical link and ten fingerprint images, writes
    ''' the result as C_PRINTOUT_URL in sDir and returns that path.
    ''' </summary>
    Public Shared Function CreateHtmlPage(ByVal sDir As String, ByVal imgFace As Image, ByVal imgRight As Image, ByVal imgLeft As Image, ByVal imgMark1 As Image, ByVal imgMark2 As Image, ByVal imgBack As Image, ByVal sPrintTemplate As String) As String

        ' Must be set before GetControls, which reads and rewrites this shared field rather than a
        ' parameter.
        printTemplate = sPrintTemplate
        Dim strFile As String

        ' Starts from each top-level control; GetControls recurses into containers so nested
        ' fields are reached too.
        For Each ctl As Control In MainForm.Controls
            GetControls(ctl)
        Next

        ' Overwrite is True so that repeating a print does not fail when the logo is already
        ' there.
        My.Computer.FileSystem.CopyFile(MainForm.sTmpImageDir + "\" + Constants.C_GALROVIO_LOGO_IMG, MainForm.getTmpPath + "\" + Constants.C_GALROVIO_LOGO_IMG, True)


        ' Each imageNSet flag decides between saving the photo and emitting text. Either way the
        ' placeholder is consumed, so no ###Picture token reaches the page.
        If MainForm.image1Set = True Then
            'resize the face photograph and save it in the directory
            ImageUtils.SaveImage(imgFace, sDir + "\image1", 100)
            ImageUtils.SaveImage(imgFace, sDir + "\image2", 200)
            ' The width keeps the aspect ratio at the fixed height. For a 640x480 photo, 480/100 =
            ' 4.8 and 640/4.8 = 133.3, so CInt yields 133; at height 200 it is 640/2.4 = 266.7,
            ' which gives 267. The src is relative and resolves because the page is written into
            ' the same sDir.
            printTemplate = Replace(printTemplate, "###Picture1###", "<img src= 'image1.jpg' width='" + CInt(imgFace.Width / (imgFace.Height / 100)).ToString + "px' height='100px' />")
            printTemplate = Replace(printTemplate, "###Picture2###", "<img src= 'image2.jpg' width='" + CInt(imgFace.Width / (imgFace.Height / 200)).ToString + "px' height='200px' />")
        Else
            printTemplate = Replace(printTemplate, "###Picture1###", "PICTURE NOT AVAILABLE")
            printTemplate = Replace(printTemplate, "###Picture2###", "PICTURE NOT AVAILABLE")
        End If

        If MainForm.image2Set = True Then
            'resize the face photograph and save it in the directory
            ImageUtils.SaveImage(imgRight, sDir + "\imageRight", 200)
            printTemplate = Replace(printTemplate, "###PictureRight###", "<img src= 'imageRight.jpg' width='" + CInt(imgRight.Width / (imgRight.Height / 200)).ToString + "px' height='200px' />")
        Else
            printTemplate = Replace(printTemplate, "###PictureRight###", "PICTURE NOT AVAILABLE")
        End If

        If MainForm.image3Set = True Then
            'resize the face photograph and save it in the directory
            ImageUtils.SaveImage(imgLeft, sDir + "\imageLeft", 200)
            printTemplate = Replace(printTemplate, "###PictureLeft###", "<img src= 'imageLeft.jpg' width='" + CInt(imgLeft.Width / (imgLeft.Height / 200)).ToString + "px' height='200px' />")
        Else
            printTemplate = Replace(printTemplate, "###PictureLeft###", "PICTURE NOT AVAILABLE")
        End If

        If MainForm.image4Set = True Then
            'resize the face photograph and save it in the directory
            ImageUtils.SaveImage(imgMark1, sDir + "\imageMark1", 200)
            printTemplate = Replace(printTemplate, "###PictureMark1###", "<img src= 'imageMark1.jpg' width='" + CInt(imgMark1.Width / (imgMark1.Height / 200)).ToString + "px' height='200px' />")
        Else
            printTemplate = Replace(printTemplate, "###PictureMark1###", "PICTURE NOT AVAILABLE")
        End If

        If MainForm.image5Set = True Then
            'resize the face photograph and save it in the directory
            ImageUtils.SaveImage(imgMark2, sDir + "\imageMark2", 200)
            printTemplate = Replace(printTemplate, "###PictureMark2###", "<img src= 'imageMark2.jpg' width='" + CInt(imgMark2.Width / (imgMark2.Height / 200)).ToString + "px' height='200px' />")
        Else
            printTemplate = Replace(printTemplate, "###PictureMark2###", "PICTURE NOT AVAILABLE")
        End If

        If MainForm.image6Set = True Then
            'resize the face photograph and save it in the directory
            ImageUtils.SaveImage(imgBack, sDir + "\imageBack", 200)
            printTemplate = Replace(printTemplate, "###PictureBack###", "<img src= 'imageBack.jpg' width='" + CInt(imgBack.Width / (imgBack.Height / 200)).ToString + "px' height='200px' />")
        Else
            printTemplate = Replace(printTemplate, "###PictureBack###", "PICTURE NOT AVAILABLE")
        End If

        ' Whether the link appears depends on the XML file existing, but the link targets the HTML
        ' file's bare name. It therefore resolves only if that HTML file sits in sDir beside the
        ' printout.
        If My.Computer.FileSystem.FileExists(MainForm.MedicalInformationXMLFilename) Then
            'Medical Information
            printTemplate = Replace(printTemplate, "###MedicalInformationLink###", String.Format("<a href='{0}'>Medical Information File</a>", "./" + My.Computer.FileSystem.GetName(MainForm.MedicalInformationHTMLFilename)))
        Else
            printTemplate = Replace(printTemplate, "###MedicalInformationLink###", "MEDICAL INFORMATION NOT AVAILABLE")
        End If

        'generate the image for the Poice Fingerprint page
        SaveFingerprint(MainForm.RightThumb, sDir + "\rt")
        ' Each of the ten boxes has its own fixed base name in sDir; SaveFingerprint either writes
        ' the print or deletes a stale copy under that name.
        SaveFingerprint(MainForm.RightIndex, sDir + "\ri")
        SaveFingerprint(MainForm.RightMiddle, sDir + "\rm")
        SaveFingerprint(MainForm.RightRing, sDir + "\rr")
        SaveFingerprint(MainForm.RightLittle, sDir + "\rl")
        SaveFingerprint(MainForm.LeftThumb, sDir + "\lt")
        SaveFingerprint(MainForm.LeftIndex, sDir + "\li")
        SaveFingerprint(MainForm.LeftMiddle, sDir + "\lm")
        SaveFingerprint(MainForm.LeftRing, sDir + "\lr")
        SaveFingerprint(MainForm.LeftLittle, sDir + "\ll")
        ' WriteAllText with append False replaces any earlier page of the same name.
        strFile = sDir + "\" & Constants.C_PRINTOUT_URL
        My.Computer.FileSystem.WriteAllText(strFile, printTemplate, False)
        Return strFile

    End Function

    ' Saves the print shown in box, or removes an earlier record's copy when the box is empty.
    Private Shared Sub SaveFingerprint(ByVal box As PictureBox, ByVal sFile As String)
        ' File.Delete raises no error when the file is absent, so this branch works whether or not
        ' an earlier copy exists.
        If box.BackgroundImage Is Nothing Then
            File.Delete(sFile + Constants.C_JPG)
        Else
            ImageUtils.SaveImage(box.BackgroundImage, sFile, 90)
        End If
    End Sub

    ' generate an HTML page from controls on a Windows form
    Public Shared Function CreateHtmlPageWithMedicalInfo(ByVal sDir As String, ByVal imgFace As Image, ByVal imgRight As Image, ByVal imgLeft As Image, ByVal imgMark1 As Image, ByVal imgMark2 As Image, ByVal imgBack As Image, ByVal sPrintTemplate As String) As String

        ' Same steps as CreateHtmlPage, except that the img tags add an empty alt attribute and
        ' the fingerprints are saved directly rather than through SaveFingerprint, so no earlier
        ' print file is deleted here.
        printTemplate = sPrintTemplate
        Dim strFile As String

        For Each ctl As Control In MainForm.Controls
            GetControls(ctl)
        Next

        My.Computer.FileSystem.CopyFile(MainForm.sTmpImageDir + "\" + Constants.C_GALROVIO_LOGO_IMG, MainForm.getTmpPath + "\" + Constants.C_GALROVIO_LOGO_IMG, True)


        If MainForm.image1Set = True Then
            'resize the face photograph and save it in the directory
            ImageUtils.SaveImage(imgFace, sDir + "\image1", 100)
            ImageUtils.SaveImage(imgFace, sDir + "\image2", 200)
            printTemplate = Replace(printTemplate, "###Picture1###", "<img src= 'image1.jpg' width='" + CInt(imgFace.Width / (imgFace.Height / 100)).ToString + "px' height='100px' alt='' />")
            printTemplate = Replace(printTemplate, "###Picture2###", "<img src= 'image2.jpg' width='" + CInt(imgFace.Width / (imgFace.Height / 200)).ToString + "px' height='200px' alt='' />")
        Else
            printTemplate = Replace(printTemplate, "###Picture1###", "PICTURE NOT AVAILABLE")
            printTemplate = Replace(printTemplate, "###Picture2###", "PICTURE NOT AVAILABLE")
        End If
        If MainForm.image2Set = True Then
            'resize the face photograph and save it in the directory
            ImageUtils.SaveImage(imgRight, sDir + "\imageRight", 200)
            printTemplate = Replace(printTemplate, "###PictureRight###", "<img src= 'imageRight.jpg' width='" + CInt(imgRight.Width / (imgRight.Height / 200)).ToString + "px' height='200px' alt='' />")
        Else
            printTemplate = Replace(printTemplate, "###PictureRight###", "PICTURE NOT AVAILABLE")
        End If
        If MainForm.image3Set = True Then
            'resize the face photograph and save it in the directory
            ImageUtils.SaveImage(imgLeft, sDir + "\imageLeft", 200)
            printTemplate = Replace(printTemplate, "###PictureLeft###", "<img src= 'imageLeft.jpg' width='" + CInt(imgLeft.Width / (imgLeft.Height / 200)).ToString + "px' height='200px' alt='' />")
        Else
            printTemplate = Replace(printTemplate, "###PictureLeft###", "PICTURE NOT AVAILABLE")
        End If
        If MainForm.image4Set = True Then
            'resize the face photograph and save it in the directory
            ImageUtils.SaveImage(imgMark1, sDir + "\imageMark1", 200)
            printTemplate = Replace(printTemplate, "###PictureMark1###", "<img src= 'imageMark1.jpg' width='" + CInt(imgMark1.Width / (imgMark1.Height / 200)).ToString + "px' height='200px' alt='' />")
        Else
            printTemplate = Replace(printTemplate, "###PictureMark1###", "PICTURE NOT AVAILABLE")
        End If
        If MainForm.image5Set = True Then
            'resize the face photograph and save it in the directory
            ImageUtils.SaveImage(imgMark2, sDir + "\imageMark2", 200)
            printTemplate = Replace(printTemplate, "###PictureMark2###", "<img src= 'imageMark2.jpg' width='" + CInt(imgMark2.Width / (imgMark2.Height / 200)).ToString + "px' height='200px' alt='' />")
        Else
            printTemplate = Replace(printTemplate, "###PictureMark2###", "PICTURE NOT AVAILABLE")
        End If
        If MainForm.image6Set = True Then
            'resize the face photograph and save it in the directory
            ImageUtils.SaveImage(imgBack, sDir + "\imageBack", 200)
            printTemplate = Replace(printTemplate, "###PictureBack###", "<img src= 'imageBack.jpg' width='" + CInt(imgBack.Width / (imgBack.Height / 200)).ToString + "px' height='200px' alt='' />")
        Else
            printTemplate = Replace(printTemplate, "###PictureBack###", "PICTURE NOT AVAILABLE")
        End If

        'Replace the medical information link
        If My.Computer.FileSystem.FileExists(MainForm.MedicalInformationXMLFilename) Then
            'Medical Information
            printTemplate = Replace(printTemplate, "###MedicalInformationLink###", String.Format("<a href='{0}'>Medical Information File</a>", "./" + My.Computer.FileSystem.GetName(MainForm.MedicalInformationHTMLFilename)))
        Else
            printTemplate = Replace(printTemplate, "###MedicalInformationLink###", "MEDICAL INFORMATION NOT AVAILABLE")
        End If

        'generate the image for the Printout fingerprint page
        ImageUtils.SaveImage(MainForm.RightThumb.BackgroundImage, sDir + "\rt", 90)
        ImageUtils.SaveImage(MainForm.RightIndex.BackgroundImage, sDir + "\ri", 90)
        ImageUtils.SaveImage(MainForm.RightMiddle.BackgroundImage, sDir + "\rm", 90)
        ImageUtils.SaveImage(MainForm.RightRing.BackgroundImage, sDir + "\rr", 90)
        ImageUtils.SaveImage(MainForm.RightLittle.BackgroundImage, sDir + "\rl", 90)
        ImageUtils.SaveImage(MainForm.LeftThumb.BackgroundImage, sDir + "\lt", 90)
        ImageUtils.SaveImage(MainForm.LeftIndex.BackgroundImage, sDir + "\li", 90)
        ImageUtils.SaveImage(MainForm.LeftMiddle.BackgroundImage, sDir + "\lm", 90)
        ImageUtils.SaveImage(MainForm.LeftRing.BackgroundImage, sDir + "\lr", 90)
        ImageUtils.SaveImage(MainForm.LeftLittle.BackgroundImage, sDir + "\ll", 90)

        strFile = sDir + "\" & Constants.C_PRINTOUT_URL

        My.Computer.FileSystem.WriteAllText(strFile, printTemplate, False)
        Return strFile

    End Function

    ' generate an HTML page of Documents Tab
    Public Shared Function CreateDocumentsPage(ByVal sDir As String, ByVal sPrintTemplate As String) As String
        ' Builds two table sections, documents then videos, from the two list views, inserts them
        ' at ###test### and writes C_PRINTLIST_URL in sDir. Form controls are not walked, so that
        ' token is the only one filled.
        Dim i As Integer, count As Integer
        Dim sout As String, bHasVideo As Boolean = False, bHasDocs As Boolean = False
        printTemplate = sPrintTemplate

        ' A list whose first row holds the placeholder text counts as empty. The Count check comes
        ' first so that Items(0) is never read on a list with no rows.
        If MainForm.VideosTabFileList.Items.Count() > 0 Then
            If (MainForm.VideosTabFileList.Items(0).Text.CompareTo("No Videos Found") <> 0) Then
                bHasVideo = True
            End If
        End If

        If MainForm.DocumentsTabFileList.Items.Count > 0 Then
            If (MainForm.DocumentsTabFileList.Items(0).Text.CompareTo("No Documents Found")) <> 0 Then
                bHasDocs = True
            End If
        End If


        'Doc tab 
        count = MainForm.DocumentsTabFileList.Items.Count
        i = 0
        sout = String.Empty
        ' The section heading is emitted in every case; only the column header and the rows depend
        ' on bHasDocs.
        sout = sout + "<tr><th colspan='6'>Current Documents List</th></tr>"
        If bHasDocs = True Then
            sout = sout + "<tr><th>Item</th><th>Name</th><th>Size</th><th>Type</th><th>Date</th><th>Category</th></tr>" + ControlChars.NewLine
            For i = 0 To count - 1

                ' Cells follow the header order, so SubItem 4 fills the Date column and SubItem 3
                ' the Category column. Item numbers are 1-based, so two documents give rows 1 and
                ' 2. Each row must have at least five subitems.
                sout = sout + "<tr><td style='width:20px'>" + (i + 1).ToString + "</td><td>" + MainForm.DocumentsTabFileList.Items(i).Text + _
                    "</td><td>" + MainForm.DocumentsTabFileList.Items(i).SubItems(1).Text + _
                "</td><td>" + MainForm.DocumentsTabFileList.Items(i).SubItems(2).Text + _
                "</td><td>" + MainForm.DocumentsTabFileList.Items(i).SubItems(4).Text + _
                "</td><td>" + MainForm.DocumentsTabFileList.Items(i).SubItems(3).Text + _
                    "</td></tr>" + ControlChars.NewLine

            Next
        Else
            sout = sout + "<tr><td colspan='6'>No Documents Found</td></tr>" + ControlChars.NewLine
        End If

        ' video tab
        count = MainForm.VideosTabFileList.Items.Count
        sout = sout + "<tr><th colspan='6'>Current Videos List</th></tr>"
        If bHasVideo = True Then
            sout = sout + "<tr><th>Item</th><th>Name</th><th>Size</th><th>Type</th><th>Date</th></tr>" + ControlChars.NewLine
            For i = 0 To count - 1

                ' The last cell spans two columns, so each video row fills the six-column table
                ' with four single cells plus that one.
                sout = sout + "<tr><td style='width:20px'>" + (i + 1).ToString + "</td><td>" + MainForm.VideosTabFileList.Items(i).Text + _
                    "</td><td>" + MainForm.VideosTabFileList.Items(i).SubItems(1).Text + _
                    "</td><td>" + MainForm.VideosTabFileList.Items(i).SubItems(2).Text + _
                    "</td><td colspan='2'>" + MainForm.VideosTabFileList.Items(i).SubItems(3).Text + _
                    "</td></tr>" + ControlChars.NewLine

            Next
        Else
            sout = sout + "<tr><td colspan='6'>No Videos Found</td></tr>" + ControlChars.NewLine
        End If


        ' Both sections go into the single ###test### token, and every occurrence of that token in
        ' the template receives the same rows.
        printTemplate = Replace(printTemplate, "###test###", sout)
        My.Computer.FileSystem.WriteAllText(sDir + "\" & Constants.C_PRINTLIST_URL, printTemplate, False)
        Return sDir + "\" & Constants.C_PRINTLIST_URL


    End Function

    ' generate an HTML page from controls on a Windows form
    Public Shared Function CreateFlyerHtmlPage(ByVal sDir As String, ByVal imgFace As Image, ByVal sTitle As String, ByVal sSubtitle As String, ByVal sText As String, ByVal sPrintTemplate As String) As String

        ' Walks the form controls like the other builders, then fills one photo slot at a height
        ' of 350 and the three flyer text slots.
        printTemplate = sPrintTemplate

        For Each ctl As Control In MainForm.Controls
            GetControls(ctl)
        Next

        My.Computer.FileSystem.CopyFile(MainForm.sTmpImageDir + "\" + Constants.C_GALROVIO_LOGO_IMG, MainForm.getTmpPath + "\" + Constants.C_GALROVIO_LOGO_IMG, True)

        If MainForm.image1Set = True Then
            'resize the face photograph and save it in the directory
            ImageUtils.SaveImage(imgFace, sDir + "\image1", 350)
            ' The same aspect rule applies at 350. A 480x640 portrait gives 640/350 ≈ 1.83 and
            ' 480×350/640 = 262.5, and CInt's round-half-to-even gives 262.
            printTemplate = Replace(printTemplate, "###Picture1###", "<img src= 'image1.jpg' width='" + CInt(imgFace.Width / (imgFace.Height / 350)).ToString + "px' height='350px' alt='' />")
        Else
            printTemplate = Replace(printTemplate, "###Picture1###", "PICTURE NOT AVAILABLE")
        End If

        ' Title, subtitle and text are inserted verbatim, so any HTML in them becomes part of the
        ' page.
        printTemplate = Replace(printTemplate, "###FlyerTitle###", sTitle)
        printTemplate = Replace(printTemplate, "###FlyerSubtitle###", sSubtitle)
        printTemplate = Replace(printTemplate, "###FlyerText###", sText)

        My.Computer.FileSystem.WriteAllText(sDir + "\" & Constants.C_PRINTOUT_URL, printTemplate, False)
        Return sDir + "\" & Constants.C_PRINTOUT_URL
    End Function

    ' generate an HTML page from controls on a Windows form
    Public Shared Function CreateTestPage(ByVal sDir As String, ByVal imgFace As Image, ByVal sTitle As String, ByVal sSubtitle As String, ByVal sText As String, ByVal sPrintTemplate As String) As String

        ' Fills only the form-control placeholders and writes the result; no image, logo or flyer
        ' text is involved.
        printTemplate = sPrintTemplate

        For Each ctl As Control In MainForm.Controls
            GetControls(ctl)
        Next

        My.Computer.FileSystem.WriteAllText(sDir + "\" & Constants.C_PRINTOUT_URL, printTemplate, False)
        Return sDir + "\" & Constants.C_PRINTOUT_URL
    End Function

    ''' <summary>
    ''' Fills the form-control placeholders and writes the page to
    ''' MainForm.MedicalInformationHTMLFilename, which is the file the other pages link to by name.
    ''' </summary>
    Public Shared Function CreateMedicalHtmlPage(ByVal sDir As String, ByVal sPrintTemplate As String) As String

        printTemplate = sPrintTemplate
        Dim strFile As String

        For Each ctl As Control In MainForm.Controls
            GetControls(ctl)
        Next

        My.Computer.FileSystem.CopyFile(MainForm.sTmpImageDir + "\" + Constants.C_GALROVIO_LOGO_IMG, MainForm.getTmpPath + "\" + Constants.C_GALROVIO_LOGO_IMG, True)

        strFile = MainForm.MedicalInformationHTMLFilename
        My.Computer.FileSystem.WriteAllText(strFile, printTemplate, False)
        Return strFile

    End Function


    ' Replace the controls in the HTML with data from the Windows form
    Private Shared Sub ReplaceText(ByVal ctl As Control, ByVal template As String)
        'Replaces textboxes, comboboxes, checkboxes, radio buttons and masked textboxes
        Dim txtbox As TextBox = Nothing
        ' Matches controls by exact runtime type, so a class derived from TextBox or from another
        ' listed control is left alone, and a control of any other type changes nothing.
        Dim combox As ComboBox = Nothing
        Dim chkbox As CheckBox = Nothing
        Dim rbtn As RadioButton = Nothing
        Dim mtb As MaskedTextBox = Nothing

        Dim txt As String = Nothing

        If ctl.GetType Is GetType(TextBox) Then
            txtbox = CType(ctl, TextBox)

            txt = txtbox.Text
            ' Replace swaps every occurrence of ###name###, so a field may appear several times in
            ' a template; a name with no token leaves the page unchanged.
            printTemplate = Replace(printTemplate, "###" + ctl.Name + "###", txt)
            My.Application.Log.WriteEntry(ctl.Name + " Text:" + txtbox.Text)
        End If


        ' Uses the displayed Text, so a typed value that is not in the list is printed as well.
        If ctl.GetType Is GetType(ComboBox) Then
            combox = CType(ctl, ComboBox)
            printTemplate = Replace(printTemplate, "###" + ctl.Name + "###", ctl.Text)
            My.Application.Log.WriteEntry(ctl.Name + " Text:" + combox.Text)
        End If

        ' A checkbox prints Yes or No. In the indeterminate state Checked is True, so it prints
        ' Yes.
        If ctl.GetType Is GetType(CheckBox) Then
            Dim tempChecked As String
            chkbox = CType(ctl, CheckBox)
            If chkbox.Checked = True Then
                tempChecked = "Yes"
            Else
                tempChecked = "No"
            End If
            printTemplate = Replace(printTemplate, "###" + ctl.Name + "###", tempChecked)
            My.Application.Log.WriteEntry(ctl.Name + "Text: " + tempChecked)
        End If

        If ctl.GetType Is GetType(RadioButton) Then
            Dim tempChecked As String
            rbtn = CType(ctl, RadioButton)
            ' The Self button's token stands for the whole relationship group: it receives the
            ' label of whichever of the four buttons is checked, or an empty string if none is.
            ' The other three buttons still get Yes or No on their own tokens.
            If ctl.Name = "rbPatientRelationshipSelf" Then
                ' Find with True searches the whole form tree, so these buttons may sit in any
                ' nested container; each lookup takes the first match by name.
                Dim rbSelf As RadioButton = CType(MainForm.Controls.Find("rbPatientRelationshipSelf", True)(0), RadioButton)
                Dim rbSpouse As RadioButton = CType(MainForm.Controls.Find("rbPatientRelationshipSpouse", True)(0), RadioButton)
                Dim rbChild As RadioButton = CType(MainForm.Controls.Find("rbPatientRelationshipChild", True)(0), RadioButton)
                Dim rbOther As RadioButton = CType(MainForm.Controls.Find("rbPatientRelationshipOther", True)(0), RadioButton)
                If rbSelf IsNot Nothing And rbSelf.Checked = True Then
                    tempChecked = "Self"
                ElseIf rbSpouse IsNot Nothing And rbSpouse.Checked = True Then
                    tempChecked = "Spouse"
                ElseIf rbChild IsNot Nothing And rbChild.Checked = True Then
                    tempChecked = "Child"
                ElseIf rbOther IsNot Nothing And rbOther.Checked = True Then
                    tempChecked = "Other"
                Else
                    tempChecked = ""
                End If
            ElseIf rbtn.Checked = True Then
                tempChecked = "Yes"
            Else
                tempChecked = "No"
            End If
            printTemplate = Replace(printTemplate, "###" + ctl.Name + "###", tempChecked)
            My.Application.Log.WriteEntry(ctl.Name + "Text: " + tempChecked)
        End If

        ' A MaskedTextBox's Text follows its TextMaskFormat setting, so whether literals such as
        ' separators appear depends on that property.
        If ctl.GetType Is GetType(MaskedTextBox) Then
            mtb = CType(ctl, MaskedTextBox)
            txt = mtb.Text
            printTemplate = Replace(printTemplate, "###" + ctl.Name + "###", txt)
            My.Application.Log.WriteEntry(ctl.Name + " Text:" + mtb.Text)
        End If

    End Sub

    ''' <summary>
    ''' Depth-first walk: fills the token for ctl, then for each child, recursing into children that
    ''' have controls of their own. It is declared without a return type, returns Nothing, and its
    ''' callers ignore the result.
    ''' </summary>
    Private Shared Function GetControls(ByVal ctl As Control)
        Dim c As Control
        ReplaceText(ctl, printTemplate)

        ' A child with controls is passed to ReplaceText here and again as ctl in the recursive
        ' call; by the second pass its token has already been replaced.
        For Each c In ctl.Controls
            ReplaceText(c, printTemplate)
            If c.Controls.Count > 0 Then
                GetControls(c)
            End If
        Next
        Return Nothing
    End Function

#End Region

    ''' <summary>
    ''' Returns True only when a request to C_GOOGLE_URL completes. Any exception, including a DNS
    ''' failure, a timeout or an HTTP error status, yields False. The call is synchronous and blocks
    ''' the caller until a response arrives or the request times out.
    ''' </summary>
    Public Shared Function IsInternetConnectionAvailable() As Boolean
        Dim bAvailable As Boolean
        Dim response As WebResponse
        Dim url As New System.Uri(Constants.C_GOOGLE_URL)
        Dim request As WebRequest = WebRequest.Create(url)
        response = Nothing
        Try
            response = request.GetResponse()
            response.Close()
            request = Nothing
            bAvailable = True
        Catch ex As Exception
            request = Nothing
            bAvailable = False
        End Try
        Return bAvailable
    End Function

    ''' <summary>
    ''' Opens argURL in the program registered for htmlfile, falling back to the shell's default
    ''' handler if that lookup fails.
    ''' </summary>
    Public Shared Sub LaunchWebBrowser(ByVal argURL As String)
        Dim regKey As Microsoft.Win32.RegistryKey = Nothing
        Dim browserPath As String
        Dim startInfo As ProcessStartInfo
        Try
            regKey = Microsoft.Win32.Registry.ClassesRoot.OpenSubKey("htmlfile\shell\open\command", False)
            ' The command value is split on quote characters and element 1 is taken. For
            ' "C:\Apps\b.exe" -- "%1" the pieces are an empty string, the exe path, then the rest,
            ' so the result is the text inside the first quotes. A missing key, a missing value or
            ' an unquoted command throws and lands in the Catch.
            browserPath = DirectCast(regKey.GetValue(Nothing, Nothing), String).Split(""""c)(1)
            Process.Start(browserPath, argURL)
        Catch ex As Exception
            ' The fallback lets the shell open the URL with whatever handler is associated with
            ' it.
            startInfo = New ProcessStartInfo(argURL)
            Process.Start(startInfo)
        Finally
            If regKey IsNot Nothing Then
                regKey.Close()
            End If
        End Try
    End Sub

End Class
