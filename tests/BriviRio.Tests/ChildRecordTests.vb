Imports System.Drawing
Imports System.Reflection

''' <summary>
''' The child record's life through MainForm: new, save as, open, the sample record, photos,
''' fingerprints and the Edit menu. Modal boxes and file dialogs are answered by Answer, which notes what they said.
''' </summary>
Public Class ChildRecordTests

    ''' <summary>
    ''' Shared by every test in the class: a folder unique to this run, named with a fresh GUID,
    ''' that holds the pictures, saved records and print files the tests write.
    ''' </summary>
    Private Shared ReadOnly Dir As String = Path.Combine(Path.GetTempPath(), "records-" & Guid.NewGuid().ToString("N"))

    Shared Sub New()
        Directory.CreateDirectory(Dir)
    End Sub

    ''' <summary>
    ''' Answer's reply to each message box. A test that changes it sets No back right after the call
    ''' that needed it, since the other tests expect No.
    ''' </summary>
    Private Shared Reply As DialogResult = DialogResult.No

    ''' <summary>
    ''' Runs action while a timer answers each modal window: a file dialog gets the next of files
    ''' ("" cancels it), a message box is answered Reply and its text kept in the list returned.
    ''' </summary>
    Private Shared Function Answer(ByVal action As Action, ByVal ParamArray files() As String) As List(Of String)
        Dim said As New List(Of String)
        Dim queue As New Queue(Of String)(files)
        ' A Windows Forms timer ticks on the UI thread, so its handler runs only while action
        ' pumps messages, as a modal dialog's own loop does. Every 100 ms it answers whichever
        ' modal windows are open.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               ' The open forms are copied to a list first because setting
                               ' DialogResult closes forms and changes Application.OpenForms
                               ' during the loop.
                               For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList()
                                   If Not frm.Modal Then Continue For
                                   ' A file dialog is told apart from a message box by an editable
                                   ' ComboBox of exactly that type, found anywhere among its
                                   ' nested controls. The GetType check excludes subclasses.
                                   Dim nameBox = AllControls(frm).OfType(Of ComboBox).FirstOrDefault(Function(c) c.GetType() Is GetType(ComboBox) AndAlso c.DropDownStyle = ComboBoxStyle.DropDown)
                                   If nameBox IsNot Nothing Then
                                       ' Each file dialog takes the next name in the order given,
                                       ' and a "" entry or running out of names cancels it. So
                                       ' Answer(save, target) saves to target, and a second dialog
                                       ' in the same call would be cancelled.
                                       Dim name As String = If(queue.Count > 0, queue.Dequeue(), "")
                                       If name = "" Then
                                           frm.DialogResult = DialogResult.Cancel
                                       Else
                                           nameBox.Text = name
                                           ' First throws if the dialog has no button captioned
                                           ' Save or Open, and that exception is raised on the
                                           ' timer tick.
                                           AllControls(frm).OfType(Of Button).First(Function(b) b.Text = "Save" OrElse b.Text = "Open").PerformClick()
                                       End If
                                   Else
                                       Dim text = frm.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance)
                                       said.Add(If(text Is Nothing, frm.Text, CStr(text.GetValue(frm))))
                                       frm.DialogResult = Reply
                                   End If
                               Next
                           End Sub
        t.Start()
        Try
            action()
        Finally
            t.Stop()
        End Try
        Return said
    End Function

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        ' Yields each child followed by all its descendants, depth first; the parent itself is not
        ' in the result.
        Return parent.Controls.Cast(Of Control).SelectMany(Function(c) {c}.Concat(AllControls(c)))
    End Function

    ''' <summary>
    ''' Raises a control's event as the user would (the form is not shown, so PerformClick does nothing).
    ''' </summary>
    Private Shared Sub Raise(ByVal target As Control, ByVal onEvent As String, ByVal args As EventArgs)
        ' The protected On… method is looked up on Control and invoked on target, so the control's
        ' handlers run as if the event came from the user. An exception in a handler arrives
        ' wrapped in TargetInvocationException.
        GetType(Control).GetMethod(onEvent, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, {args})
    End Sub

    Private Shared Function PictureFile(ByVal name As String, ByVal color As Color) As String
        Dim file As String = Path.Combine(Dir, name)
        ' The 64-pixel width is what the first test looks for in PictureBox2 to know the photo
        ' came back. Reusing a name overwrites the earlier file.
        Using bmp As New Bitmap(64, 48)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(color)
            End Using
            bmp.Save(file, Imaging.ImageFormat.Jpeg)
        End Using
        Return file
    End Function

    ''' <summary>
    ''' A small record whose only other record is a Type-4 print of the right thumb, its WSQ image
    ''' width by height.
    ''' </summary>
    Private Shared Function RecordWithPrint(ByVal width As Integer, ByVal height As Integer) As String
        ' Height then width are each written as two big-endian bytes: the high byte is value \ 256
        ' and the low byte is value Mod 256. So 40 gives 0, 40 and 300 would give 1, 44, and CByte
        ' throws from 65536 up.
        Dim wsq As New List(Of Byte) From {&HFF, &HA0, &HFF, &HA2, 0, 17, 0, 255, CByte(height \ 256), CByte(height Mod 256), CByte(width \ 256), CByte(width Mod 256)}
        wsq.AddRange(New Byte(8) {})
        wsq.AddRange({&HFF, &HA8, 0, 82})
        wsq.AddRange(Enumerable.Repeat(CByte(32), 80))
        wsq.AddRange({&HFF, &HA1})
        ' The record length counts the 18 header bytes of type4 plus the image. The WSQ list is 12
        ' + 9 + 4 + 80 + 2 = 107 bytes, so length is 125, written as 0, 125.
        Dim length As Integer = 18 + wsq.Count
        Dim type4 As New List(Of Byte) From {0, 0, CByte(length \ 256), CByte(length Mod 256), 1, 0, 1, 255, 255, 255, 255, 255, 0, CByte(width \ 256), CByte(width Mod 256), CByte(height \ 256), CByte(height Mod 256), 1}
        type4.AddRange(wsq)

        Dim body As String = Chr(29) & "1.002:0201" & Chr(29) & "1.003:1" & Chr(31) & "1" & Chr(30) & "4" & Chr(31) & "01" & Chr(28)
        ' The 1.001 value is the record's own length: "1.001:" is 6 characters, the number is
        ' taken to have 2 digits, and body is 27 characters. So it writes 35, which does have two
        ' digits.
        Dim type1 As String = "1.001:" & (6 + 2 + body.Length).ToString() & body
        Dim file As String = Path.Combine(Dir, "prints-" & Guid.NewGuid().ToString("N") & ".eft")
        IO.File.WriteAllBytes(file, System.Text.Encoding.ASCII.GetBytes(type1).Concat(type4).ToArray())
        Return file
    End Function

    <Fact>
    Public Sub NewRecordSavedAsAndOpenedAgainShowsWhatWasEntered()
        Dim target As String = Path.Combine(Dir, "child.eft")
        ' The project's default MainForm instance is shared with the other tests and classes, so
        ' tests reset it with New_Click or ClosedEftApplicationState around their work.
        Dim f = BriviRio.My.MyProject.Forms.MainForm
        f.New_Click(Nothing, EventArgs.Empty)
        f.FirstName.Text = "Anna"
        f.LastName.Text = "Berg"
        f.newParentHomePhone2.Text = "(555) 111-2222"
        f.newParentWorkPhone2.Text = "(555) 333-4444"
        f.newParent2WorkPhone2.Text = "(555) 555-6666"
        f.EyeColorComboBox.SelectedItem = "Green"
        f.FirstName31.Text = "Carl"
        f.SchoolCity31.Text = "Alba"
        f.SchoolCity32.Text = "Brno"
        f.CurrentHealthInformationControl1.PhysicianName = "Dr Lund"
        ' Add1 opens a file dialog, and Answer gives it face.jpg, which is expected back in
        ' PictureBox2 after the record is reopened.
        Answer(Sub() Raise(f.Add1, "OnClick", EventArgs.Empty), PictureFile("face.jpg", Color.Red))
        Dim print As String = PictureFile("print.jpg", Color.Gray)
        ' The form is never shown, so the drop of print.jpg on the RightMiddle box is raised
        ' directly with a file-drop DataObject.
        Raise(f.RightMiddle, "OnDragDrop", New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {print}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy))

        Dim said = Answer(Sub() f.SaveToolStripMenuItem.PerformClick(), target)
        Assert.Contains("EFT Saved Successfully.", said)
        Assert.True(IO.File.Exists(Path.ChangeExtension(target, ".xml")))

        ' Clearing the form first proves the values asserted below come from the file, not from
        ' controls left filled.
        f.ClosedEftApplicationState()
        Assert.Equal("", f.FirstName.Text)
        f.OpenEFTFile(target, Nothing)

        Assert.Equal("Anna", f.FirstName.Text)
        Assert.Equal("Berg", f.LastName.Text)
        Assert.Equal("(555) 111-2222", f.newParentHomePhone2.Text)
        Assert.Equal("(555) 333-4444", f.newParentWorkPhone2.Text)
        Assert.Equal("(555) 555-6666", f.newParent2WorkPhone2.Text)
        Assert.Equal("Green", f.EyeColorComboBox.SelectedItem)
        Assert.Equal("Carl", f.FirstName31.Text)
        Dim city31 As String = Nothing, city32 As String = Nothing
        ' The SchoolCity values are read from the opened record through FileUtils, not from the
        ' form.
        FileUtils.GetRecordFieldData(2, 1, 581, city31)
        FileUtils.GetRecordFieldData(2, 1, 582, city32)
        Assert.Equal({"Alba", "Brno"}, {city31, city32})
        Assert.Equal("Dr Lund", f.CurrentHealthInformationControl1.PhysicianName)
        Assert.Equal(64, f.PictureBox2.BackgroundImage.Width)
        Assert.NotNull(f.RightMiddle.BackgroundImage)
        Assert.Null(f.RightIndex.BackgroundImage)
        f.ClosedEftApplicationState()
    End Sub

    <Fact>
    Public Sub RecordFailingValidationIsNotWrittenAndTheMessageNamesTheField()
        Dim target As String = Path.Combine(Dir, "unnamed.eft")
        Dim f = BriviRio.My.MyProject.Forms.MainForm
        f.New_Click(Nothing, EventArgs.Empty)
        f.LastName.Text = "Berg"
        ' A record with no first name fails validation: the message names the field and no file is
        ' written.
        Dim said = Answer(Sub() f.SaveToolStripMenuItem.PerformClick(), target)
        Assert.Contains(said, Function(m) m.Contains("First Name"))
        Assert.False(IO.File.Exists(target))

        ' Asked to save before opening another file, Yes with a save that fails keeps the record.
        Reply = DialogResult.Yes
        ' No names are queued, so any file dialog is cancelled. Reply Yes accepts the prompt to
        ' save before opening, that save fails on the same field, and the record stays loaded.
        said = Answer(Sub() f.OpenToolStripMenuItem.PerformClick())
        Reply = DialogResult.No
        Assert.Contains(said, Function(m) m.Contains("First Name"))
        Assert.Equal("Berg", f.LastName.Text)
        f.ClosedEftApplicationState()
    End Sub

    <Fact>
    Public Sub SampleRecordOpensAndSaveLeavesItIntact()
        Dim f = BriviRio.My.MyProject.Forms.MainForm
        Dim demo As String = Path.Combine(My.Application.Info.DirectoryPath, "demo.eft")
        Dim before() As Byte = IO.File.ReadAllBytes(demo)
        f.SampleChildInformationeftFileToolStripMenuItem.PerformClick()
        Assert.NotEqual("", f.FirstName.Text)
        Dim said = Answer(Sub() f.SaveToolStripMenuItem.PerformClick(), "")
        Assert.Contains(said, Function(m) m.Contains("Demo.EFT File Should Be Left Intact"))
        Assert.Equal(before, IO.File.ReadAllBytes(demo))
        f.ClosedEftApplicationState()
    End Sub

    ''' <summary>
    ''' Whether the control itself is set visible: the form is not shown, so Visible reads False for
    ''' every control; Mono keeps the control's own setting in is_visible.
    ''' </summary>
    Friend Shared Function SetVisible(ByVal target As Control) As Boolean
        Return CBool(GetType(Control).GetField("is_visible", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(target))
    End Function

    <Fact>
    Public Sub PhotoAddedShowsItsRemoveButtonAndRemoveEmptiesTheSlot()
        Dim f = BriviRio.My.MyProject.Forms.MainForm
        f.New_Click(Nothing, EventArgs.Empty)
        Assert.False(SetVisible(f.Remove1))
        Answer(Sub() Raise(f.Add1, "OnClick", EventArgs.Empty), PictureFile("slot1.jpg", Color.Blue))
        Assert.True(SetVisible(f.Remove1))
        Assert.Equal("Change", f.Add1.Text)

        Raise(f.Remove1, "OnClick", EventArgs.Empty)
        Assert.False(SetVisible(f.Remove1))
        Assert.Equal("Add Photo", f.Add1.Text)
        ' After removal PictureBox2 no longer holds the 64-pixel-wide picture that was added.
        Assert.NotEqual(64, f.PictureBox2.BackgroundImage.Width)
        Assert.False(f.image1Set)
        f.ClosedEftApplicationState()
    End Sub

    <Fact>
    Public Sub EditMenuCutsCopiesAndPastesInTheFocusedTextBox()
        Dim f = BriviRio.My.MyProject.Forms.MainForm
        f.New_Click(Nothing, EventArgs.Empty)
        f.NickName.Text = "Bunny"
        f.NickName.SelectAll()
        ' The Edit items act on the form's ActiveControl, so focus is moved by setting it rather
        ' than by showing or clicking anything.
        f.ActiveControl = f.NickName
        f.CopyToolStripMenuItem.PerformClick()
        f.ActiveControl = f.Address2
        f.PasteToolStripMenuItem.PerformClick()
        Assert.Equal("Bunny", f.Address2.Text)

        Dim physician As TextBox = f.CurrentHealthInformationControl1.txtPhysicianName
        physician.Text = "Dr Lund"
        physician.SelectAll()
        f.ActiveControl = physician
        ' Cut also reaches a TextBox nested in a user control once it is the ActiveControl, moving
        ' its text onto the clipboard.
        f.CutToolStripMenuItem.PerformClick()
        Assert.Equal("", physician.Text)
        Assert.Equal("Dr Lund", Clipboard.GetText())

        ' Alt+E, the Edit menu's key, leaves the record open.
        f.LastName.Text = "Berg"
        ' Reading Handle creates LastName's window if it has none. The key-down message is then
        ' passed to ProcessCmdKey with Alt held, as the menu key arrives.
        Dim altE As Message = Message.Create(f.LastName.Handle, &H104, CType(Keys.E, IntPtr), IntPtr.Zero)
        GetType(Control).GetMethod("ProcessCmdKey", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {altE, Keys.Alt Or Keys.E})
        Assert.Equal("Berg", f.LastName.Text)
        f.ClosedEftApplicationState()
    End Sub

    ''' <summary>
    ''' FileUtils finds IWSQ.EXE at the application base taken as ending in a separator, as the
    ''' program's own does; the runner's test domain has none, so the import runs in a domain that has.
    ''' </summary>
    <Fact>
    Public Sub PrintsImportedFromASecondRecordFillTheBoxesOnce()
        ' TrimEnd then append leaves exactly one trailing slash whether or not BaseDirectory
        ' already had one.
        Dim setup As New AppDomainSetup With {.ApplicationBase = AppDomain.CurrentDomain.BaseDirectory.TrimEnd("/"c) & "/"}
        Dim domain As AppDomain = AppDomain.CreateDomain("prints", Nothing, setup)
        Try
            ' ImportTwice runs in the new domain, which has its own MainForm and its own shared
            ' state. Only the string result crosses back, through SetData and GetData.
            domain.DoCallBack(AddressOf ImportTwice)
            ' The first import returns 0 and fills RightThumb with a 40 by 50 image; importing the
            ' same file again returns 2.
            Assert.Equal("0 40x50 2", CStr(domain.GetData("result")))
        Finally
            AppDomain.Unload(domain)
        End Try
    End Sub

    Private Shared Sub ImportTwice()
        Dim f = BriviRio.My.MyProject.Forms.MainForm
        f.New_Click(Nothing, EventArgs.Empty)
        Dim source As String = RecordWithPrint(40, 50)
        Dim first As Integer = f.ImportFingerprintsFrom(source)
        Dim box As Image = f.RightThumb.BackgroundImage
        ' An empty box is recorded as none, so it fails the comparison in the caller instead of
        ' throwing here.
        Dim size As String = If(box Is Nothing, "none", box.Width & "x" & box.Height)
        Dim second As Integer = f.ImportFingerprintsFrom(source)
        f.ClosedEftApplicationState()
        AppDomain.CurrentDomain.SetData("result", first & " " & size & " " & second)
    End Sub

End Class
