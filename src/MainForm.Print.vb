Imports System.IO

''' <summary>
''' Print: ChoosePrintForm's choice becomes a page filled from the HTML templates beside the exe
''' (or a PDF form), written to the temp folder and shown in the window's browser panel.
''' </summary>
Partial Public Class MainForm

    Private Sub PrintButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PrintButton.Click, PrintButton_new.Click, PrintToolStripMenuItem.Click, PrintToolStripButton.Click, ToolStripMenuItem4.Click
        ' Printing needs an open record; without one, only a message is shown.
        If Not isEftFileOpen Then
            MessageBox.Show("Nothing to Print.", "Information")
            Exit Sub
        End If
        ' Only ChoosePrintForm's Ok sets this again, so Cancel prints nothing.
        PrintOptionChosen = False
        ChoosePrintForm.ShowDialog()
        If PrintOptionChosen Then
            ' PrintFlyer is passed as the option, and CreatePrintout compares it with the
            ' C_PRINT_* values; the page path it returns is loaded into the browser panel wb.
            WebUtils.AddBrowsertoMainForm(CreatePrintout(PrintFlyer), wb)
        End If
    End Sub

    ''' <summary>
    ''' Writes the printout of the chosen option (a C_PRINT_* value) and returns its path.
    ''' </summary>
    Friend Function CreatePrintout(ByVal sOption As String) As String
        ' Template names are joined to this folder by plain concatenation, so each template
        ' constant must carry its own leading backslash, as "\help.html" does elsewhere.
        Dim sTemplateDir As String = My.Application.Info.DirectoryPath
        If sOption = C_PRINT_FLYER Then
            Return WebUtils.CreateFlyerHtmlPage(getTmpPath, PictureBox2.BackgroundImage, FlyerTitle, FlyerSubtitle, FlyerText, File.ReadAllText(sTemplateDir + C_FLYER_TEMPLATE1))
        ElseIf sOption = C_PRINT_CARDS Then
            ' The cards, school and nanny printouts differ only in their template; all three go
            ' through CreatePhotoPage with the same six photos.
            Return CreatePhotoPage(sTemplateDir + C_PRINTOUT_TEMPLATE1)
        ElseIf sOption = C_PRINT_SCHOOL Then
            Return CreatePhotoPage(sTemplateDir + C_SCHOOL_TEMPLATE1)
        ElseIf sOption = C_PRINT_NANNY Then
            Return CreatePhotoPage(sTemplateDir + C_NANNY_TEMPLATE1)
        ElseIf sOption = C_PRINT_DOCS Then
            Return WebUtils.CreateDocumentsPage(getTmpPath, File.ReadAllText(sTemplateDir + C_TEST_TEMPLATE))
        ElseIf sOption = C_PRINT_CPDF Or sOption = C_PRINT_MPDF Then
            Return CreatePdfForm(sOption)
        Else
            ' Any option not matched above, including an unknown value, falls through to the
            ' medical page.
            Return WebUtils.CreateMedicalHtmlPage(getTmpPath, File.ReadAllText(sTemplateDir + C_MEDICAL_TEMPLATE1))
        End If
    End Function

    Private Function CreatePhotoPage(ByVal sTemplate As String) As String
        ' The six photo boxes are passed in order, PictureBox2 through PictureBox7, followed by
        ' the template's text.
        Return WebUtils.CreateHtmlPage(getTmpPath, PictureBox2.BackgroundImage, PictureBox3.BackgroundImage, PictureBox4.BackgroundImage, PictureBox5.BackgroundImage, PictureBox6.BackgroundImage, PictureBox7.BackgroundImage, File.ReadAllText(sTemplate))
    End Function

    ''' <summary>
    ''' The child care form and the medical authorization (participation text in FlyerTitle) as a
    ''' plain PDF of the record's values.
    ''' </summary>
    Private Function CreatePdfForm(ByVal sOption As String) As String
        ' Each branch below assigns sFile, so the path always names either ChildCare.pdf or
        ' MedicalAuthorization.pdf in the temp folder.
        Dim sFile As String
        Dim lines As New List(Of String)
        Dim sChild As String = FirstName.Text + " " + MiddleInitial.Text + " " + LastName.Text
        ' The With block lets the .txt names refer to InsuranceInformationControl1; it affects
        ' only the insurance line, because the health fields are named in full.
        With InsuranceInformationControl1
            If sOption = C_PRINT_CPDF Then
                sFile = getTmpPath() + "\ChildCare.pdf"
                lines.Add("Child Care Information")
                lines.Add("Child: " + sChild)
                lines.Add("Nickname: " + NickName.Text)
                lines.Add("Date of Birth: " + dateOfBirth.Text)
                lines.Add("Address: " + Address1.Text + " " + Address2.Text + ", " + City.Text + ", " + State.Text + " " + Zip.Text)
                lines.Add("Home Phone: " + HomePhone.Text)
                lines.Add("School: " + newSchoolName.Text + " " + newSchoolPhone.Text)
                lines.Add("Parent / Guardian: " + ParentsName1.Text + " (" + ParentsName2.Text + ")  Phone: " + ParentsPhone.Text)
                lines.Add("Parent / Guardian: " + Parents2Name1.Text + " (" + Parents2Name2.Text + ")  Phone: " + Parents2Phone.Text)
            Else
                sFile = getTmpPath() + "\MedicalAuthorization.pdf"
                lines.Add("Medical Authorization")
                ' FlyerTitle is used here as the name of the activity the child takes part in.
                lines.Add("I, " + ParentsName1.Text + " (" + ParentsName2.Text + "), parent or guardian of " + sChild + " (born " + dateOfBirth.Text + "), authorize emergency medical treatment of my child while participating in " + FlyerTitle + ".")
                lines.Add("Parent / Guardian Phone: " + ParentsPhone.Text)
            End If
            ' The physician, dentist and insurance lines are added to both forms, after the lines
            ' that are specific to each one.
            lines.Add("Physician: " + CurrentHealthInformationControl1.txtPhysicianName.Text + "  Phone: " + CurrentHealthInformationControl1.msktxtPhysicianPhone.Text)
            lines.Add("Dentist: " + CurrentHealthInformationControl1.txtDentistName.Text + "  Phone: " + CurrentHealthInformationControl1.msktxtDentistPhone.Text)
            lines.Add("Insurance: " + .txtInsuranceCompanyName.Text + "  Policy: " + .txtPolicyNumber.Text + "  Group: " + .txtPolicyGroup.Text + "  Insured: " + .txtInsuredName.Text)
        End With
        ' The signature line always comes last, whichever form is built.
        lines.Add("Signature: ______________________________    Date: ______________")

        Dim doc As New iTextSharp.text.Document()
        ' FileMode.Create replaces any earlier printout of the same name, so each print rewrites
        ' the file in the temp folder.
        iTextSharp.text.pdf.PdfWriter.GetInstance(doc, New FileStream(sFile, FileMode.Create))
        doc.Open()
        For Each s As String In lines
            ' Each collected line becomes its own paragraph, in the order it was added to the
            ' list.
            doc.Add(New iTextSharp.text.Paragraph(s))
        Next
        ' Closing the document finishes the PDF; sFile is valid only after this call.
        doc.Close()
        Return sFile
    End Function

End Class
