Imports System.Drawing

''' <summary>
''' Photos: a slot's state as the photo tab loads and clears it, the photo stored as a Type-10
''' JPEG on save, and the scaled copy a printout links.
''' </summary>
Public Class ImageTests

    <Fact>
    Public Sub PhotoSlotFollowsLoadAndClear()
        Dim photos As New ChildInfoPhoto()
        ' Setting photo4 and calling LoadGui fills slot 4 on the shared MainForm: its button reads
        ' Change, Remove4 is set visible, and image4File names a file that exists.
        photos.photo4 = New Bitmap(60, 80)
        photos.LoadGui()
        With BriviRio.My.MyProject.Forms.MainForm
            Assert.Equal("Change", .Add4.Text)
            Assert.True(ChildRecordTests.SetVisible(.Remove4), "remove")
            Assert.True(.image4Set, "set")
            Assert.True(File.Exists(.image4File))
            Assert.False(.image3Set)
        End With
        ' ClearGui reverses each of these and empties image4File.
        photos.ClearGui()
        With BriviRio.My.MyProject.Forms.MainForm
            Assert.Equal("Add Photo", .Add4.Text)
            Assert.False(ChildRecordTests.SetVisible(.Remove4))
            Assert.False(.image4Set)
            Assert.Equal(String.Empty, .image4File)
        End With
    End Sub

    <Fact>
    Public Sub PhotoIsSavedAsType10Jpeg()
        Dim status As Integer
        Dim dir As String = Path.Combine(Path.GetTempPath(), "img-" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(dir)
        Dim png As String = dir & "face.png"
        ' A PNG is added so that the stored Type-10 image is shown to be converted to JPEG while
        ' keeping its 48 by 64 size.
        Call New Bitmap(48, 64).Save(png, Imaging.ImageFormat.Png)
        FileUtils.CreateNewEFT(status, dir)
        FileUtils.AddType10RecordImage(png, Constants.C_FACE)
        FileUtils.SaveEFTAs(status, dir & "child.eft")
        Assert.Equal(0, status)
        FileUtils.CloseEFT()

        FileUtils.OpenEFT(status, dir & "child.eft", dir, 0, 0)
        Dim stored As String = Nothing
        ' GetType10RecordImage puts into stored the path of the image read from the reopened
        ' record.
        FileUtils.GetType10RecordImage(stored, Constants.C_FACE)
        Using img As Image = Image.FromFile(stored)
            Assert.Equal(Imaging.ImageFormat.Jpeg.Guid, img.RawFormat.Guid)
            Assert.Equal(New Size(48, 64), img.Size)
        End Using
        FileUtils.CloseEFT()
    End Sub

    <Fact>
    Public Sub PrintCopyHasTheAskedHeight()
        Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "print-" & Guid.NewGuid().ToString("N"))
        ' SaveImage writes path & ".jpg" scaled to the asked height with the aspect kept. 400 down
        ' to 100 is a quarter, so the width of 300 becomes 75.
        ImageUtils.SaveImage(New Bitmap(300, 400), path, 100)
        Using img As Image = Image.FromFile(path & ".jpg")
            Assert.Equal(New Size(75, 100), img.Size)
        End Using
    End Sub

End Class
