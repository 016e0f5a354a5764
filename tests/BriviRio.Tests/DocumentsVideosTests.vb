Imports System.Reflection

''' <summary>
''' Covers the Documents and Videos tabs of the shared MainForm: drops, encrypted storage,
''' categories, viewing, sorting and deletion. xUnit makes a new instance for each test, so each
''' test gets its own empty data folder while sharing the one form.
''' </summary>
Public Class DocumentsVideosTests

    Private ReadOnly form As MainForm = BriviRio.My.MyProject.Forms.MainForm
    Private ReadOnly dataDir As String = Path.Combine(Path.GetTempPath(), "docs-" & Guid.NewGuid().ToString("N"))

    Public Sub New()
        ' With AppDataDir pointed at the new folder, showing a tab creates the documents and
        ' videos folders under it.
        form.AppDataDir = dataDir
        ' Mono's ListView keeps a selection, and its TabControl tells a change, only once they have a window handle.
        Dim listHandles = {form.TabControl1.Handle, form.DocumentsTabFileList.Handle, form.VideosTabFileList.Handle}
        Directory.CreateDirectory(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) & "/GalroVio")
    End Sub

    ' Runs action while a timer answers the modal dialogs it opens: Categories picks "Default",
    ' any other dialog (message boxes) is answered Yes.
    Private Shared Sub Answering(ByVal action As Action)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               ' Forms are copied to a list because answering them closes them
                               ' while the loop runs.
                               For Each f As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If TypeOf f Is Categories Then
                                       DirectCast(f, Categories).ComboBox1.SelectedIndex = 0
                                       DirectCast(f, Categories).Button1.PerformClick()
                                   ElseIf f.Modal Then
                                       f.DialogResult = DialogResult.Yes
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            ' Disposing in Finally stops the timer even when action throws.
            t.Dispose()
        End Try
    End Sub

    Private Shared Sub Raise(ByVal target As Object, ByVal method As String, ByVal args As EventArgs)
        target.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(target, New Object() {args})
    End Sub

    Private Shared Sub Drop(ByVal list As ListView, ByVal file As String)
        Dim data As New DataObject(DataFormats.FileDrop, New String() {file})
        ' A drop onto either list opens the Categories dialog, so it is raised inside Answering,
        ' which picks Default.
        Answering(Sub() Raise(list, "OnDragDrop", New DragEventArgs(data, 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)))
    End Sub

    ' Shows the tab the way a user does, which fills its list.
    Private Sub ShowTab(ByVal tab As TabPage)
        ' Moving to index 0 first makes the next assignment a change whenever tab is not the first
        ' page, so the change handler runs even if tab was already showing.
        form.TabControl1.SelectedIndex = 0
        form.TabControl1.SelectedTab = tab
    End Sub

    Private Function NewFile(ByVal name As String, ByVal size As Integer) As String
        Dim file As String = Path.Combine(Path.GetTempPath(), Guid.NewGuid().ToString("N"), name)
        Directory.CreateDirectory(Path.GetDirectoryName(file))
        ' bytes(size - 1) has size elements. The Random is seeded with size, so files of equal
        ' size get equal bytes, and each file sits in its own GUID folder so its name is kept as
        ' given.
        Dim bytes(size - 1) As Byte
        Call New Random(size).NextBytes(bytes)
        System.IO.File.WriteAllBytes(file, bytes)
        Return file
    End Function

    <Fact>
    Public Sub EmptyFoldersAreMadeAndShowThePlaceholderRows()
        ShowTab(form.TabPage2)
        ' Showing both tabs creates both folders and, with no files, one placeholder row in each
        ' list.
        ShowTab(form.TabPage1)
        Assert.True(Directory.Exists(dataDir & "/documents") AndAlso Directory.Exists(dataDir & "/videos"))
        Assert.Equal("No Documents Found", form.DocumentsTabFileList.Items.Cast(Of ListViewItem).Single().Text)
        Assert.Equal("No Videos Found", form.VideosTabFileList.Items.Cast(Of ListViewItem).Single().Text)
    End Sub

    <Fact>
    Public Sub DroppedDocumentIsStoredEncryptedAndViewedAsTheOriginal()
        Dim source As String = NewFile("report.pdf", 5000)
        ShowTab(form.TabPage2)
        Drop(form.DocumentsTabFileList, source)

        ' The stored copy has .enc inserted before the extension, and its bytes differ from the
        ' source.
        Dim stored As String = dataDir & "/documents/report.enc.pdf"
        Assert.NotEqual(System.IO.File.ReadAllBytes(source), System.IO.File.ReadAllBytes(stored))
        Dim item As ListViewItem = form.DocumentsTabFileList.Items(0)
        ' SubItems(2) holds the type column and SubItems(3) the category chosen in the Categories
        ' dialog.
        Assert.Equal({"report.enc.pdf", "PDF File", "Default"}, {item.Text, item.SubItems(2).Text, item.SubItems(3).Text})

        item.Selected = True
        ' Read writes a decoded copy under the form's temp path with the original name, so its
        ' bytes must equal the source's.
        Answering(Sub() Raise(form.DocumentsTabRead, "OnClick", EventArgs.Empty))
        Dim viewed As String = Path.Combine(form.getTmpPath(), "report.pdf")
        Assert.Equal(System.IO.File.ReadAllBytes(source), System.IO.File.ReadAllBytes(viewed))
    End Sub

    <Fact>
    Public Sub DocumentMovesToACategoryAndBackAndIsDeleted()
        ShowTab(form.TabPage2)
        Drop(form.DocumentsTabFileList, NewFile("note.txt", 100))
        Dim list As ListView = form.DocumentsTabFileList

        list.Items(0).Selected = True
        ' The Report Card item moves the selected file into a Report Card subfolder and regroups
        ' its row. It is clicked without Answering.
        form.RepordCardToolStripMenuItem.PerformClick()
        Assert.True(System.IO.File.Exists(dataDir & "/documents/Report Card/note.enc.txt"))
        Assert.Equal("Report Card", list.Items(0).Group.Header)

        list.Items(0).Selected = True
        ' Changing category opens Categories, answered with Default, which moves the file back to
        ' the documents root.
        Answering(Sub() form.ChangeDocumentCategoryToolStripMenuItem.PerformClick())
        Assert.True(System.IO.File.Exists(dataDir & "/documents/note.enc.txt"))
        Assert.Equal("Default", list.Items(0).Group.Header)

        list.Items(0).Selected = True
        ' Deletion is confirmed with Yes, and with the list empty the placeholder row comes back.
        Answering(Sub() Raise(form.DocumentsTabDeleteFile, "OnClick", EventArgs.Empty))
        Assert.False(System.IO.File.Exists(dataDir & "/documents/note.enc.txt"))
        Assert.Equal("No Documents Found", list.Items(0).Text)
    End Sub

    <Fact>
    Public Sub VideosAreAddedSortedBothWaysAndDeleted()
        ShowTab(form.TabPage1)
        Drop(form.VideosTabFileList, NewFile("b.avi", 10))
        Drop(form.VideosTabFileList, NewFile("a.mpg", 20))
        Dim list As ListView = form.VideosTabFileList
        Dim names As Func(Of String) = Function() String.Join(",", list.Items.Cast(Of ListViewItem).Select(Function(i) i.Text))

        ' The first click on column 0 sorts by name ascending and marks the header "> Name". A
        ' second click reverses it to descending with "< Name".
        Raise(list, "OnColumnClick", New ColumnClickEventArgs(0))
        Assert.Equal("a.mpg,b.avi", names())
        Assert.Equal("> Name", list.Columns(0).Text)
        Raise(list, "OnColumnClick", New ColumnClickEventArgs(0))
        Assert.Equal("b.avi,a.mpg", names())
        Assert.Equal("< Name", list.Columns(0).Text)

        ' After the descending sort the first row is b.avi, so deleting it leaves only a.mpg.
        list.Items(0).Selected = True
        Answering(Sub() Raise(form.VideosTabDeleteFile, "OnClick", EventArgs.Empty))
        Assert.Equal("a.mpg", names())
    End Sub

End Class
