Imports System.IO
''' <summary>
''' Shared helpers that build the alert zip, send it to the alert web service and pick the removable
''' drive to update.
''' </summary>
Friend Class AlertUtils

    ''' <summary>
    ''' Uploads the file using web service.
    ''' </summary>
    ''' <param name="activationCode">The activation code.</param>
    ''' <returns></returns>
    Public Shared Function uploadFileUsingWebService(ByVal activationCode As String) As String
        Dim fileContents() As Byte
        Dim uservice As New BackendService 'Generated from uploading the Webservice.wsdl to the app at "Project->Add Web Reference".. this creates a class
        Dim result As String
        Try
            ' The whole zip is read into one array, and the service gets it as a single argument,
            ' so the file must fit in memory.
            fileContents = My.Computer.FileSystem.ReadAllBytes(MainForm.getTmpPath() & Constants.C_ALERT_ZIP_FILE)

            'Take the contents of the chosen file and convert them to a byte array to be passed to the service.
            result = uservice.InitiateAlert(activationCode, activationCode & Constants.C_ZIP, Constants.C_ZIP, fileContents)
        Catch ex As Exception
            'Need to alert the user that something went wrong, the file upload is close to done
            result = Constants.C_ERR_FILE_UPLOAD_NOT_COMPLETED & ex.Message
        End Try

        ' This never throws. The caller gets either the service reply or
        ' C_ERR_FILE_UPLOAD_NOT_COMPLETED followed by the exception text, and must test the text
        ' to tell them apart.
        Return result
    End Function

    ''' <summary>
    ''' Issues the alert.
    ''' </summary>
    ''' <param name="sPath">The s path.</param>
    ''' <returns></returns>
    Public Shared Function IssueAlert(ByVal sPath As String)
        Dim finfo As New FileInfo(sPath)
        Dim dir As New DirectoryInfo(finfo.DirectoryName)
        Dim zipFileToOpen As String = Nothing
        Dim dirFile As FileInfo
        ' A VB upper bound gives Length + 2 slots. With 3 files the bound is 4, so slots 0 to 4
        ' exist: the files fill 0 to 2, the status-strip entry takes 3, and 4 stays Nothing.
        Dim filelist(dir.GetFiles().Length + 1) As String
        Dim ctr As Integer = 0
        Dim loopctr As Integer = 0

        zipFileToOpen = MainForm.getTmpPath() & Constants.C_ALERT_ZIP_FILE

        For Each dirFile In dir.GetFiles("*.*")
            ' Only files directly in the folder of sPath are listed; subfolders are not walked.
            filelist(ctr) = finfo.DirectoryName & Constants.C_FILESEP & dirFile.Name
            ctr = ctr + 1
        Next
        ' This tries up to 100 incremented names. If all are taken, the last candidate is used as
        ' it stands.
        While (File.Exists(zipFileToOpen) And loopctr < 100)
            zipFileToOpen = FileUtils.IncrementZipFileName(zipFileToOpen)
            loopctr = loopctr + 1
        End While
        ' Reset so the desktop copy gets its own 100 tries.
        loopctr = 0
        ' The text of the first status-strip item becomes the last entry of the zip list.
        filelist(ctr) = MainForm.StatusStrip2.Items(0).Text
        ZipUtils.CreateZipFile(filelist, zipFileToOpen)

        'Copy the alert zip file to the desktop folder
        Try
            Dim tmpFile As String = FileUtils.GetDesktopFolderPath() & Constants.C_FILESEP & Constants.C_ALERT_ZIP_FILE
            While (File.Exists(tmpFile) And loopctr < 100)
                tmpFile = FileUtils.IncrementZipFileName(tmpFile)
                loopctr = loopctr + 1
            End While
            My.Computer.FileSystem.CopyFile(zipFileToOpen, tmpFile)
        Catch ex As System.Exception
            ' A failed desktop copy only goes to the console. The temp zip is still returned.
            Console.WriteLine("Error while copying alert zip file to desktop: " & ex.Message)
            'Do not issue a prompt to the user here for this issue, just log the error and continue
        End Try

        ' This may be an incremented name rather than C_ALERT_ZIP_FILE itself.
        Return zipFileToOpen

    End Function

    ''' <summary>
    ''' Gets the available removable drive.
    ''' </summary>
    ''' <returns></returns>
    Public Shared Function getAvailableRemovableDrive() As String
        Dim driveLetter As String
        Dim flashFound As Boolean = False
        Dim driveAvail As Boolean = False
        Dim driveCount As Integer = 0
        Dim availDrive As DriveInfo = Nothing
        For Each drive As DriveInfo In My.Computer.FileSystem.Drives
            With drive
                If drive.IsReady Then
                    If .DriveType = DriveType.Removable Then
                        If .VolumeLabel.ToUpper = "GALROVIO" Then
                            flashFound = True
                        Else
                            If flashFound = False Then
                                driveCount = driveCount + 1
                                driveAvail = True
                                availDrive = drive
                            End If
                        End If
                    End If
                End If
                ' Once a drive labelled GALROVIO has been seen, the user is asked about that
                ' drive. Cancelling ends the search with Nothing.
                If flashFound Then
                    If MessageBox.Show("Drive " & drive.Name & " will have all of its contents deleted.  Proceed?", Constants.C_APP_WARNING, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = DialogResult.OK Then
                        driveLetter = drive.RootDirectory.FullName
                        Return driveLetter
                    Else
                        MessageBox.Show("Action Cancelled")
                        Return Nothing
                    End If
                End If
            End With
        Next drive
        If driveAvail Then
            ' A second unlabelled removable drive, with no labelled one found, ends
            ' the search with Nothing.
            If driveCount > 1 Then
                ValidationUtils.WarnBox("More than one drive available - Please remove all but the drive being updated.")
                Return Nothing
            Else
                If MessageBox.Show("Drive " & availDrive.Name & " will have all of its contents deleted.  Proceed?", Constants.C_APP_WARNING, MessageBoxButtons.OKCancel, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1) = DialogResult.OK Then
                    driveLetter = availDrive.RootDirectory.FullName
                    Return driveLetter
                Else
                    MessageBox.Show("Action Cancelled")
                End If
            End If
        End If
        ' Nothing means no drive was chosen: none qualified, or every prompt was cancelled.
        Return Nothing
    End Function


End Class
