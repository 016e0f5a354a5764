''' <summary>
''' The Description tab saved into a record as codes, written to an .eft, and shown again after
''' the record is opened.
''' </summary>
Public Class DescriptionTests

    <Fact>
    Public Sub DescriptionSurvivesSaveAndOpen()
        Dim status As Integer
        ' The path ends in a separator because the record's file name is appended to it with &
        ' below.
        Dim dir As String = Path.Combine(Path.GetTempPath(), "desc-" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(dir)
        ' Starts a new record that SaveData fills and SaveEFTAs writes.
        FileUtils.CreateNewEFT(status, dir)
        With BriviRio.My.MyProject.Forms.MainForm
            .GenderComboBox.Text = "F - Female"
            .RaceComboBox.Text = "H - Hispanic"
            ' The trailing space is part of the combo entry's text; the code stored for it reads
            ' back as SDY.
            .HairColorComboBox.Text = "Sandy "
            .EyeColorComboBox.Text = "Other"
            .EyeGlassesComboBox.Text = "Yes"
            ' Index 0 saves no braces value, so GetDentalBraces gives Nothing, and it shows as
            ' "<Choose>" after loading.
            .DentalBracesComboBox.SelectedIndex = 0
            .FeetComboBox.Text = "4"
            .InchesComboBox.Text = "0"
            .WeightComboBox.Text = "65"
            .DistinguishingMarksBox.Text = "mole on left cheek" & vbCrLf & "scar on right knee"
        End With
        Dim description As New ChildInfoDescription()
        Assert.True(description.Validate())
        description.SaveData()
        Dim target As String = dir & "child.eft"
        FileUtils.SaveEFTAs(status, target)
        FileUtils.CloseEFT()
        ' Clearing the controls before reopening proves that LoadGui, not leftover text, restores
        ' them.
        description.ClearGui()
        Assert.Equal("<Choose>", BriviRio.My.MyProject.Forms.MainForm.GenderComboBox.Text)

        FileUtils.OpenEFT(status, target, dir, 0, 0)
        Assert.Equal(0, status)
        Dim gender As String = Nothing, race As String = Nothing, hair As String = Nothing, braces As String = Nothing
        FileUtils.GetGender(gender) : FileUtils.GetRace(race) : FileUtils.GetHairColor(hair) : FileUtils.GetDentalBraces(braces)
        Assert.Equal({"F", "H", "SDY", Nothing}, {gender, race, hair, braces})
        description.LoadGui()
        FileUtils.CloseEFT()
        With BriviRio.My.MyProject.Forms.MainForm
            ' LoadGui maps each stored code back to the full combo text, so the texts match what
            ' was entered.
            Assert.Equal({"F - Female", "H - Hispanic", "Sandy ", "Other", "Yes", "<Choose>", "4", "0", "65"}, _
                {.GenderComboBox.Text, .RaceComboBox.Text, .HairColorComboBox.Text, .EyeColorComboBox.Text, .EyeGlassesComboBox.Text, _
                 .DentalBracesComboBox.Text, .FeetComboBox.Text, .InchesComboBox.Text, .WeightComboBox.Text})
            Assert.Equal("mole on left cheek" & vbCrLf & "scar on right knee", .DistinguishingMarksBox.Text)
        End With
        description.ClearGui()
    End Sub

End Class
