' A dialog moves one listed document between category folders under AppDataDir\documents.
' "Default" means that folder itself, and each subfolder is a category. The caller sets EnterCat
' and EnterID before showing it. Load lists Default plus the folder names and preselects EnterCat.
' OK moves the file, then regroups its list item. Button2 adds a folder and reloads.
Imports System.IO.Directory
Imports System.IO

Public Class Categories
    ''' <summary>
    ''' Current category of the document; if it matches no combo entry, Default is preselected.
    ''' </summary>
    Public EnterCat As String
    ''' <summary>
    ''' Index into MainForm.DocumentsTabFileList; a negative value makes OK just close.
    ''' </summary>
    Public EnterID As Integer
    Private Sub Categories_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBox1.Items.Clear()
        Dim Dir As String = MainForm.AppDataDir + "\documents\"
        Dim aryFiles() As String = System.IO.Directory.GetDirectories(Dir)
        ComboBox1.Items.Add("Default")
        For intCount = 0 To aryFiles.Length - 1
            ComboBox1.Items.Add(IO.Path.GetFileName(aryFiles(intCount)))
        Next
        ComboBox1.SelectedIndex = getCat(EnterCat)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If EnterID >= 0 Then
            Dim DestCat As String = ComboBox1.Text
            ' Choosing the same category moves nothing.
            If EnterCat.CompareTo(DestCat) <> 0 Then
                Dim sFileName As String = MainForm.DocumentsTabFileList.Items.Item(EnterID).Text
                Dim srcUrlPath As Object = MainForm.AppDataDir + "\documents\" & EnterCat & "\" & sFileName
                ' Default maps to the documents root, e.g. a.pdf lives at
                ' AppDataDir\documents\a.pdf, not in a Default subfolder.
                If EnterCat.CompareTo("Default") = 0 Then
                    srcUrlPath = MainForm.AppDataDir + "\documents\" & sFileName
                End If

                Dim destUrlPath As Object = MainForm.AppDataDir + "\documents\" & DestCat & "\" & sFileName
                If DestCat.CompareTo("Default") = 0 Then
                    destUrlPath = MainForm.AppDataDir + "\documents\" & sFileName
                End If


                Try
                    ' A missing source file is skipped, but the item is still regrouped below.
                    If IO.File.Exists(srcUrlPath) Then
                        IO.File.Move(srcUrlPath, destUrlPath)
                    End If

                Catch ex As Exception
                    MessageBox.Show("Failed" & vbNewLine & ex.Message.ToString)
                    ' The item's group is left unchanged and the dialog stays open.
                    Exit Sub
                End Try
                MainForm.DocumentsTabFileList.Items(Me.EnterID).Group = MainForm.DocumentsTabFileList.Groups(ComboBox1.Text)
            End If
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the index of the first entry equal to cat, or 0 (Default) when none matches.
    ''' </summary>
    Private Function getCat(ByVal cat As String) As Integer
        For iter As Integer = 0 To ComboBox1.Items.Count - 1
            If ComboBox1.Items.Item(iter).ToString.CompareTo(cat) = 0 Then
                Return iter
            End If
        Next
        Return 0
    End Function
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim DirName As String
        DirName = InputBox("Name of the Category?", "Input")
        ' Trimming makes a cancelled or whitespace-only entry count as empty.
        DirName = DirName.Trim
        If (DirName.Length > 0) Then
            If Not (Exists(MainForm.AppDataDir & "\documents\" & DirName)) Then
                Try
                    CreateDirectory(MainForm.AppDataDir & "\documents\" & DirName)
                    MessageBox.Show("Successfully Created")
                    ' Reloading shows the new folder and reselects EnterCat.
                    Categories_Load(sender, e)
                Catch ex As Exception
                    MessageBox.Show("Incorrect Group Name, Please Try Again")
                End Try
            Else
                MessageBox.Show("Group Already Exists")
            End If
        Else
            MessageBox.Show("You Must Enter Something")
        End If
    End Sub

End Class
