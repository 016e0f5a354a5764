Imports System
Imports System.IO
Imports System.Web.Services
Imports BriviRio.FileUtils
Imports BriviRio.ValidationUtils

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

    'Variables

    'ValidateEFTAndAddImages
    '------------------------
    'validates the EFT Data and, if valid, stores the input and adds the images to the EFT Model.
    Private Function ValidateEFTAndAddImages() As Boolean
        ' A new set of data objects is built on every call, so nothing from an earlier validation
        ' is reused.
        childDescriptionData = New ChildInfoDescription
        childInfoData = New ChildInfoIdentity
        childFingerPrintData = New ChildInfoFingerprints
        childPhotoData = New ChildInfoPhoto
        childThirdPartyContacts = New ChildThirdPartyContacts

        ' Add validate for new fields
        childPhotoData.Validate()

        ' And (not AndAlso) is used, so all three Validate calls always run, even after one fails,
        ' and SaveData runs only when every one returns True.
        If childDescriptionData.Validate() And childInfoData.Validate() And childThirdPartyContacts.Validate Then
            Call childDescriptionData.SaveData()
            Call childInfoData.SaveData()
            Call childThirdPartyContacts.SaveData()
        Else
            Return False
        End If

        'added code for adding images to the EFT File 
        FileUtils.RemoveType10RecordImage(Constants.C_FACE)
        FileUtils.RemoveType10RecordImage(Constants.C_RIGHT)
        FileUtils.RemoveType10RecordImage(Constants.C_LEFT)
        FileUtils.RemoveType10RecordImage(Constants.C_MARK1)
        FileUtils.RemoveType10RecordImage(Constants.C_MARK2)
        FileUtils.RemoveType10RecordImage(Constants.C_BACK)
        StoreDroppedFingerprints(False)

        ' A slot is added only when its flag is True; the matching file name is not checked here.
        If image1Set = True Then
            FileUtils.AddType10RecordImage(image1File, Constants.C_FACE)
        End If
        If image2Set = True Then
            FileUtils.AddType10RecordImage(image2File, Constants.C_RIGHT)
        End If
        If image3Set = True Then
            FileUtils.AddType10RecordImage(image3File, Constants.C_LEFT)
        End If
        If image4Set = True Then
            FileUtils.AddType10RecordImage(image4File, Constants.C_MARK1)
        End If
        If image5Set = True Then
            FileUtils.AddType10RecordImage(image5File, Constants.C_MARK2)
        End If
        If image6Set = True Then
            FileUtils.AddType10RecordImage(image6File, Constants.C_BACK)
        End If
        StoreDroppedFingerprints(True)

        Return True
    End Function

    'SaveFile_Click
    '---------------
    'Event handler.  Validates data and either calls SaveFileAs_click to save the data or writes it directly to the file.
    Private Sub SaveFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SaveToolStripMenuItem.Click, SaveToolStripButton.Click, SaveButton_new.Click, SaveButton.Click, ToolStripMenuItem3.Click
        Dim stat As Integer = 0
        If Not isEftFileOpen Then
            MessageBox.Show("Nothing to Save.", "Information")
        Else
            SaveFileDialog1.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments
            If MustForceSaveAsDialog() = True Then
                SaveFileAs_Click(sender, e)
            Else
                Dim valid As Boolean = ValidateEFTAndAddImages()
                ' Checks run in this order: form data and images, then the demo file path
                ' (compared ordinal, ignoring case), then medical information. Nothing is written
                ' until all of them pass.
                If Not valid Then
                    'if things aren't valid, don't save...
                ElseIf (My.Application.Info.DirectoryPath + "\demo.eft").Equals(sOpenedFile, StringComparison.OrdinalIgnoreCase) Then
                    'Verify the User is Not Saving the Demo EFT
                    MessageBox.Show("Please Choose Another File Name." + vbCrLf + "Default Demo.EFT File Should Be Left Intact", "Information")
                    ' The demo file is never overwritten; the user is sent to Save As for a new
                    ' name.
                    SaveFileAs_Click(sender, e)
                ElseIf Not (childMedicalInformation Is Nothing) AndAlso Not childMedicalInformation.Validate() Then
                    ' Medical information is checked only when it exists; Nothing skips this check
                    ' and the save of its XML.
                    Return
                Else   'everything is valid so save the file and display the successful save
                    ' stat comes back as 0 on success; any other value means the EFT was not
                    ' written.
                    FileUtils.SaveEFT(stat)
                    If stat = 0 Then
                        If Not (childMedicalInformation Is Nothing) Then
                            ' The medical XML is written only after the EFT save has succeeded.
                            childMedicalInformation.Save(MedicalInformationXMLFilename)
                        End If
                        MessageBox.Show("EFT Saved Successfully.", "File Save Status")
                        ' OpenFile_Click reads this flag to decide whether to ask about unsaved
                        ' changes.
                        isEftRecentlySaved = True
                        If PromptForFlashDriveSave() = True Then
                            Dim r As DialogResult = MessageBox.Show("Would you also like to update the Life-Prints flash device?", "Update Flash Device", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                            ' Only Yes updates the device; No and Cancel both just skip it.
                            If DialogResult.Yes = r Then
                                UpdateFlashButton_Click(sender, e)
                            End If
                        End If
                    Else
                        ErrBox("Error Saving EFT")
                    End If
                End If
            End If

        End If

    End Sub

    'SaveFileAs_Click
    '-----------------
    'Event handler. Validates data and prompts for a file name, then saves a copy.
    'The prompt is provided by SaveFileDialog1.ShowDialog().
    Private Sub SaveFileAs_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SaveAsToolStripMenuItem.Click
        ' If validation fails, this returns before the file dialog is shown.
        Dim valid As Boolean = ValidateEFTAndAddImages()
        If Not valid Then Return

        childDescriptionData = New ChildInfoDescription
        childInfoData = New ChildInfoIdentity
        childFingerPrintData = New ChildInfoFingerprints
        childPhotoData = New ChildInfoPhoto
        childThirdPartyContacts = New ChildThirdPartyContacts

        If childDescriptionData.Validate() And childInfoData.Validate() And childThirdPartyContacts.Validate Then
            Call childDescriptionData.SaveData()
            Call childInfoData.SaveData()
            Call childThirdPartyContacts.SaveData()
        Else
            Return
        End If

        If Not (childMedicalInformation Is Nothing) AndAlso Not childMedicalInformation.Validate() Then
            Return
        End If

        With SaveFileDialog1
            .Filter = Constants.C_EFT_FILTER
            .FileName = String.Empty
            ' FileName is cleared so the dialog starts empty; Cancel leaves the record unsaved.
            If .ShowDialog().Equals(DialogResult.Cancel) Then Return
        End With

        Dim stat As Integer = 0

        ' When the demo path is chosen, only the message is shown and nothing is saved; the user
        ' must start Save As again.
        If (My.Application.Info.DirectoryPath + "\demo.eft").Equals(SaveFileDialog1.FileName, StringComparison.OrdinalIgnoreCase) Then
            'Verify the User is Not Overwritting the Demo EFT
            MessageBox.Show("Please Choose Another File Name." + vbCrLf + "Default Demo.EFT File Should Be Left Intact", "Information")
        Else     'all data was valid and the user file name is good so save the file
            FileUtils.SaveEFTAs(stat, SaveFileDialog1.FileName)

            If stat = 0 Then


                ' The open dialog in OpenFile_Click later starts in this directory.
                EFTSaveDir = Directory.GetCurrentDirectory()
                ' The saved file is now the open record, so Save and the medical XML go with it.
                sOpenedFile = SaveFileDialog1.FileName
                StatusStrip2.Items(0).Text = SaveFileDialog1.FileName   'Code to Display the FileName on the StatusStrip

                If Not (childMedicalInformation Is Nothing) Then
                    childMedicalInformation.Save(MedicalInformationXMLFilename)
                End If

                MessageBox.Show("EFT Saved Successfully.", "File Save Status")
                isEftRecentlySaved = True
                ToolStripStatusLabel1.Text = SaveFileDialog1.FileName
                If PromptForFlashDriveSave() = True Then
                    Dim r As DialogResult = MessageBox.Show("Would you also like to update the Life-Prints flash device?", "Update Flash Device", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
                    If DialogResult.Yes = r Then
                        UpdateFlashButton_Click(sender, e)
                    End If
                End If
                ' This Return skips the error box, which is reached only when stat is not 0.
                Return
            End If
            ErrBox("Error Saving EFT")
        End If
    End Sub

    'OpenFile_Click
    '--------------
    'Event Handler.  Allows the used to save the current EFT if any then asks the user which file to open. Calls OpenEFTFile which
    'serves as the main logic for this action.
    Private Sub OpenFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OpenToolStripMenuItem.Click, ToolStripButton2.Click, Button4.Click, Button4_new.Click, ToolStripMenuItem2.Click
        ' The prompt appears only when a file is open and has not been saved since its last
        ' change. No, or Yes followed by a successful save, then closes the current record;
        ' Cancel or a failed save keeps it.
        If (IsEftFileOpen = True And Not IsEFTRecentlySaved) Then
            Dim r As DialogResult = MessageBox.Show("Would you like to save the current file before opening another file?", "Save Current File", MessageBoxButtons.YesNoCancel, MessageBoxIcon.Question)
            If r = DialogResult.Yes Then
                SaveFile_Click(sender, e)
                If Not isEftRecentlySaved Then Exit Sub
            ElseIf r = DialogResult.Cancel Then
                Exit Sub
            End If
            ClosedEftApplicationState()
        End If
        ' EFTSaveDir is set only by a successful Save As.
        OpenFileDialog1.InitialDirectory = EFTSaveDir
        With OpenFileDialog1
            .Filter = Constants.C_EFT_FILTER
            .FileName = String.Empty
            If .ShowDialog().Equals(DialogResult.Cancel) Then Return
        End With

        Dim selectedFile As String = OpenFileDialog1.FileName
        sOpenedFile = OpenFileDialog1.FileName
        ' Only the extension is checked, ignoring case; the file contents are not examined here.
        If Not selectedFile.ToLower.EndsWith(".eft") Then
            MessageBox.Show("The specified file does not appear to be a valid Life-Prints file.", Constants.C_APP_WARNING, MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Return
        End If
        'Block added so the Save Button would not be enabled even though the file was successfully saved
        isEftRecentlySaved = False
        ' The form is repainted before the load starts.
        Me.Refresh()

        ' Added to show status

        Dim progDlg As ThreadedProgressIndicatorForm = New ThreadedProgressIndicatorForm

        progDlg.Title = "Opening"
        progDlg.Message = "Opening Life-Prints files, Please wait."
        ' The progress window stays up while OpenEFTFile runs and is closed after it returns.
        progDlg.Display()

        OpenEFTFile(selectedFile, progDlg)

        progDlg.Close()
    End Sub

End Class
