Imports System.Drawing.Imaging
Imports System.IO

''' <summary>
''' Image helpers: JPEG copies for the Type-10 records and the printouts, dropped pictures, and the
''' state MainForm keeps for the six photo slots and the ten finger boxes.
''' </summary>
Public Class ImageUtils

    ''' <summary>
    ''' Writes sourceFile to targetFile as a JPEG for a Type-10 record (compression JPEGB). The
    ''' record's size fields come from the source, so the pixel size is kept.
    ''' </summary>
    Public Shared Sub AutoScaleImage(ByVal sourceFile As String, ByVal targetFile As String)
        Using stream As New FileStream(sourceFile, FileMode.Open, FileAccess.Read), source As Image = Image.FromStream(stream)
            SaveJpeg(source, source.Width, source.Height, targetFile)
        End Using
    End Sub

    ''' <summary>
    ''' Writes image to path & ".jpg", scaled to the given height with its aspect ratio kept.
    ''' </summary>
    Public Shared Sub SaveImage(ByVal image As Image, ByVal path As String, ByVal height As Integer)
        Dim width As Integer = CInt(image.Width / (image.Height / height))
        SaveJpeg(image, width, height, path & Constants.C_JPG)
    End Sub

    Private Shared Sub SaveJpeg(ByVal image As Image, ByVal width As Integer, ByVal height As Integer, ByVal file As String)
        Using bmp As New Bitmap(width, height, PixelFormat.Format24bppRgb)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
                g.InterpolationMode = Drawing2D.InterpolationMode.HighQualityBicubic
                g.DrawImage(image, 0, 0, width, height)
            End Using
            WriteJpeg(bmp, file)
        End Using
    End Sub

    ' Through a FileStream, so a path written with backslashes resolves as the File class resolves it.
    Private Shared Sub WriteJpeg(ByVal image As Image, ByVal file As String)
        Using stream As New FileStream(file, FileMode.Create)
            image.Save(stream, ImageFormat.Jpeg)
        End Using
    End Sub

    ''' <summary>
    ''' Shows the first dropped image file in box; a drop without a readable image leaves the box as
    ''' it was.
    ''' </summary>
    Public Shared Sub ShowDraggedPicture(ByVal box As PictureBox, ByVal sender As Object, ByVal e As DragEventArgs)
        If Not e.Data.GetDataPresent(DataFormats.FileDrop) Then Return
        Dim files() As String = DirectCast(e.Data.GetData(DataFormats.FileDrop), String())
        Try
            box.BackgroundImage = Image.FromFile(files(0))
        Catch ex As Exception
            Logger.Err(ex.ToString())
        End Try
    End Sub

    ''' <summary>
    ''' Keeps a JPEG copy of a dropped fingerprint in the temp folder, puts its name in file and sets
    ''' the finger's Set flag (finger is one of the C_RTHUMB ... C_LLITTLE names).
    ''' </summary>
    Public Shared Sub FingerAddedDragEvent(ByVal image As Image, ByRef file As String, ByVal finger As String)
        If image Is Nothing Then Return
        file = TempImageFile(finger)
        WriteJpeg(image, file)
        With MainForm
            Select Case finger
                Case Constants.C_RTHUMB : .fpImage_RThumbSet = True
                Case Constants.C_RINDEX : .fpImage_RIndexSet = True
                Case Constants.C_RMIDDLE : .fpImage_RMiddleSet = True
                Case Constants.C_RRING : .fpImage_RRingSet = True
                Case Constants.C_RLITTLE : .fpImage_RLittleSet = True
                Case Constants.C_LTHUMB : .fpImage_LThumbSet = True
                Case Constants.C_LINDEX : .fpImage_LIndexSet = True
                Case Constants.C_LMIDDLE : .fpImage_LMiddleSet = True
                Case Constants.C_LRING : .fpImage_LRingSet = True
                Case Constants.C_LLITTLE : .fpImage_LLittleSet = True
            End Select
        End With
    End Sub

    ''' <summary>
    ''' A photo slot (C_FACE, C_RIGHT, C_LEFT, C_MARK1, C_MARK2, C_BACK) got an image: its Add button
    ''' reads "Change", Remove is shown, and a JPEG copy becomes the slot's file, flagged for the
    ''' Type-10 record on save.
    ''' </summary>
    Public Shared Sub PictureAddedEvent(ByVal addButton As Button, ByVal removeButton As Button, ByVal image As Image, ByVal slot As String)
        addButton.Text = Constants.C_CHANGE
        removeButton.Visible = True
        Dim file As String = TempImageFile(slot)
        WriteJpeg(image, file)
        SetSlot(slot, True, file)
    End Sub

    ''' <summary>The slot is empty again: "Add Photo", Remove hidden, no file and no flag.</summary>
    Public Shared Sub PictureRemovedEvent(ByVal addButton As Button, ByVal removeButton As Button, ByVal slot As String)
        addButton.Text = Constants.C_ADD_PHOTO_TEXT
        removeButton.Visible = False
        SetSlot(slot, False, String.Empty)
    End Sub

    Private Shared Sub SetSlot(ByVal slot As String, ByVal isSet As Boolean, ByVal file As String)
        With MainForm
            Select Case slot
                Case Constants.C_FACE : .image1Set = isSet : .image1File = file
                Case Constants.C_RIGHT : .image2Set = isSet : .image2File = file
                Case Constants.C_LEFT : .image3Set = isSet : .image3File = file
                Case Constants.C_MARK1 : .image4Set = isSet : .image4File = file
                Case Constants.C_MARK2 : .image5Set = isSet : .image5File = file
                Case Constants.C_BACK : .image6Set = isSet : .image6File = file
            End Select
        End With
    End Sub

    ' A new file name in the program's temp folder for each copy, so a copy still shown or read is
    ' never overwritten. Separators are made native, as FileUtils opens the file with New Bitmap.
    Private Shared Function TempImageFile(ByVal name As String) As String
        Dim dir As String = MainForm.getTmpPath().Replace("\"c, Path.DirectorySeparatorChar)
        Directory.CreateDirectory(dir)
        Return Path.Combine(dir, name & "_" & Now.Ticks.ToString() & Constants.C_JPG)
    End Function

    ''' <summary>True when both images have the same size and the same pixels.</summary>
    Friend Shared Function SamePixels(ByVal a As Image, ByVal b As Image) As Boolean
        If a.Size <> b.Size Then Return False
        Using ba As New Bitmap(a), bb As New Bitmap(b)
            For y As Integer = 0 To ba.Height - 1
                For x As Integer = 0 To ba.Width - 1
                    If ba.GetPixel(x, y) <> bb.GetPixel(x, y) Then Return False
                Next
            Next
        End Using
        Return True
    End Function

End Class
