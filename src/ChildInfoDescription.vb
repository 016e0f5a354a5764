''' <summary>
''' The Description tab: gender, race, hair and eye colour, glasses, braces, height, weight and
''' distinguishing features. SaveData writes the tab's choices as record codes through FileUtils;
''' LoadGui reads them back from the open record into the tab.
''' </summary>
Public Class ChildInfoDescription

    ' Record code and the list text the tab shows for it. "<Choose>" (index 0) stands for no code.
    Private Shared ReadOnly GenderCodes As String(,) = {{G_M, G_M_DISPLAY}, {G_F, G_F_DISPLAY}}
    Private Shared ReadOnly RaceCodes As String(,) = {{C_A, C_A_DISPLAY}, {C_B, C_B_DISPLAY}, {C_H, C_H_DISPLAY}, _
                                                     {C_I, C_I_DISPLAY}, {C_U, C_U_DISPLAY}, {C_W, C_W_DISPLAY}}
    Private Shared ReadOnly HairCodes As String(,) = {{C_BALD_CODE, C_BALD_DESC}, {C_BLACK_CODE, C_BLACK_DESC}, _
        {C_BLONDE_CODE, C_BLONDE_DESC}, {C_BROWN_CODE, C_BROWN_DESC}, {C_GRAY_CODE, C_GRAY_DESC2}, {C_RED_CODE, C_RED_DESC}, _
        {C_SANDY_CODE, C_SANDY_DESC}, {C_WHITE_CODE, C_WHITE_DESC}, {C_BLUE_CODE, C_BLUE_DESC}, {C_GREEN_CODE, C_GREEN_DESC}, _
        {C_ORANGE_CODE, C_ORANGE_DESC}, {C_PINK_CODE, C_PINK_DESC}, {C_PURPLE_CODE, C_PURPLE_DESC}, {C_UNKNOWN_CODE, "Other"}}
    Private Shared ReadOnly EyeCodes As String(,) = {{C_BLACK_CODE, C_BLACK_DESC}, {C_BLUE_CODE, C_BLUE_DESC}, _
        {C_BROWN_CODE, C_BROWN_DESC}, {C_GRAY_CODE, C_GRAY_DESC}, {C_GREEN_CODE, C_GREEN_DESC}, {C_HAZEL_CODE, C_HAZEL_DESC}, _
        {C_MAROON_CODE, C_MAROON_DESC}, {C_MULTI_CODE, C_MULTI_DESC}, {C_PINK_CODE, C_PINK_DESC}, {C_UNKNOWN_CODE, "Other"}}
    Private Shared ReadOnly YesNoCodes As String(,) = {{C_YES_CODE, C_YES_DESC}, {C_NO_CODE, C_NO_DESC}}

    ''' <summary>
    ''' Every field is a pick list or free text and all are optional, so nothing is refused.
    ''' </summary>
    Public Function Validate() As Boolean
        Return True
    End Function

    ''' <summary>
    ''' Writes the tab to the open record. The first line of the features box is the first mark,
    ''' the rest the second.
    ''' </summary>
    Public Sub SaveData()
        With MainForm
            FileUtils.SetGender(CodeOf(.GenderComboBox, GenderCodes))
            FileUtils.SetRace(CodeOf(.RaceComboBox, RaceCodes))
            FileUtils.SetHairColor(CodeOf(.HairColorComboBox, HairCodes))
            FileUtils.SetEyeColor(CodeOf(.EyeColorComboBox, EyeCodes))
            FileUtils.SetEyeGlasses(CodeOf(.EyeGlassesComboBox, YesNoCodes))
            FileUtils.SetDentalBraces(CodeOf(.DentalBracesComboBox, YesNoCodes))
            FileUtils.SetHeightFeet(ChosenText(.FeetComboBox))
            FileUtils.SetHeightInches(ChosenText(.InchesComboBox))
            FileUtils.SetWeight(ChosenText(.WeightComboBox))

            Dim marks() As String = .DistinguishingMarksBox.Text.Split(New String() {vbCrLf, vbLf}, 2, StringSplitOptions.None)
            FileUtils.SetDistMarks1(marks(0))
            FileUtils.SetDistMarks2(If(marks.Length > 1, marks(1), String.Empty))
        End With
    End Sub

    ''' <summary>Shows the open record's description; a missing or unknown code shows "&lt;Choose&gt;".</summary>
    Public Sub LoadGui()
        Dim value As String = Nothing
        With MainForm
            FileUtils.GetGender(value) : Choose(.GenderComboBox, TextOf(value, GenderCodes))
            FileUtils.GetRace(value) : Choose(.RaceComboBox, TextOf(value, RaceCodes))
            FileUtils.GetHairColor(value) : Choose(.HairColorComboBox, TextOf(value, HairCodes))
            FileUtils.GetEyeColor(value) : Choose(.EyeColorComboBox, TextOf(value, EyeCodes))
            FileUtils.GetEyeGlasses(value) : Choose(.EyeGlassesComboBox, TextOf(value, YesNoCodes))
            FileUtils.GetDentalBraces(value) : Choose(.DentalBracesComboBox, TextOf(value, YesNoCodes))
            FileUtils.GetHeightFeet(value) : Choose(.FeetComboBox, value)
            FileUtils.GetHeightInches(value) : Choose(.InchesComboBox, value)
            FileUtils.GetWeight(value) : Choose(.WeightComboBox, value)

            Dim marks2 As String = Nothing
            FileUtils.GetDistMarks1(value)
            FileUtils.GetDistMarks2(marks2)
            .DistinguishingMarksBox.Text = value & If(String.IsNullOrEmpty(marks2), String.Empty, vbCrLf & marks2)
        End With
    End Sub

    Public Sub ClearGui()
        With MainForm
            For Each combo As ComboBox In New ComboBox() {.GenderComboBox, .RaceComboBox, .HairColorComboBox, .EyeColorComboBox, _
                    .EyeGlassesComboBox, .DentalBracesComboBox, .FeetComboBox, .InchesComboBox, .WeightComboBox}
                combo.SelectedIndex = 0
            Next
            .DistinguishingMarksBox.Text = Nothing
        End With
    End Sub

    ' The chosen item's text, or empty for "<Choose>" or no choice.
    Private Shared Function ChosenText(ByVal combo As ComboBox) As String
        If combo.SelectedIndex <= 0 Then Return String.Empty
        Return combo.Text.Trim()
    End Function

    Private Shared Function CodeOf(ByVal combo As ComboBox, ByVal codes As String(,)) As String
        Dim text As String = ChosenText(combo)
        For i As Integer = 0 To codes.GetUpperBound(0)
            If codes(i, 1) = text Then Return codes(i, 0)
        Next
        Return String.Empty
    End Function

    Private Shared Function TextOf(ByVal code As String, ByVal codes As String(,)) As String
        For i As Integer = 0 To codes.GetUpperBound(0)
            If codes(i, 0) = code Then Return codes(i, 1)
        Next
        Return Nothing
    End Function

    ' Selects the item whose trimmed text is text; index 0 ("<Choose>") when none is.
    Private Shared Sub Choose(ByVal combo As ComboBox, ByVal text As String)
        combo.SelectedIndex = 0
        For i As Integer = 1 To combo.Items.Count - 1
            If combo.Items(i).ToString().Trim() = text Then combo.SelectedIndex = i
        Next
    End Sub

End Class
