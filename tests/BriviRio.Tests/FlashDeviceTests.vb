''' <summary>
''' Checks how MainForm copies a saved record and its data folder into a flashUpdate folder under a
''' chosen root, refuses when its free-space figure is too small, and reports when no removable
''' drive is listed. NewFolder gives each test fresh temp folders. FormWithSavedRecord fills one
''' with a record file, two documents (one under a Medical category folder) and a video, then builds
''' a MainForm that reaches them through AppDataDir, the first status strip item and the flash root
''' and option fields. DriveIndexOf turns the root into the drive index that CopyToFlashDevice
''' takes.
''' </summary>
Public Class FlashDeviceTests

    Private Shared Function NewFolder() As String
        Dim p As String = Path.Combine(Path.GetTempPath(), "flash-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(p)
        Return p
    End Function

    ' Place in My.Computer.FileSystem.Drives (DriveInfo.GetDrives order) of the drive holding the folder.
    Private Shared Function DriveIndexOf(ByVal folder As String) As Integer
        Dim drives() As DriveInfo = DriveInfo.GetDrives()
        Dim index As Integer = 0
        For i As Integer = 0 To drives.Length - 1
            ' Keeps the last matching drive whose name is at least as long as the one kept so far,
            ' normally the mount point nearest the folder. With / and /tmp both listed, a folder
            ' under /tmp picks /tmp; with no match the result stays 0.
            If folder.StartsWith(drives(i).Name) AndAlso drives(i).Name.Length >= drives(index).Name.Length Then index = i
        Next
        Return index
    End Function

    ' A saved record with documents (one in a category folder) and videos; options 1 and 4 chosen.
    Private Shared Function FormWithSavedRecord(ByVal root As String) As MainForm
        Dim data As String = NewFolder()
        Directory.CreateDirectory(Path.Combine(data, "documents", "Medical"))
        Directory.CreateDirectory(Path.Combine(data, "videos"))
        File.WriteAllText(Path.Combine(data, "documents", "a.enc.txt"), "doc")
        File.WriteAllText(Path.Combine(data, "documents", "Medical", "b.enc.txt"), "med")
        File.WriteAllText(Path.Combine(data, "videos", "v.avi"), "video")
        Dim eft As String = Path.Combine(data, "child.eft")
        File.WriteAllText(eft, "first")

        Dim f As New MainForm()
        f.AppDataDir = data
        f.StatusStrip2.Items(0).Text = eft
        f.FlashOption1 = True : f.FlashOption2 = False : f.FlashOption3 = False : f.FlashOption4 = True : f.FlashOption5 = False
        f.rootFlashDriveDirectory = root
        ' An unlimited free-space figure keeps the space check from refusing; the refusal test
        ' lowers it to 8.
        f.flashDriveFreeSpace = Long.MaxValue
        Return f
    End Function

    <Fact>
    Public Sub ChosenOptionsAreCopiedIntoTheDriveFolderAndASecondCopyReplacesTheFirst()
        Dim root As String = NewFolder()
        Dim f As MainForm = FormWithSavedRecord(root)
        Dim dest As String = Path.Combine(root, "flashUpdate")

        Assert.Equal("The flash device was updated successfully.", f.CopyToFlashDevice(DriveIndexOf(root)))
        Assert.Equal("first", File.ReadAllText(Path.Combine(dest, "child.eft")))
        Assert.Equal("doc", File.ReadAllText(Path.Combine(dest, "documents", "a.enc.txt")))
        Assert.Equal("med", File.ReadAllText(Path.Combine(dest, "documents", "Medical", "b.enc.txt")))
        ' Options 1 and 4 bring over the record and both documents, category subfolder included,
        ' but no videos folder.
        Assert.False(Directory.Exists(Path.Combine(dest, "videos")))

        File.WriteAllText(f.StatusStrip2.Items(0).Text, "second")
        File.WriteAllText(Path.Combine(f.AppDataDir, "documents", "a.enc.txt"), "doc2")
        ' The second copy replaces the earlier files and, with option 5 on, adds the videos.
        f.FlashOption5 = True
        Assert.Equal("The flash device was updated successfully.", f.CopyToFlashDevice(DriveIndexOf(root)))
        Assert.Equal("second", File.ReadAllText(Path.Combine(dest, "child.eft")))
        Assert.Equal("doc2", File.ReadAllText(Path.Combine(dest, "documents", "a.enc.txt")))
        Assert.Equal("video", File.ReadAllText(Path.Combine(dest, "videos", "v.avi")))

        ' Options the user turned off stay off when the options are asked again.
        BriviRio.My.MyProject.Forms.MainForm.FlashOption1 = False
        BriviRio.My.MyProject.Forms.MainForm.FlashOption2 = False
        Dim chooser As New ChooseSave()
        ' The form is never shown, so OnLoad is invoked directly. ChooseSave reads the options
        ' from the default MainForm set just above.
        GetType(Form).GetMethod("OnLoad", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(chooser, {EventArgs.Empty})
        Assert.False(chooser.CheckBox1.Checked Or chooser.CheckBox2.Checked)
    End Sub

    <Fact>
    Public Sub ACopyLargerThanTheFreeSpaceIsRefused()
        Dim root As String = NewFolder()
        Dim f As MainForm = FormWithSavedRecord(root)
        f.flashDriveFreeSpace = 8

        Assert.Equal("The flash device does not have enough free space for the chosen files.", f.CopyToFlashDevice(DriveIndexOf(root)))
        Assert.False(Directory.Exists(Path.Combine(root, "flashUpdate")))
    End Sub

    <Fact>
    Public Sub WithoutARemovableDriveTheUpdateStopsAtItsMessage()
        Dim f As New MainForm()
        f.isEftRecentlySaved = True
        Assert.False(f.PromptForFlashDriveSave())
        ' This result holds only while the machine running the test lists no removable drive.
        Assert.Equal("No flash device was found. Please insert a flash device and try again.", f.UpdateFlashDevice())
        Assert.Equal(0, f.ValidRemovableDriveList.Count)
    End Sub

End Class
