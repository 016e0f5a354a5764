''' <summary>
''' Checks that MedicalInformation carries the patient health tab of the shared MainForm to and from
''' an XML file, and that its ClearGui empties the tab. FillOneOfEachKind sets a text field, a date,
''' a check box, radio choices, yes/no answers with a dependent check box, and choices that carry
''' their own text, so one pass covers each way the tab holds a value. The values live in the
''' control, so a new MedicalInformation can save, load or clear them.
''' </summary>
Public Class PatientHealthTests

    Private Shared Function Tab() As PatientHealthInformationControl
        Return BriviRio.My.MyProject.Forms.MainForm.PatientHealthInformationControl1
    End Function

    Private Shared Sub FillOneOfEachKind(ByVal c As PatientHealthInformationControl)
        c.MajorComplaints = "Back pain"
        c.BloodPreasureDate1 = "03/04/2005"
        c.PastAsthma = True
        c.ProblemBegan = "Gradually"
        c.TreatedPreviouslyForSameCondition = True
        c.TreatedPreviouslyByMD = True
        c.DoYouWork = True
        c.WorkType = "Night driver"
        c.ComplaintsAffect = "No effect"
    End Sub

    <Fact>
    Public Sub SavedToXmlAndLoadedBackCarriesEachKindOfField()
        Dim c As PatientHealthInformationControl = Tab()
        FillOneOfEachKind(c)
        ' The date is compared with what the property returns after it was set, not with the
        ' string assigned.
        Dim savedDate As String = c.BloodPreasureDate1
        Dim xml As String = Path.Combine(Path.GetTempPath(), "medical-" & Guid.NewGuid().ToString("N") & ".xml")
        Assert.True(New MedicalInformation().Save(xml))

        ' Overwrite every field, then load the file into a fresh MedicalInformation.
        c.MajorComplaints = "" : c.BloodPreasureDate1 = "" : c.PastAsthma = False
        c.ProblemBegan = "" : c.TreatedPreviouslyForSameCondition = False : c.TreatedPreviouslyByMD = False
        c.DoYouWork = False : c.WorkType = "" : c.ComplaintsAffect = ""
        Assert.True(New MedicalInformation().Load(xml))

        Assert.Equal("Back pain", c.MajorComplaints)
        Assert.Equal(savedDate, c.BloodPreasureDate1)
        Assert.True(c.PastAsthma)
        Assert.True(c.rbProblemBeganGradually.Checked)
        Assert.Equal("Gradually", c.ProblemBegan)
        Assert.True(c.TreatedPreviouslyForSameCondition)
        ' The MD check box must come back both checked and enabled; after ClearGui it is neither.
        Assert.True(c.chkTreatedPreviouslyMD.Checked And c.chkTreatedPreviouslyMD.Enabled)
        Assert.True(c.DoYouWork)
        ' A work type that is none of the buttons comes back as Other with its text.
        Assert.True(c.rbWorkTypeOther.Checked)
        Assert.Equal("Night driver", c.WorkType)
        Assert.True(c.rbComplaintsAffectionNoEffect.Checked)
        Assert.Equal("No effect", c.ComplaintsAffect)
        File.Delete(xml)
    End Sub

    <Fact>
    Public Sub ClearGUIEmptiesTheTab()
        Dim c As PatientHealthInformationControl = Tab()
        FillOneOfEachKind(c)
        Call New MedicalInformation().ClearGui()

        Assert.Equal("", c.MajorComplaints)
        ' An incomplete mask shows the date box was emptied.
        Assert.False(c.txtBPDate1.MaskCompleted)
        Assert.False(c.PastAsthma)
        Assert.Equal("", c.ProblemBegan)
        Assert.False(c.rbTreatedPreviouslyYes.Checked Or c.rbTreatedPreviouslyNo.Checked)
        Assert.False(c.TreatedPreviouslyByMD Or c.chkTreatedPreviouslyMD.Enabled)
        Assert.False(c.rbWorkYes.Checked Or c.rbWorkNo.Checked)
        Assert.Equal("", c.WorkType)
        ' Clearing also disables the Other choice and its text box.
        Assert.False(c.rbWorkTypeOther.Enabled Or c.txtWorkOther.Enabled)
        Assert.Equal("", c.ComplaintsAffect)
    End Sub

End Class
