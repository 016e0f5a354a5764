''' <summary>
''' Lets the user choose which of five flash options are on, with one checkbox per option mirrored
''' onto shared flags on MainForm. On load each box is set from its MainForm flag, and clicking
''' Button1 writes every box back to its flag and closes the form. UpdateFlashOptionChosen is set
''' True when any box is checked and is never cleared here, so it stays True from an earlier save
''' even if every box is later unchecked.
''' </summary>
Public Class ChooseSave

    ''' <summary>
    ''' Example: with only CheckBox3 checked, FlashOption3 becomes True, the other four become
    ''' False, and UpdateFlashOptionChosen becomes True.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        'Update flash options
        If CheckBox1.Checked = True Then

            MainForm.FlashOption1 = True
            MainForm.UpdateFlashOptionChosen = True

        Else

            MainForm.FlashOption1 = False

        End If

        If CheckBox2.Checked = True Then

            MainForm.FlashOption2 = True
            MainForm.UpdateFlashOptionChosen = True

        Else

            MainForm.FlashOption2 = False

        End If

        If CheckBox3.Checked = True Then

            MainForm.FlashOption3 = True
            MainForm.UpdateFlashOptionChosen = True

        Else

            MainForm.FlashOption3 = False

        End If

        If CheckBox4.Checked = True Then

            MainForm.FlashOption4 = True
            MainForm.UpdateFlashOptionChosen = True

        Else

            MainForm.FlashOption4 = False

        End If

        If CheckBox5.Checked = True Then

            MainForm.FlashOption5 = True
            MainForm.UpdateFlashOptionChosen = True

        Else

            MainForm.FlashOption5 = False

        End If
        Me.Close()

    End Sub

    ''' <summary>
    ''' Boxes are checked from the flash options; CheckBox1 and CheckBox2, checked in the
    ''' designer, are cleared when FlashOption1 or FlashOption2 is False.
    ''' </summary>
    Private Sub ChooseSave_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'Determine each check value
        If MainForm.FlashOption1 = True Then

            Me.CheckBox1.Checked = True
        Else
            Me.CheckBox1.Checked = False
        End If

        If MainForm.FlashOption2 = True Then

            Me.CheckBox2.Checked = True
        Else
            Me.CheckBox2.Checked = False
        End If

        ' Boxes 3 to 5 are only ever checked here, so a False flag leaves them as the designer set
        ' them.
        If MainForm.FlashOption3 = True Then

            Me.CheckBox3.Checked = True
        End If

        If MainForm.FlashOption4 = True Then

            Me.CheckBox4.Checked = True
        End If

        If MainForm.FlashOption5 = True Then
            Me.CheckBox5.Checked = True
        End If
    End Sub
End Class
