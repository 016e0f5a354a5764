''' <summary>
''' Keeps up to six child photos and moves them between these fields and MainForm's picture boxes,
''' in the slots photo1 to PictureBox2 (C_FACE), photo2 to PictureBox3 (C_RIGHT), photo3 to
''' PictureBox4 (C_LEFT), photo4 to PictureBox5 (C_MARK1), photo5 to PictureBox6 (C_MARK2) and
''' photo6 to PictureBox7 (C_BACK). LoadGui fills each slot whose field is set and raises
''' ImageUtils' added event for it. ClearGui raises the removed event for every slot, disposes each
''' box's image and puts back the photo_box resource. Validate looks only at the face box. ReadData
''' and SaveData have empty bodies.
''' </summary>
Public Class ChildInfoPhoto
    'READER
    Public photo1, photo2, photo3, photo4, photo5, photo6 As Image

    Public Sub ReadData()
    End Sub

    'VALIDATOR
    Public Function Validate() As Boolean
        Dim gui = MainForm

        ' Only PictureBox2 is checked, so the other five photos never affect the result.
        Dim result As Boolean = ValidationUtils.ValidatesPresenceOfImage(gui.PictureBox2.BackgroundImage, "A picture of your child is highly recommended by law enforcement officials.")
        Return result
    End Function

    'WRITER
    Public Sub SaveData()
    End Sub

    'GUI
    Public Sub LoadGui()
        Dim gui = MainForm

        ' A field that is Nothing leaves its box untouched, so any image from an earlier load
        ' stays in that box unless ClearGui ran first.
        If photo1 IsNot Nothing Then
            gui.PictureBox2.BackgroundImage = photo1
            ' The image passed in is read back from the box just set, so it is photo1 itself.
            ImageUtils.PictureAddedEvent(MainForm.Add1, MainForm.Remove1, MainForm.PictureBox2.BackgroundImage, Constants.C_FACE)
        End If

        If photo2 IsNot Nothing Then
            gui.PictureBox3.BackgroundImage = photo2
            ImageUtils.PictureAddedEvent(MainForm.Add2, MainForm.Remove2, MainForm.PictureBox3.BackgroundImage, Constants.C_RIGHT)
        End If

        If photo3 IsNot Nothing Then
            gui.PictureBox4.BackgroundImage = photo3
            ImageUtils.PictureAddedEvent(MainForm.Add3, MainForm.Remove3, MainForm.PictureBox4.BackgroundImage, Constants.C_LEFT)
        End If

        If photo4 IsNot Nothing Then
            gui.PictureBox5.BackgroundImage = photo4
            ImageUtils.PictureAddedEvent(MainForm.Add4, MainForm.Remove4, MainForm.PictureBox5.BackgroundImage, Constants.C_MARK1)
        End If

        If photo5 IsNot Nothing Then
            gui.PictureBox6.BackgroundImage = photo5
            ImageUtils.PictureAddedEvent(MainForm.Add5, MainForm.Remove5, MainForm.PictureBox6.BackgroundImage, Constants.C_MARK2)
        End If

        If photo6 IsNot Nothing Then
            gui.PictureBox7.BackgroundImage = photo6
            ImageUtils.PictureAddedEvent(MainForm.Add6, MainForm.Remove6, MainForm.PictureBox7.BackgroundImage, Constants.C_BACK)
        End If
    End Sub

    Public Sub ClearGui()
        ' Each slot gets the removed event, whether or not it held a photo.
        ImageUtils.PictureRemovedEvent(MainForm.Add1, MainForm.Remove1, Constants.C_FACE)
        ImageUtils.PictureRemovedEvent(MainForm.Add2, MainForm.Remove2, Constants.C_RIGHT)
        ImageUtils.PictureRemovedEvent(MainForm.Add3, MainForm.Remove3, Constants.C_LEFT)
        ImageUtils.PictureRemovedEvent(MainForm.Add4, MainForm.Remove4, Constants.C_MARK1)
        ImageUtils.PictureRemovedEvent(MainForm.Add5, MainForm.Remove5, Constants.C_MARK2)
        ImageUtils.PictureRemovedEvent(MainForm.Add6, MainForm.Remove6, Constants.C_BACK)

        Dim gui = MainForm

        ' Each image is disposed before the box's reference to it is replaced below.
        DisposeImage(gui.PictureBox2)
        DisposeImage(gui.PictureBox3)
        DisposeImage(gui.PictureBox4)
        DisposeImage(gui.PictureBox7)
        DisposeImage(gui.PictureBox6)
        DisposeImage(gui.PictureBox5)

        gui.PictureBox2.BackgroundImage = My.Resources.photo_box
        gui.PictureBox3.BackgroundImage = My.Resources.photo_box
        gui.PictureBox4.BackgroundImage = My.Resources.photo_box
        gui.PictureBox7.BackgroundImage = My.Resources.photo_box
        gui.PictureBox6.BackgroundImage = My.Resources.photo_box
        gui.PictureBox5.BackgroundImage = My.Resources.photo_box

    End Sub

    Public Sub DisposeImage(ByVal pb As PictureBox)
        Try
            ' Any exception here is swallowed, for example when a box has no background image, so
            ' one bad box does not stop the rest from clearing.
            pb.BackgroundImage.Dispose()
        Catch ex As Exception
        End Try
    End Sub

End Class
