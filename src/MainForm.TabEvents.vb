' Handles user actions on the videos and documents tabs and on the fingerprint boxes. Documents
' added by dialog or by drag are encrypted into the app data "documents" folder with a key and IV
' derived from the stored password, while dropped videos are copied unchanged into "videos". After
' any add, delete, move or view change, the matching list is rebuilt by DocumentsTabRead_Click or
' VideosTabRead_Click. A document's list group decides its folder: the "Default" group maps to the
' documents root and every other group to a subfolder of the same name, a rule the delete and
' ChangeCat code both follow. Column sorting keeps the sorted header in m_SortingColumn and marks
' it with a two-character prefix, and the fingerprint handlers record in per-finger flags which
' fingers received an image.
Imports System
Imports System.Security
Imports System.Security.Permissions

Imports System.IO
Imports System.Data
Imports System.Math
Imports System.Data.SqlClient
Imports Xceed.Zip
Imports Xceed.FileSystem
Imports System.Runtime.InteropServices
Imports System.Windows.Forms
Imports System.Threading.Thread
Imports log4net
Imports BriviRio.FormUtils


Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Documents Tab Globals"

#End Region

#Region "Videos and Documents ListView Globals"

#End Region

#Region "Fingerprint Globals"

#End Region

#Region "Startup Wizard"

#End Region

