''' <summary>
''' A print-options dialog: the user picks one radio button, and the choice goes back to the rest of
''' the program through shared members on MainForm. On load, the radio buttons are set to match
''' MainForm.PrintFlyer. On OK, the flyer text is checked when a flyer is chosen, then PrintFlyer
''' and any text are written, PrintOptionChosen is set to True, and the form closes. Cancel closes
''' without setting PrintOptionChosen, so the caller can tell a confirmed choice from a dismissed
''' dialog. Only the flyer option turns on the three text boxes.
''' </summary>
Public Class ChoosePrintForm

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    ''' <summary>
    ''' The If/ElseIf chain stops at the first checked radio button. If none of the named buttons is
    ''' checked, including when RadioMedical is the one selected, the Else branch stores
    ''' C_PRINT_MEDICAL. Any validation failure exits early, which leaves the form open and
    ''' PrintOptionChosen untouched.
    ''' </summary>
    Private Sub FlashChosenOkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlashChosenOkButton.Click

        Dim tempArray() As String
        Dim ctr As Integer

        If RadioFlyer.Checked Then 'Person wants to print a flyer

            ' Or evaluates all three tests, and any field that is empty after trimming rejects the
            ' input. Whitespace counts as empty, so a title of three spaces trims to length 0 and
            ' fails.
            If TextTitle.Text.Trim.Length < 1 Or TextSubtitle.Text.Trim.Length < 1 Or TextDetails.Text.Trim.Length < 1 Then
                MessageBox.Show("You must enter the flyer's title, subtitle and details before printing." & vbCrLf & "Please try again.")
                Exit Sub
            End If


            ' The title is split on spaces, and any single piece longer than 50 characters rejects
            ' it. For example, a 51-letter run with no spaces fails, while two 30-letter words
            ' pass. Double spaces produce empty pieces, which pass.
            tempArray = TextTitle.Text.Split(" ")
            For ctr = 0 To UBound(tempArray)
                If tempArray(ctr).Length > 50 Then
                    MessageBox.Show("'Title' Text Seems Invalid.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub 'invalid length of text
                End If
            Next

            ' This applies the same 50-character per-word rule as the title, to the subtitle.
            tempArray = TextSubtitle.Text.Split(" ")
            For ctr = 0 To UBound(tempArray)
                If tempArray(ctr).Length > 50 Then
                    MessageBox.Show("'Subtitle' Text Seems Invalid.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub 'invalid length of text
                End If
            Next

            ' This applies the same per-word rule to the details. Line breaks are not split
            ' points, so two lines joined without a space are measured as one piece.
            tempArray = TextDetails.Text.Split(" ")
            For ctr = 0 To UBound(tempArray)
                If tempArray(ctr).Length > 50 Then
                    MessageBox.Show("'Detailed Text' Seems Invalid.", "Information", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Exit Sub 'invalid length of text
                End If
            Next

            'Raise Flag of Print Flyer Is Chosen Please Check THe Settings Of The Printer 

            MainForm.PrintFlyer = C_PRINT_FLYER
            ' The untrimmed text is stored, so any leading or trailing spaces the user typed reach
            ' MainForm.
            MainForm.FlyerTitle = TextTitle.Text
            MainForm.FlyerSubtitle = TextSubtitle.Text
            MainForm.FlyerText = TextDetails.Text

        ElseIf RadioEmergency.Checked Then 'Printer Wants To Print Normal Printer Of ID Cards Along With Emergency

            MainForm.PrintFlyer = C_PRINT_CARDS

        ElseIf RadioSchool.Checked Then
            MainForm.PrintFlyer = C_PRINT_SCHOOL
        ElseIf RadioNanny.Checked Then
            MainForm.PrintFlyer = C_PRINT_NANNY
        ElseIf RadioDocuments.Checked Then
            MainForm.PrintFlyer = C_PRINT_DOCS
        ElseIf RadioChildCare.Checked Then
            MainForm.PrintFlyer = C_PRINT_CPDF
        ElseIf RadioAuthorization.Checked Then
            MainForm.PrintFlyer = C_PRINT_MPDF
            ' The authorization option reuses FlyerTitle to carry txtPartIn's text. Nothing here
            ' checks it, so it may be empty.
            MainForm.FlyerTitle = txtPartIn.Text
        Else
            MainForm.PrintFlyer = C_PRINT_MEDICAL
        End If

        ' This is reached only after a valid choice. Cancel and the early exits never set the
        ' flag.
        MainForm.PrintOptionChosen = True 'Print Option Is Chosen Now Call The Print Function
        Me.Close() 'Close This Form So That Options Can Be Checkincd 

    End Sub

    Private Sub FlashChosenCancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlashChosenCancelButton.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' This fires whenever RadioFlyer's checked state changes, including when ChoosePrintForm_Load
    ''' sets it. It keeps the three flyer text boxes editable only while the flyer option is
    ''' selected.
    ''' </summary>
    Private Sub RadioFlyer_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioFlyer.CheckedChanged
        If Not (RadioFlyer.Checked) Then

            TextTitle.Enabled = False
            TextSubtitle.Enabled = False
            TextDetails.Enabled = False
            Exit Sub
        Else

            TextTitle.Enabled = True
            TextSubtitle.Enabled = True
            TextDetails.Enabled = True

        End If
    End Sub

    Private Sub RadioEmergency_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioEmergency.CheckedChanged

    End Sub

    ''' <summary>
    ''' This restores the option stored in MainForm.PrintFlyer from the last choice. Any value not
    ''' listed below preselects the emergency report.
    ''' </summary>
    Private Sub ChoosePrintForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each branch unchecks the other options and checks one. The flyer branch does not enable
        ' the text boxes itself, because setting RadioFlyer.Checked to True raises
        ' RadioFlyer_CheckedChanged, which enables them. The other branches disable the boxes
        ' directly, because setting an already-False RadioFlyer to False raises no CheckedChanged
        ' event.
        If MainForm.PrintFlyer = C_PRINT_FLYER Then
            RadioEmergency.Checked = False
            RadioSchool.Checked = False
            RadioNanny.Checked = False
            RadioMedical.Checked = False

            RadioFlyer.Checked = True
            RadioAuthorization.Checked = False
            RadioChildCare.Checked = False

        ElseIf MainForm.PrintFlyer = C_PRINT_MEDICAL Then

            RadioEmergency.Checked = False
            RadioSchool.Checked = False
            RadioNanny.Checked = False
            RadioFlyer.Checked = False
            RadioMedical.Checked = True
            TextTitle.Enabled = False
            TextSubtitle.Enabled = False
            TextDetails.Enabled = False
            RadioAuthorization.Checked = False
            RadioChildCare.Checked = False

        ElseIf MainForm.PrintFlyer = C_PRINT_NANNY Then

            RadioEmergency.Checked = False
            RadioSchool.Checked = False
            RadioNanny.Checked = True
            RadioFlyer.Checked = False
            RadioMedical.Checked = False
            TextTitle.Enabled = False
            TextSubtitle.Enabled = False
            TextDetails.Enabled = False
            RadioAuthorization.Checked = False
            RadioChildCare.Checked = False

        ElseIf MainForm.PrintFlyer = C_PRINT_SCHOOL Then

            RadioEmergency.Checked = False
            RadioSchool.Checked = True
            RadioNanny.Checked = False
            RadioFlyer.Checked = False
            RadioMedical.Checked = False
            TextTitle.Enabled = False
            TextSubtitle.Enabled = False
            TextDetails.Enabled = False
            RadioAuthorization.Checked = False
            RadioChildCare.Checked = False

        ElseIf MainForm.PrintFlyer = C_PRINT_MPDF Then
            RadioEmergency.Checked = False
            RadioFlyer.Checked = False
            RadioMedical.Checked = False
            RadioSchool.Checked = False
            RadioNanny.Checked = False
            TextTitle.Enabled = False
            TextSubtitle.Enabled = False
            TextDetails.Enabled = False
            RadioAuthorization.Checked = True
            RadioChildCare.Checked = False

        ElseIf MainForm.PrintFlyer = C_PRINT_CPDF Then
            RadioEmergency.Checked = False
            RadioFlyer.Checked = False
            RadioMedical.Checked = False
            RadioSchool.Checked = False
            RadioNanny.Checked = False
            TextTitle.Enabled = False
            TextSubtitle.Enabled = False
            TextDetails.Enabled = False
            RadioAuthorization.Checked = False
            RadioChildCare.Checked = True

        ElseIf MainForm.PrintFlyer = C_PRINT_DOCS Then
            RadioEmergency.Checked = False
            RadioFlyer.Checked = False
            RadioMedical.Checked = False
            RadioSchool.Checked = False
            RadioNanny.Checked = False
            TextTitle.Enabled = False
            TextSubtitle.Enabled = False
            TextDetails.Enabled = False
            RadioAuthorization.Checked = False
            RadioChildCare.Checked = False
            ' This is the only branch that sets RadioDocuments.
            RadioDocuments.Checked = True

        Else 'Print Emergency Preparedness Card 

            ' This fallback covers C_PRINT_CARDS and any value not matched above, including a
            ' PrintFlyer that was never set to one of the listed constants.
            RadioEmergency.Checked = True
            RadioFlyer.Checked = False
            RadioMedical.Checked = False
            RadioSchool.Checked = False
            RadioNanny.Checked = False
            TextTitle.Enabled = False
            TextSubtitle.Enabled = False
            TextDetails.Enabled = False
            RadioAuthorization.Checked = False
            RadioChildCare.Checked = False

        End If


    End Sub
End Class
