Imports System.IO
Imports System.Runtime.InteropServices

Partial Public Class MainForm
    Inherits System.Windows.Forms.Form

#Region "Documents and Videos Tabs"

    ''' <summary>
    ''' Opens the Categories dialog for the selected document; it sits on the documents list's
    ''' ContextMenuStrip1 beside the category items.
    ''' </summary>
    Friend WithEvents ChangeDocumentCategoryToolStripMenuItem As New System.Windows.Forms.ToolStripMenuItem("Change Category...")

    ''' <summary>
    ''' Rebuilds the documents list from AppDataDir\documents: files in the folder itself belong to
    ''' the "Default" group, files in a subfolder to the group named after it. Columns are name,
    ''' size, type, category, date (WebUtils.CreateDocumentsPage reads them in that order). With
    ''' view True the selected document is first decrypted into the temp folder and opened.
    ''' </summary>
    Public Sub DocumentsTabRead_Click(ByVal sender As Object, ByVal e As EventArgs, ByVal view As Boolean)

        Dim docDir As String = AppDataDir + "\documents\"
        If Not Directory.Exists(docDir) Then Directory.CreateDirectory(docDir)

        If view Then
            Dim sic As ListView.SelectedListViewItemCollection = DocumentsTabFileList.SelectedItems
            If sic.Count > 0 AndAlso sic.Item(0).Text.CompareTo("No Documents Found") <> 0 Then
                Dim category As String = sic.Item(0).Group.ToString()
                Dim filename As String = docDir & category & "\" & sic.Item(0).Text
                If category.CompareTo("Default") = 0 Then filename = docDir & sic.Item(0).Text

                ' report.enc.pdf is viewed as report.pdf
                Dim plainName As String = sic.Item(0).Text
                If plainName.LastIndexOf(".enc") >= 0 Then plainName = plainName.Remove(plainName.LastIndexOf(".enc"), 4)
                Dim tmpFile As String = getTmpPath() & plainName
                Try
                    Directory.CreateDirectory(getTmpPath())
                    Dim curPassword As String = SecurityUtils.DecryptString128Bit(ConfigUtils.ReadSetting("CurrentPassword"), My.Settings.Key)
                    SecurityUtils.EncryptOrDecryptFile(filename, tmpFile, SecurityUtils.CreateKey(curPassword), _
                                                       SecurityUtils.CreateIV(curPassword), SecurityUtils.CryptoAction.ActionDecrypt)
                    System.Diagnostics.Process.Start(tmpFile)
                Catch exc As Exception
                    MessageBox.Show("Cannot Open File " + plainName)
                End Try
            Else
                MessageBox.Show("Nothing Selected")
            End If
        End If

        DocumentsTabFileList.BeginUpdate()
        DocumentsTabFileList.Items.Clear()
        DocumentsTabFileList.Groups.Clear()
        DocumentsTabFileList.View = If(IconsToolStripMenuItem.Checked, System.Windows.Forms.View.LargeIcon, System.Windows.Forms.View.Details)

        DocumentsTabFileList.Groups.Add("Default", "Default")
        AddFileItems(DocumentsTabFileList, docDir, DocumentsTabFileList.Groups("Default"))
        For Each subDir As String In Directory.GetDirectories(docDir)
            Dim category As String = Path.GetFileName(subDir)
            DocumentsTabFileList.Groups.Add(category, category)
            AddFileItems(DocumentsTabFileList, subDir, DocumentsTabFileList.Groups(category))
        Next

        If DocumentsTabFileList.Items.Count = 0 Then DocumentsTabFileList.Items.Add("No Documents Found")
        DocumentsTabFileList.EndUpdate()

    End Sub

    ''' <summary>
    ''' Rebuilds the videos list from AppDataDir\videos: name, size, type, date.
    ''' </summary>
    Public Sub VideosTabRead_Click(ByVal sender As Object, ByVal e As EventArgs)

        Dim videoDir As String = AppDataDir + "\videos\"
        If Not Directory.Exists(videoDir) Then Directory.CreateDirectory(videoDir)

        VideosTabFileList.BeginUpdate()
        VideosTabFileList.Items.Clear()
        VideosTabFileList.View = If(IconsToolStripMenuItem.Checked, System.Windows.Forms.View.LargeIcon, System.Windows.Forms.View.Details)
        AddFileItems(VideosTabFileList, videoDir, Nothing)
        If VideosTabFileList.Items.Count = 0 Then VideosTabFileList.Items.Add("No Videos Found")
        VideosTabFileList.EndUpdate()

    End Sub

    ''' <summary>
    ''' One row per file of dir: name, size, type (shell32 type name) and, for a group (the
    ''' documents list), its category, then the date. The icon is the one ikonos holds for the
    ''' extension.
    ''' </summary>
    Private Sub AddFileItems(ByVal list As ListView, ByVal dir As String, ByVal group As ListViewGroup)

        For Each fileName As String In Directory.GetFiles(dir)
            Dim info As New FileInfo(fileName)
            Dim shinfo As New SHFILEINFO()
            SHGetFileInfo(fileName, 0, shinfo, Marshal.SizeOf(shinfo), SHGFI_TYPENAME)

            Dim item As New ListViewItem(info.Name)
            item.SubItems.Add(Math.Ceiling(info.Length / 1024).ToString() & " KB")
            item.SubItems.Add(shinfo.szTypeName)
            If group IsNot Nothing Then
                item.SubItems.Add(group.Header)
                item.Group = group
            End If
            item.SubItems.Add(info.LastWriteTime.ToString())
            item.ImageKey = info.Extension.TrimStart("."c).ToLower()
            If Not ikonos.Images.ContainsKey(item.ImageKey) Then item.ImageKey = "genericBlue"
            list.Items.Add(item)
        Next

    End Sub

    ''' <summary>
    ''' "View Document"
    ''' </summary>
    Private Sub DocumentsTabRead_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DocumentsTabRead.Click
        DocumentsTabRead_Click(sender, e, True)
    End Sub

    ''' <summary>
    ''' "View Video" opens the selected video like a double click on it.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        VideosTabFileList_DoubleClick(sender, e)
    End Sub

    ''' <summary>
    ''' "Add Video..": copies the chosen video into AppDataDir\videos as a drop on the list does.
    ''' </summary>
    Private Sub VideosTabUpload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideosTabUpload.Click

        OpenFileDialog1.InitialDirectory = initialDirVideos

        With OpenFileDialog1
            .Filter = C_VIDEO_FILTER
            .FileName = String.Empty
            If DirectCast(.ShowDialog(), DialogResult).Equals(DialogResult.Cancel) Then Return
        End With

        Dim fileNameAndPath As String = OpenFileDialog1.FileName
        Dim filenameToSave = AppDataDir + "\videos\" & System.IO.Path.GetFileName(fileNameAndPath)

        Try
            If System.IO.File.Exists(fileNameAndPath) Then
                initialDirVideos = Path.GetDirectoryName(fileNameAndPath)
                System.IO.File.Copy(fileNameAndPath, filenameToSave)
                MsgBox("File Succesfuly Added")
            End If
        Catch ex As Exception
            MessageBox.Show("Failed Uploading File" + Chr(13) + Chr(10) + ex.Message.ToString())
            Exit Sub
        End Try

        Call VideosTabRead_Click(sender, e)

    End Sub

    ''' <summary>
    ''' The lists are filled when their tab is shown.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If TabControl1.SelectedTab Is TabPage1 Then
            VideosTabRead_Click(sender, e)
        ElseIf TabControl1.SelectedTab Is TabPage2 Then
            DocumentsTabRead_Click(sender, e, False)
        End If
    End Sub

#End Region

End Class