#Region "Tab Control Events"

    ''' <summary>
    ''' Lets the user pick one document, writes an encrypted copy into the documents root, then
    ''' rebuilds the documents list.
    ''' </summary>
    Private Sub DocumentsTabUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentsTabUpload.Click

        ' The dialog opens where the last picked file came from; initialDirDocuments is updated
        ' below only once the chosen file is found to exist.
        OpenFileDialog1.InitialDirectory = initialDirDocuments

        With OpenFileDialog1
            .Filter = C_DOC_FILTER
            .FileName = String.Empty
            ' Cancel leaves the method before any path is built or anything is written.
            If DirectCast(.ShowDialog(), DialogResult).Equals(DialogResult.Cancel) Then Return
        End With

        Dim fileNameAndPath As String = OpenFileDialog1.FileName

        Dim filename = System.IO.Path.GetFileName(fileNameAndPath)
        ' New uploads always land in the documents root, which is the folder of the "Default"
        ' group.
        Dim enc_filenameAndPath = AppDataDir + "\documents\" & filename

        'Add encrypt  extension now

        Dim info As New FileInfo(enc_filenameAndPath)

        Dim extension As String = info.Extension.ToString

        ' Inserts ".enc" before the extension, which FileInfo returns with its leading dot.
        ' Example: "C:\scans\deed.pdf" gives extension ".pdf" and target
        ' "...\documents\deed.enc.pdf"; a name with no extension gives "" and just gets ".enc"
        ' appended.
        enc_filenameAndPath = enc_filenameAndPath.Substring(0, enc_filenameAndPath.Length - extension.Length) & ".enc" & extension

        Try
            ' If the picked file no longer exists, nothing is written and no error is shown, but
            ' the list is still refreshed below.
            If System.IO.File.Exists(fileNameAndPath) Then

                'Save off directory to open file from next time user opens file open dialog

                initialDirDocuments = Path.GetDirectoryName(fileNameAndPath)

                ' The current password is kept encrypted in the config under "CurrentPassword" and
                ' is decrypted with the application's settings key before use.
                Dim curPassword As String = SecurityUtils.DecryptString128Bit(ConfigUtils.ReadSetting("CurrentPassword"), My.Settings.Key)

                ' Key and IV are both derived from the current password, so decrypting a file
                ' later needs that same password to derive them again.
                Dim key As Byte() = SecurityUtils.CreateKey(curPassword)
                Dim IV As Byte() = SecurityUtils.CreateIV(curPassword)

                SecurityUtils.EncryptOrDecryptFile(fileNameAndPath, enc_filenameAndPath, _
                                                   key, IV, SecurityUtils.CryptoAction.ActionEncrypt)
            End If


        Catch ex As Exception
            ' Chr(13) and Chr(10) form a CR LF line break that puts the exception text on its own
            ' line; Exit Sub skips the list refresh.
            MessageBox.Show("Failed Uploading File" + Chr(13) + Chr(10) + ex.Message.ToString())
            Exit Sub
        End Try

        ' Rebuilds the documents list so the new encrypted file shows up; this is also reached
        ' when the source file was missing.
        Call DocumentsTabRead_Click(sender, e, False)

    End Sub

    ''' <summary>
    ''' Sorts the videos list by the clicked column and reads the current direction from the header
    ''' text, where "&gt; " marks ascending and "&lt; " descending. Example: a first click on "Name"
    ''' gives "&gt; Name" ascending; a second click sees "&gt; ", strips it and sets "&lt; Name"
    ''' descending; a third sees no "&gt; " and returns to ascending. Clicking another column strips
    ''' the old header's prefix and starts the new one ascending.
    ''' </summary>
    Private Sub VideosTabFileList_ColumnClick(ByVal sender As Object, ByVal e As ColumnClickEventArgs) Handles VideosTabFileList.ColumnClick

        Dim clickedCol As ColumnHeader = VideosTabFileList.Columns(e.Column)
        Dim newSortOrder As System.Windows.Forms.SortOrder
        If m_SortingColumn Is Nothing Then
            newSortOrder = System.Windows.Forms.SortOrder.Ascending
        Else
            If clickedCol.Equals(m_SortingColumn) Then
                ' See if this is currently sorted in ascending order.
                If m_SortingColumn.Text.StartsWith("> ") Then
                    newSortOrder = System.Windows.Forms.SortOrder.Descending
                Else
                    newSortOrder = System.Windows.Forms.SortOrder.Ascending
                End If
            Else
                newSortOrder = System.Windows.Forms.SortOrder.Ascending
            End If
            ' Substring(2) removes the two-character marker from the previously sorted header so
            ' prefixes never stack; this relies on every header stored in m_SortingColumn carrying
            ' a marker, which the lines below ensure.
            m_SortingColumn.Text = _
                m_SortingColumn.Text.Substring(2)

        End If
        m_SortingColumn = clickedCol
        If newSortOrder = System.Windows.Forms.SortOrder.Ascending Then
            m_SortingColumn.Text = "> " + m_SortingColumn.Text
        Else
            m_SortingColumn.Text = "< " + m_SortingColumn.Text
        End If
        ' A new comparer is created on each click with the column index and direction, and Sort
        ' applies it at once.
        VideosTabFileList.ListViewItemSorter = New ListViewComparer(e.Column, newSortOrder)
        VideosTabFileList.Sort()
    End Sub

    ''' <summary>
    ''' Opens the first selected video with the program the shell associates with its extension.
    ''' </summary>
    Private Sub VideosTabFileList_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles VideosTabFileList.DoubleClick

        Dim sic As ListView.SelectedListViewItemCollection = VideosTabFileList.SelectedItems

        If sic.Count > 0 Then
            ' An item whose text is "No Videos Found" is treated like an empty selection instead
            ' of being opened as a file.
            If sic.Item(0).Text.CompareTo("No Videos Found") <> 0 Then

                Dim filename As String = AppDataDir + "\videos\" & sic.Item(0).Text
                Try
                    ' Process.Start hands the path to the shell; any failure, such as a missing
                    ' file or no associated program, shows only the file name.
                    System.Diagnostics.Process.Start(filename)
                Catch exc As Exception
                    MessageBox.Show("Cannot Open File " + Path.GetFileName(filename))
                End Try
            Else
                MessageBox.Show("Nothing Selected")
            End If
        Else
            MessageBox.Show("Nothing Selected")
        End If

    End Sub

    ''' <summary>
    ''' Deletes the first selected video after a Yes/No confirmation, then rebuilds the videos list.
    ''' </summary>
    Private Sub VideosTabDeleteFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideosTabDeleteFile.Click

        Dim sic As ListView.SelectedListViewItemCollection
        Dim filename As String

        Try
            sic = VideosTabFileList.SelectedItems
            ' With no selection Item(0) throws, and the catch turns that into the "Nothing
            ' Selected!" message.
            filename = AppDataDir + "\videos\" & sic.Item(0).Text
        Catch ex As Exception
            MessageBox.Show("Nothing Selected!")
            Exit Sub
        End Try

        Dim response As MsgBoxResult

        response = MsgBox("Are you sure you want to delete file " + sic.Item(0).Text + "?", MsgBoxStyle.YesNo, "Confirm?")

        ' vbNo equals MsgBoxResult.No; only an explicit No stops here.
        If response = vbNo Then ' User chose No.
            Exit Sub
        End If

        Try
            ' File.Delete does not throw when the file is already gone, so a stale list entry
            ' still reports "Deleted".
            File.Delete(filename)
            MessageBox.Show("File " + sic.Item(0).Text + " Deleted")
        Catch ex As Exception
            MessageBox.Show("Error Deleting File")
        End Try

        ' The list is refreshed even after a failed delete.
        Call VideosTabRead_Click(sender, e)

    End Sub

    ''' <summary>
    ''' Deletes the first selected document after confirmation, using the item's group name to find
    ''' the folder it lives in.
    ''' </summary>
    Private Sub DocumentsTabDeleteFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentsTabDeleteFile.Click

        Dim sic As ListView.SelectedListViewItemCollection
        Dim category As String
        Dim filename As String

        Try
            sic = DocumentsTabFileList.SelectedItems
            ' Group.ToString() yields the group header text; a missing selection or group throws
            ' here and is reported as "Nothing Selected!".
            category = DocumentsTabFileList.SelectedItems.Item(0).Group.ToString()
            ' "Default" documents sit in the documents root, and any other group maps to a
            ' subfolder named after it. Example: group "Deed" with item "x.enc.pdf" gives
            ' "...\documents\Deed\x.enc.pdf".
            If category.CompareTo("Default") = 0 Then
                filename = AppDataDir + "\documents\" & sic.Item(0).Text
            Else
                filename = AppDataDir + "\documents\" & category & "\" & sic.Item(0).Text
            End If
        Catch ex As Exception
            MessageBox.Show("Nothing Selected!")
            Exit Sub
        End Try

        Dim response As MsgBoxResult

        response = MsgBox("Are you sure you want to delete file " + sic.Item(0).Text + "?", MsgBoxStyle.YesNo, "Confirm?")

        ' The file is deleted only on Yes, and the list below is refreshed whatever the answer.
        If response = MsgBoxResult.Yes Then
            Try
                File.Delete(filename)
                MessageBox.Show("File " + sic.Item(0).Text + " Deleted")
            Catch ex As Exception
                MessageBox.Show("Error Deleting File")
            End Try
        End If

        Call DocumentsTabRead_Click(sender, e, False)

    End Sub

    ''' <summary>
    ''' Accepts file drops as copies; for any other data the effect is left untouched.
    ''' </summary>
    Private Sub VideosTabFileList_DragEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles VideosTabFileList.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If

    End Sub

    ''' <summary>
    ''' Same rule as the videos list: only file-drop data is accepted, as a copy.
    ''' </summary>
    Private Sub DocumentsTabFileList_DragEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DocumentsTabFileList.DragEnter

        If e.Data.GetDataPresent(DataFormats.FileDrop) Then
            e.Effect = DragDropEffects.Copy
        End If

    End Sub

    ''' <summary>
    ''' Encrypts a dropped file into the documents root in the same way as the upload button, then
    ''' refreshes the list.
    ''' </summary>
    Private Sub DocumentsTabFileList_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles DocumentsTabFileList.DragDrop
        Try
            ' FileDrop data is an array of paths; only the first is used, so dropping several
            ' files adds just one.
            Dim fileNameAndPath As String = CType(e.Data.GetData(DataFormats.FileDrop), Array).GetValue(0).ToString()

            Dim filename = System.IO.Path.GetFileName(fileNameAndPath)
            Dim enc_filenameAndPath = AppDataDir + "\documents\" & filename

            'Add encrypt  extension now

            Dim info As New FileInfo(enc_filenameAndPath)

            Dim extension As String = info.Extension.ToString

            ' Same naming rule as the upload button: "report.docx" becomes "report.enc.docx".
            enc_filenameAndPath = enc_filenameAndPath.Substring(0, enc_filenameAndPath.Length - extension.Length) & ".enc" & extension

            Try
                If System.IO.File.Exists(fileNameAndPath) Then

                    'Save off directory to open file from next time user opens file open dialog

                    initialDirDocuments = Path.GetDirectoryName(fileNameAndPath)

                    Dim curPassword As String = SecurityUtils.DecryptString128Bit(ConfigUtils.ReadSetting("CurrentPassword"), My.Settings.Key)

                    Dim key As Byte() = SecurityUtils.CreateKey(curPassword)
                    Dim IV As Byte() = SecurityUtils.CreateIV(curPassword)

                    SecurityUtils.EncryptOrDecryptFile(fileNameAndPath, enc_filenameAndPath, _
                                                       key, IV, SecurityUtils.CryptoAction.ActionEncrypt)
                End If


            Catch ex As Exception
                ' An encryption failure shows its message and skips the refresh; failures while
                ' reading the drop data go to the outer handler instead.
                MessageBox.Show("Failed Uploading File" + Chr(13) + Chr(10) + ex.Message.ToString())
                Exit Sub
            End Try

            Call DocumentsTabRead_Click(sender, e, False)
        Catch exc As Exception
            MessageBox.Show("Error Doing Drag/Drop")
        End Try

    End Sub

    ''' <summary>
    ''' Copies a dropped file into the videos folder without encryption, then rebuilds the videos
    ''' list.
    ''' </summary>
    Private Sub VideosTabFileList_DragDrop(ByVal sender As Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles VideosTabFileList.DragDrop
        Try
            ' Only the first path of a multi-file drop is used.
            Dim fileNameAndPath As String = CType(e.Data.GetData(DataFormats.FileDrop), Array).GetValue(0).ToString()

            Dim filename = System.IO.Path.GetFileName(fileNameAndPath)
            Dim filenameToSave = AppDataDir + "\videos\" & filename

            Try
                If System.IO.File.Exists(fileNameAndPath) Then

                    ' File.Copy without the overwrite argument throws when a video of that name
                    ' already exists, which leads to the "Failed Uploading File" message and skips
                    ' the refresh.
                    System.IO.File.Copy(fileNameAndPath, filenameToSave)
                    MsgBox("File Succesfuly Added")
                End If


            Catch ex As Exception
                MessageBox.Show("Failed Uploading File" + Chr(13) + Chr(10) + ex.Message.ToString())
                Exit Sub
            End Try

            Call VideosTabRead_Click(sender, e)

        Catch exc As Exception
            MessageBox.Show("Error Doing Drag/Drop")
        End Try

    End Sub

    ''' <summary>
    ''' Switches both file lists to large icons, whichever of the three controls raised the event,
    ''' gives the icon buttons a one-pixel border and clears the border from the details buttons.
    ''' </summary>
    Private Sub IconsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IconsToolStripMenuItem.Click, btnIconView.Click, btnIconView2.Click

        DetailsToolStripMenuItem.Checked = False
        IconsToolStripMenuItem.Checked = True

        DocumentsTabFileList.View = View.LargeIcon
        VideosTabFileList.View = View.LargeIcon

        btnDetailsView.FlatAppearance.BorderSize = 0
        btnDetailsView2.FlatAppearance.BorderSize = 0
        btnIconView.FlatAppearance.BorderSize = 1
        btnIconView2.FlatAppearance.BorderSize = 1

        ' Tab index 6 is the videos tab (the medical tab's Next button and the documents tab's
        ' Prev button both select it), so only the visible list is reread; any other tab rereads
        ' the documents list.
        If TabControl1.SelectedIndex = 6 Then
            Call VideosTabRead_Click(sender, e)
        Else
            Call DocumentsTabRead_Click(sender, e, False)
        End If

    End Sub

    ''' <summary>
    ''' Mirrors the icons handler for the details view, with the same checks, borders and reload
    ''' rule but the states swapped.
    ''' </summary>
    Private Sub DetailsToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DetailsToolStripMenuItem.Click, btnDetailsView.Click, btnDetailsView2.Click

        IconsToolStripMenuItem.Checked = False
        DetailsToolStripMenuItem.Checked = True

        DocumentsTabFileList.View = View.Details
        VideosTabFileList.View = View.Details

        btnDetailsView.FlatAppearance.BorderSize = 1
        btnDetailsView2.FlatAppearance.BorderSize = 1
        btnIconView.FlatAppearance.BorderSize = 0
        btnIconView2.FlatAppearance.BorderSize = 0

        If TabControl1.SelectedIndex = 6 Then
            Call VideosTabRead_Click(sender, e)
        Else
            Call DocumentsTabRead_Click(sender, e, False)
        End If

    End Sub

#End Region

#Region "Change Category Member Functions"

    ''' <summary>
    ''' Opens the Categories dialog preset with the selected document's group name and list index,
    ''' then rebuilds the documents list once the dialog closes.
    ''' </summary>
    Private Sub ChangeDocumentCategoryToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChangeDocumentCategoryToolStripMenuItem.Click

        ' Any exception in this block is discarded with no message, so a failure in the dialog or
        ' the refresh leaves the list as it was.
        Try
            If DocumentsTabFileList.SelectedItems.Count > 0 Then

                Categories.EnterCat = DocumentsTabFileList.SelectedItems.Item(0).Group.ToString()
                Categories.EnterID = DocumentsTabFileList.SelectedItems.Item(0).Index
                ' ShowDialog blocks until the dialog closes, so the refresh below sees whatever it
                ' changed.
                Categories.ShowDialog()

                DocumentsTabRead_Click(sender, e, False)
            End If
        Catch ex As Exception

        End Try

    End Sub
#End Region

#Region "Tab Navigation Events"
    ''' <summary>
    ''' Wizard navigation uses fixed tab indices: 5 is the tab before videos, 6 is videos and 7 is
    ''' documents.
    ''' </summary>
    Private Sub MedicalNextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MedicalNextButton.Click
        TabControl1.SelectedIndex = 6
    End Sub

    Private Sub VideoTabNextButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoTabNextButton.Click
        TabControl1.SelectedIndex = 7
    End Sub

    Private Sub VideoTabPrevButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoTabPrevButton.Click
        TabControl1.SelectedIndex = 5
        ' After going back to tab 5, focus moves to that tab's wizard bar.
        WhiteWizardBar6.Focus()
    End Sub

    Private Sub DocsTabPrevButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocsTabPrevButton.Click
        TabControl1.SelectedIndex = 6
    End Sub

    ''' <summary>
    ''' Moves the selected document's file into the folder for NewCat and regroups its list item.
    ''' Example: "deed.enc.pdf" in "Default" moved to "Deed" goes from "...\documents\deed.enc.pdf"
    ''' to "...\documents\Deed\deed.enc.pdf", and moving it back to "Default" reverses the paths.
    ''' </summary>
    Private Sub ChangeCat(ByVal NewCat As String)

        If DocumentsTabFileList.SelectedItems.Count <= 0 Then
            Exit Sub
        End If

        Dim category As String = DocumentsTabFileList.SelectedItems.Item(0).Group.ToString()
        ' Index is the item's position in Items and is used below to reach the same item again.
        Dim idx As Integer = DocumentsTabFileList.SelectedItems.Item(0).Index

        'Unselected Item
        If idx < 0 Then Exit Sub

        ' No Change
        If category.CompareTo(NewCat) = 0 Then Exit Sub

        Dim CurItem As String = DocumentsTabFileList.Items(idx).Text
        ' For a named category the file is in the subfolder of that name; the next check switches
        ' to the root when the current group is "Default".
        Dim OldFile = AppDataDir + "\documents\" & category & "\" & CurItem

        If category.CompareTo("Default") = 0 Then
            OldFile = AppDataDir + "\documents\" & CurItem
        End If

        Dim NewFile = AppDataDir + "\documents\" & NewCat & "\" & CurItem

        If NewCat.CompareTo("Default") = 0 Then
            NewFile = AppDataDir + "\documents\" & CurItem
        End If

        ' The target folder is created on first use; if that fails the message is shown and the
        ' move is still tried, and a failed move then ends the method.
        If Not (Directory.Exists(AppDataDir & "\documents\" & NewCat)) Then
            Try
                Directory.CreateDirectory(AppDataDir & "\documents\" & NewCat)
            Catch ex As Exception
                MessageBox.Show("Failed" + Chr(13) + Chr(10) + ex.Message.ToString())
            End Try
        End If

        Try
            ' A missing source file is skipped without an error, and the item is still regrouped.
            If System.IO.File.Exists(OldFile) Then
                ' File.Move throws if NewFile already exists; the catch shows the message and
                ' exits before the item is regrouped.
                System.IO.File.Move(OldFile, NewFile)
            End If

        Catch ex As Exception
            MessageBox.Show("Failed" + Chr(13) + Chr(10) + ex.Message.ToString())
            Exit Sub
        End Try

        ' Groups(NewCat) looks the group up by key, and DocumentsTabRead_Click then rebuilds the
        ' list from disk.
        DocumentsTabFileList.Items(idx).Group = DocumentsTabFileList.Groups(NewCat)
        DocumentsTabRead_Click(False, EventArgs.Empty, False)

    End Sub

    Private Sub RepordCardToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RepordCardToolStripMenuItem.Click

        ' Each of these menu items passes a fixed category name, which is both the list group key
        ' and the subfolder name under documents.
        ChangeCat("Report Card")

    End Sub

    Private Sub AwardCertificateToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AwardCertificateToolStripMenuItem.Click

        ChangeCat("Award")

    End Sub

    Private Sub DiplomaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DiplomaToolStripMenuItem.Click

        ChangeCat("Diploma")

    End Sub

    Private Sub DeedToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DeedToolStripMenuItem.Click

        ChangeCat("Deed")

    End Sub

    Private Sub WillToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WillToolStripMenuItem.Click

        ChangeCat("Will")

    End Sub

    Private Sub TitleToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TitleToolStripMenuItem.Click

        ChangeCat("Title")

    End Sub

    Private Sub OfficeVisitToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OfficeVisitToolStripMenuItem.Click

        ChangeCat("Office Visit")

    End Sub

    Private Sub OtherMedicalToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OtherMedicalToolStripMenuItem.Click

        ChangeCat("Other Medical")

    End Sub

    Private Sub InsuranceToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InsuranceToolStripMenuItem.Click

        ChangeCat("Insurance")

    End Sub

#End Region

#Region "NewStart Option"
    ''' <summary>
    ''' Stores the start choice in NewStartOption before calling New_Click, so it is already set
    ''' when New_Click runs; the three picture boxes pass 0, 5 and 7.
    ''' </summary>
    Private Sub PictureBox14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox14.Click
        NewStartOption = 0
        Call New_Click(sender, e)
    End Sub
    Private Sub PictureBox15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox15.Click
        NewStartOption = 5
        Call New_Click(sender, e)
    End Sub
    Private Sub PictureBox16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox16.Click
        NewStartOption = 7
        Call New_Click(sender, e)
    End Sub
#End Region

#Region "Fingerprint Drag & Drop"

    ''' <summary>
    ''' Shows the dropped image on the right-thumb box, then passes the box's background image, the
    ''' finger's file field and its constant to ImageUtils.FingerAddedDragEvent.
    ''' </summary>
    Private Sub RightThumb_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles RightThumb.DragDrop

        ImageUtils.ShowDraggedPicture(RightThumb, sender, e)
        ImageUtils.FingerAddedDragEvent(RightThumb.BackgroundImage, fpImage_RThumbFile, C_RTHUMB)

        ' The per-finger flag is set only when an image ended up on the box and is never cleared
        ' by these handlers, so a later failed drop keeps an earlier True.
        If RightThumb.BackgroundImage IsNot Nothing Then
            fpImage_RThumbPSet = True
        End If

    End Sub

    ''' <summary>
    ''' Same steps as the right thumb, with the right index finger's own file field, constant and
    ''' flag.
    ''' </summary>
    Private Sub RightIndex_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles RightIndex.DragDrop

        ImageUtils.ShowDraggedPicture(RightIndex, sender, e)
        ImageUtils.FingerAddedDragEvent(RightIndex.BackgroundImage, fpImage_RIndexFile, C_RINDEX)

        If RightIndex.BackgroundImage IsNot Nothing Then
            fpImage_RIndexPSet = True
        End If

    End Sub

    ''' <summary>
    ''' Same steps for the right middle finger.
    ''' </summary>
    Private Sub RightMiddle_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles RightMiddle.DragDrop
        ImageUtils.ShowDraggedPicture(RightMiddle, sender, e)
        ImageUtils.FingerAddedDragEvent(RightMiddle.BackgroundImage, fpImage_RMiddleFile, C_RMIDDLE)

        If RightMiddle.BackgroundImage IsNot Nothing Then
            fpImage_RMiddlePSet = True
        End If

    End Sub

    ''' <summary>
    ''' Same steps for the right ring finger.
    ''' </summary>
    Private Sub RightRing_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles RightRing.DragDrop
        ImageUtils.ShowDraggedPicture(RightRing, sender, e)
        ImageUtils.FingerAddedDragEvent(RightRing.BackgroundImage, fpImage_RRingFile, C_RRING)

        If RightRing.BackgroundImage IsNot Nothing Then
            fpImage_RRingPSet = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps for the right little finger.
    ''' </summary>
    Private Sub RightLittle_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles RightLittle.DragDrop
        ImageUtils.ShowDraggedPicture(RightLittle, sender, e)
        ImageUtils.FingerAddedDragEvent(RightLittle.BackgroundImage, fpImage_RLittleFile, C_RLITTLE)

        If RightLittle.BackgroundImage IsNot Nothing Then
            fpImage_RLittlePSet = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps for the left thumb.
    ''' </summary>
    Private Sub LeftThumb_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LeftThumb.DragDrop
        ImageUtils.ShowDraggedPicture(LeftThumb, sender, e)
        ImageUtils.FingerAddedDragEvent(LeftThumb.BackgroundImage, fpImage_LThumbFile, C_LTHUMB)

        If LeftThumb.BackgroundImage IsNot Nothing Then
            fpImage_LThumbPSet = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps for the left index finger.
    ''' </summary>
    Private Sub LeftIndex_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LeftIndex.DragDrop
        ImageUtils.ShowDraggedPicture(LeftIndex, sender, e)
        ImageUtils.FingerAddedDragEvent(LeftIndex.BackgroundImage, fpImage_LIndexFile, C_LINDEX)

        If LeftIndex.BackgroundImage IsNot Nothing Then
            fpImage_LIndexPSet = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps for the left middle finger.
    ''' </summary>
    Private Sub LeftMiddle_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LeftMiddle.DragDrop
        ImageUtils.ShowDraggedPicture(LeftMiddle, sender, e)
        ImageUtils.FingerAddedDragEvent(LeftMiddle.BackgroundImage, fpImage_LMiddleFile, C_LMIDDLE)

        If LeftMiddle.BackgroundImage IsNot Nothing Then
            fpImage_LMiddlePSet = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps for the left ring finger.
    ''' </summary>
    Private Sub LeftRing_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LeftRing.DragDrop
        ImageUtils.ShowDraggedPicture(LeftRing, sender, e)
        ImageUtils.FingerAddedDragEvent(LeftRing.BackgroundImage, fpImage_LRingFile, C_LRING)

        If LeftRing.BackgroundImage IsNot Nothing Then
            fpImage_LRingPSet = True
        End If
    End Sub

    ''' <summary>
    ''' Same steps for the left little finger, the last of the ten finger boxes.
    ''' </summary>
    Private Sub LeftLittle_DragDrop(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DragEventArgs) Handles LeftLittle.DragDrop
        ImageUtils.ShowDraggedPicture(LeftLittle, sender, e)
        ImageUtils.FingerAddedDragEvent(LeftLittle.BackgroundImage, fpImage_LLittleFile, C_LLITTLE)

        If LeftLittle.BackgroundImage IsNot Nothing Then
            fpImage_LLittlePSet = True
        End If
    End Sub

#End Region

End Class
