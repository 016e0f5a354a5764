''' <summary>
''' Renders each printout through the default MainForm and checks the written file. Page reads back
''' the file that CreatePrintout returns. OpenRecord loads a fresh copy of the sample record, and
''' tests that open it call ClosedEftApplicationState at the end. Because every test shares that one
''' form, values set in one test, such as the flyer title, remain on it for the next.
''' </summary>
Public Class PrintTests

    ' The default instance, the one WebUtils reads.
    Private Shared ReadOnly Property F As MainForm
        Get
            ' The default instance from My.Forms gives the tests and the printing code the same
            ' form state.
            Return Global.BriviRio.My.MyProject.Forms.MainForm
        End Get
    End Property

    Private Shared Function Page(ByVal sOption As String) As String
        ' CreatePrintout writes into the temporary path, so the folder is created first. It
        ' returns the path of the file it wrote.
        Directory.CreateDirectory(F.getTmpPath)
        Return File.ReadAllText(F.CreatePrintout(sOption))
    End Function

    ' The sample record (a face photo, no fingerprints), opened from a copy.
    Private Shared Sub OpenRecord()
        ' A uniquely named copy keeps edits to the record, such as deleting its medical file, away
        ' from the shipped sample.
        Dim copy As String = Path.Combine(Path.GetTempPath(), "print-" & Guid.NewGuid().ToString("N") & ".eft")
        File.Copy(Path.Combine(My.Application.Info.DirectoryPath, "demo.eft"), copy)
        F.OpenEFTFile(copy, Nothing)
    End Sub

    <Fact>
    Public Sub EveryHtmlPrintoutFillsAllItsTokensFromTheRecord()
        OpenRecord()
        For Each sOption As String In {C_PRINT_CARDS, C_PRINT_SCHOOL, C_PRINT_NANNY, C_PRINT_FLYER, C_PRINT_MEDICAL}
            Dim html As String = Page(sOption)
            Assert.Contains("<h2>" + F.FirstName.Text + " ", html)
            ' No "###" may remain, meaning no placeholder token was left unfilled.
            Assert.DoesNotContain("###", html)
            ' The medical page carries no photo. The other pages reference image1.jpg or
            ' image2.jpg.
            If sOption <> C_PRINT_MEDICAL Then Assert.Matches("<img src= 'image[12].jpg'", html)
        Next
        F.ClosedEftApplicationState()
    End Sub

    <Fact>
    Public Sub FlyerCarriesItsTitleSubtitleAndText()
        OpenRecord()
        F.FlyerTitle = "MISSING CHILD"
        F.FlyerSubtitle = "Since Monday"
        F.FlyerText = "Last seen at the park"
        Dim html As String = Page(C_PRINT_FLYER)
        Assert.Contains("<h1>MISSING CHILD</h1>", html)
        Assert.Contains("<h2>Since Monday</h2>", html)
        Assert.Contains("<p>Last seen at the park</p>", html)
        F.ClosedEftApplicationState()
    End Sub

    <Fact>
    Public Sub CardsLinkTheMedicalPageOnlyWhenTheRecordHasMedicalInformation()
        OpenRecord()
        ' With the medical XML gone, the cards say the information is not available. Once a
        ' minimal survey file exists, they link to the medical HTML page by its bare file name.
        File.Delete(F.MedicalInformationXMLFilename)
        Assert.Contains("MEDICAL INFORMATION NOT AVAILABLE", Page(C_PRINT_CARDS))
        File.WriteAllText(F.MedicalInformationXMLFilename, "<PatientSurvey />")
        Assert.Contains("<a href='./" + Path.GetFileName(F.MedicalInformationHTMLFilename) + "'>", Page(C_PRINT_CARDS))
        F.ClosedEftApplicationState()
    End Sub

    <Fact>
    Public Sub DocumentsPageTablesEachDocumentAndTheEmptyVideoList()
        ' The chooser opens on the option chosen last.
        F.PrintFlyer = C_PRINT_DOCS
        Dim chooser As New ChoosePrintForm()
        ' OnLoad is protected, so it is invoked through reflection to run the chooser's load logic
        ' without showing it. That logic selects the option stored in PrintFlyer.
        GetType(Form).GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(chooser, {EventArgs.Empty})
        Assert.True(chooser.RadioDocuments.Checked)

        F.DocumentsTabFileList.Items.Clear()
        ' The sub-items are name, size, type, description and date. The page writes the date
        ' before the description, so the row reads report.pdf, 12 KB, PDF, 01/02/2026, Report
        ' Card.
        F.DocumentsTabFileList.Items.Add(New ListViewItem({"report.pdf", "12 KB", "PDF", "Report Card", "01/02/2026"}))
        F.VideosTabFileList.Items.Clear()
        ' A single "No Videos Found" item becomes one cell spanning six columns.
        F.VideosTabFileList.Items.Add("No Videos Found")
        Dim html As String = Page(C_PRINT_DOCS)
        Assert.Contains("<td>report.pdf</td><td>12 KB</td><td>PDF</td><td>01/02/2026</td><td>Report Card</td>", html)
        Assert.Contains("<td colspan='6'>No Videos Found</td>", html)
        Assert.DoesNotContain("###", html)
    End Sub

    <Fact>
    Public Sub AuthorizationPdfNamesTheParticipation()
        F.FlyerTitle = "SOCCERCAMP"
        Directory.CreateDirectory(F.getTmpPath)
        ' This option writes a PDF. The title from FlyerTitle appears as text in page 1's content
        ' stream, which is decoded here as ASCII.
        Dim pdf As New iTextSharp.text.pdf.PdfReader(F.CreatePrintout(C_PRINT_MPDF))
        Assert.Contains("SOCCERCAMP", System.Text.Encoding.ASCII.GetString(pdf.GetPageContent(1)))
    End Sub

End Class
