Imports System.IO

''' <summary>
''' Update Flash Device: copies the saved record and the files chosen in ChooseSave to a removable
''' drive, into its C_FLASH_UPDATE folder.
''' </summary>
Partial Public Class MainForm

    ''' <summary>
    ''' Refills ValidRemovableDriveList with the ready removable drives; True when there is one to update.
    ''' </summary>
    Public Function PromptForFlashDriveSave() As Boolean
        ValidRemovableDriveList.Clear()
        For Each drive As DriveInfo In My.Computer.FileSystem.Drives
            If drive.IsReady AndAlso drive.DriveType = DriveType.Removable Then
                ValidRemovableDriveList.Add(drive)
            End If
        Next
        Return ValidRemovableDriveList.Count > 0
    End Function

    Public Sub UpdateFlashButton_Click(ByVal sender As Object, ByVal e As EventArgs) Handles UpdateFlashButton.Click, UpdateFlashButton_new.Click
        MessageBox.Show(UpdateFlashDevice(), "Update Flash Device")
    End Sub

    ''' <summary>
    ''' Asks what to copy and where, then copies; returns the message for the user.
    ''' </summary>
    Friend Function UpdateFlashDevice() As String
        If Not isEftRecentlySaved Then Return "Please save the child's record before updating the flash device."
        If Not PromptForFlashDriveSave() Then Return "No flash device was found. Please insert a flash device and try again."

        UpdateFlashOptionChosen = False
        Dim optionsForm As New ChooseSave
        optionsForm.ShowDialog()
        If Not UpdateFlashOptionChosen Then Return "The flash device update was cancelled."

        If ValidRemovableDriveList.Count = 1 Then
            Dim drive As DriveInfo = CType(ValidRemovableDriveList(0), DriveInfo)
            rootFlashDriveDirectory = drive.RootDirectory.FullName
            flashDriveSize = drive.TotalSize
            flashDriveFreeSpace = drive.AvailableFreeSpace
            flashDriveIndex = 0
        Else
            rootFlashDriveDirectory = String.Empty
            Dim driveForm As New ChooseFlashDeviceForm
            driveForm.ShowDialog()
            If rootFlashDriveDirectory = String.Empty Then Return "The flash device update was cancelled."
        End If

        ' flashDriveIndex indexes ValidRemovableDriveList, but RecursiveCopyFiles reads
        ' My.Computer.FileSystem.Drives(index), so it is handed the same drive's place in Drives.
        Dim chosen As DriveInfo = CType(ValidRemovableDriveList(CInt(flashDriveIndex)), DriveInfo)
        Dim drivesIndex As Integer = 0
        For i As Integer = 0 To My.Computer.FileSystem.Drives.Count - 1
            If My.Computer.FileSystem.Drives(i).Name = chosen.Name Then drivesIndex = i
        Next
        Return CopyToFlashDevice(drivesIndex)
    End Function

    ''' <summary>
    ''' Copies the chosen options (FlashOption1..5: the saved .eft, its medical XML, the photos, the
    ''' documents and videos folders) into rootFlashDriveDirectory\C_FLASH_UPDATE, over any earlier
    ''' copy, when they fit in flashDriveFreeSpace. drivesIndex is the drive's place in
    ''' My.Computer.FileSystem.Drives.
    ''' </summary>
    Friend Function CopyToFlashDevice(ByVal drivesIndex As Integer) As String
        Dim dest As String = Path.Combine(rootFlashDriveDirectory, Constants.C_FLASH_UPDATE)
        Dim files As New List(Of String)
        Dim folders As New List(Of String)
        If FlashOption1 Then files.Add(StatusStrip2.Items(0).Text)
        If FlashOption2 Then files.Add(MedicalInformationXMLFilename)
        If FlashOption3 Then files.AddRange(New String() {image1File, image2File, image3File, image4File, image5File, image6File})
        If FlashOption4 Then folders.Add("documents")
        If FlashOption5 Then folders.Add("videos")
        files.RemoveAll(Function(f) Not File.Exists(f))
        folders.RemoveAll(Function(d) Not Directory.Exists(AppDataDir & "\" & d))

        Dim size As Long = 0
        For Each f As String In files
            size += New FileInfo(f).Length
        Next
        For Each d As String In folders
            FileUtils.RecursiveCountFileSize(AppDataDir & "\" & d, True, size)
        Next
        If size >= flashDriveFreeSpace Then Return "The flash device does not have enough free space for the chosen files."

        Directory.CreateDirectory(dest)
        For Each f As String In files
            File.Copy(f, Path.Combine(dest, Path.GetFileName(f)), True)
        Next
        For Each d As String In folders
            Dim target As String = Path.Combine(dest, d)
            Directory.CreateDirectory(target)
            FileUtils.RecursiveCopyFiles(AppDataDir & "\" & d, target, drivesIndex, True, True)
        Next
        Return "The flash device was updated successfully."
    End Function

End Class
