Imports System
Imports System.IO
Imports System.Text
Imports System.collections
Imports Microsoft.Win32
Imports System.Runtime.InteropServices
Imports Xceed.Zip

''' <summary>
''' Module-level state holds one open file at a time: its raw bytes, a list of parsed records with
''' the Type 1 header expected at index 0, and the temp folder where images are written during
''' loading. OpenEFT fills that shared RecordList, the accessor pairs edit it, and SaveEFT writes it
''' back, so a caller must call CloseEFT before opening or creating another file. The recursive
''' folder helpers at the start and the path helpers at the end do not touch this state.
''' </summary>
Module FileUtils

    ''' <summary>
    ''' ANSI kernel32 call that writes the 8.3 short form of a path into the preallocated buffer
    ''' passed as the second argument. It is used to build the decoder's path without spaces.
    ''' </summary>
    Private Declare Function GetShortPathName Lib "kernel32" Alias "GetShortPathNameA" (ByVal lpszLongPath As String, ByVal lpszShortPath As String, ByVal lBuffer As Integer) As Integer

    ''' <summary>
    ''' Holds the whole opened file. Record parsers index into it by absolute offset, so it must
    ''' stay unchanged while PopulateRecordList walks the records.
    ''' </summary>
    Private EFTBytes() As Byte = {0}
    ''' <summary>
    ''' Records in file order. SaveEFT treats index 0 as the Type 1 header and writes the list in
    ''' this order.
    ''' </summary>
    Private RecordList As New ArrayList
    ''' <summary>
    ''' Record total taken from Type 1 field 3, header included. It is set while loading and not
    ''' updated by later additions or removals.
    ''' </summary>
    Private NumRecordsInEFT As Integer = 0
    ''' <summary>
    ''' Used when rebuilt records are turned into bytes; characters outside ASCII become '?'.
    ''' </summary>
    Private Encoding As New ASCIIEncoding
    ''' <summary>
    ''' Text of the Type 1 record as loaded, without its trailing separator byte.
    ''' </summary>
    Private Type1Record As String = String.Empty
    ''' <summary>
    ''' Byte length of the Type 1 record. PopulateRecordList starts reading the next record at this
    ''' offset.
    ''' </summary>
    Private Type1Size As Integer = 0
    ''' <summary>
    ''' Folder where images extracted on load are written; file names are appended to it directly,
    ''' so it must end with a separator. DeleteImagesFromTempDir only deletes paths that contain it.
    ''' </summary>
    Private ImageFolder As String = String.Empty
    Private OpenedFileName As String = String.Empty
    ''' <summary>
    ''' Target of the next save; when empty, SaveEFT writes over OpenedFileName.
    ''' </summary>
    Private SaveAsFileName As String = String.Empty
    ''' <summary>
    ''' Set only for a file made by CreateNewEFT, whose only backing file is a temp name that has
    ''' already been deleted.
    ''' </summary>
    Private ForceSaveAsDialog As Boolean = False
    ''' <summary>
    ''' External decoder run on types 3 to 6 images; it is looked up in the application's base
    ''' folder.
    ''' </summary>
    Private WSQDecoderExe As String = "IWSQ.EXE"

    ''' <summary>
    ''' Tells the caller whether a plain save must become a save-as. CreateNewEFT sets the flag;
    ''' SaveEFTAs and CloseEFT clear it.
    ''' </summary>
    Function MustForceSaveAsDialog()
        Return ForceSaveAsDialog
    End Function

    ''' <summary>
    ''' Adds the length of every file under sourceDir to fileSize, descending into subdirectories
    ''' only when fRecursive is True. The total accumulates in the ByRef argument, so the caller
    ''' must set it to zero first. For example, two files of 100 and 250 bytes plus a subfolder
    ''' holding 50 bytes raise 0 to 400. Errors from unreadable folders are not caught and reach the
    ''' caller.
    ''' </summary>
    Sub RecursiveCountFileSize(ByVal sourceDir As String, ByVal fRecursive As Boolean, ByRef fileSize As Long)
        ' Appending the separator keeps later dir & name concatenations well formed.
        If Not sourceDir.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString()) Then _
            sourceDir += System.IO.Path.DirectorySeparatorChar

        Dim directories() As String
        Dim files() As String

        Dim directoryCount As Integer
        Dim directoryNameStartIndex As Integer
        Dim directoryName As String
        Dim fileNameStartIndex As Integer
        Dim fileName As String
        Dim fi As System.IO.FileInfo

        ' Subfolders are summed first through recursion on the same accumulator; the order does
        ' not change the total.
        If fRecursive = True Then
            directories = System.IO.Directory.GetDirectories(sourceDir)
            For directoryCount = 0 To directories.GetUpperBound(0)
                directoryNameStartIndex = directories(directoryCount).LastIndexOf("\")
                directoryName = directories(directoryCount).Substring(directoryNameStartIndex + 1, directories(directoryCount).Length - (directoryNameStartIndex + 1))
                RecursiveCountFileSize(directories(directoryCount), fRecursive, fileSize)
            Next directoryCount
        End If

        ' GetFiles returns only the files directly in this folder; nested ones were counted by the
        ' recursion above.
        files = System.IO.Directory.GetFiles(sourceDir)
        For fileCount As Integer = 0 To files.GetUpperBound(0)
            fileNameStartIndex = files(fileCount).LastIndexOf("\")
            fileName = files(fileCount).Substring(fileNameStartIndex + 1, files(fileCount).Length - (fileNameStartIndex + 1))
            fi = New System.IO.FileInfo(files(fileCount))
            fileSize += fi.Length
        Next fileCount
    End Sub

    ''' <summary>
    ''' Mirrors sourceDir into destDir, including subfolders when fRecursive is True, and stops
    ''' copying a folder's files once the drive chosen by flashDriveIndex has no more free space
    ''' than the next file needs. Copy errors are swallowed. When overWrite is True a failed copy is
    ''' retried with overwriting allowed; otherwise the existing target is kept. Subfolders are
    ''' copied before the current folder's own files, so a drive that fills up can leave top-level
    ''' files uncopied while nested ones were copied.
    ''' </summary>
    Sub RecursiveCopyFiles(ByVal sourceDir As String, ByVal destDir As String, ByVal flashDriveIndex As Integer, ByVal fRecursive As Boolean, ByVal overWrite As Boolean)
        If Not sourceDir.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString()) Then _
            sourceDir += System.IO.Path.DirectorySeparatorChar

        ' Same separator rule for the target, because file names are appended to it directly.
        If Not destDir.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString()) Then _
            destDir += System.IO.Path.DirectorySeparatorChar

        Dim directories() As String
        Dim files() As String

        Dim directoryCount As Integer
        Dim directoryNameStartIndex As Integer
        Dim directoryName As String
        Dim fileNameStartIndex As Integer
        Dim fileName As String
        Dim fi As System.IO.FileInfo

        ' Copy directories
        If fRecursive = True Then
            directories = System.IO.Directory.GetDirectories(sourceDir)
            For directoryCount = 0 To directories.GetUpperBound(0)
                directoryNameStartIndex = directories(directoryCount).LastIndexOf(System.IO.Path.DirectorySeparatorChar)
                directoryName = directories(directoryCount).Substring(directoryNameStartIndex + 1, directories(directoryCount).Length - (directoryNameStartIndex + 1))
                ' CreateDirectory does nothing when the folder already exists, so repeated runs
                ' reuse the same tree.
                System.IO.Directory.CreateDirectory(destDir & directoryName)
                RecursiveCopyFiles(directories(directoryCount), destDir & directoryName, flashDriveIndex, fRecursive, overWrite)
            Next directoryCount
        End If

        ' Copy files
        files = System.IO.Directory.GetFiles(sourceDir)
        For fileCount As Integer = 0 To files.GetUpperBound(0)
            fileNameStartIndex = files(fileCount).LastIndexOf(System.IO.Path.DirectorySeparatorChar)
            fileName = files(fileCount).Substring(fileNameStartIndex + 1, files(fileCount).Length - (fileNameStartIndex + 1))
            fi = New System.IO.FileInfo(files(fileCount))
            ' The space test uses the drive at flashDriveIndex in the machine's drive list, not
            ' necessarily the drive of destDir. With 1,000 bytes free, a 1,000-byte file already
            ' stops the loop because the test is <=. Exit For ends only this folder's file loop;
            ' the caller's loop over sibling folders goes on.
            If My.Computer.FileSystem.Drives(flashDriveIndex).AvailableFreeSpace <= fi.Length Then
                Exit For
            Else
                Try
                    ' The first attempt never overwrites, so an existing target file raises the
                    ' exception that leads to the overwrite decision below.
                    System.IO.File.Copy(files(fileCount), destDir & fileName, False)
                Catch ex As Exception
                    ' When overWrite is False this empty branch leaves the existing target file
                    ' untouched.
                    If Not overWrite Then
                    Else
                        Try
                            System.IO.File.Copy(files(fileCount), destDir & fileName, True)
                        Catch ex2 As Exception
                        End Try
                    End If
                End Try
            End If
        Next fileCount
    End Sub

    ''' <summary>
    ''' Builds a new file in memory from a Type 1 header and two type 2 records with IDCs 00 and 01,
    ''' and writes it to Temp.eft in TempFolder. It then reloads that file so the records carry
    ''' lengths and bytes exactly as if opened from disk. The temp file is deleted afterwards, so
    ''' ForceSaveAsDialog is set to make the caller choose a real name. TempFolder is concatenated
    ''' directly and must end with a separator.
    ''' </summary>
    Sub CreateNewEFT(ByRef ExecutionStatus As Integer, ByRef TempFolder As String)

        ' Clearing first leaves RecordList empty, so the header added next lands at index 0.
        CloseEFT()

        OpenedFileName = TempFolder & "Temp.eft"
        ImageFolder = TempFolder
        Dim ThisRecord As Record = Nothing
        Dim currentDate As Object = Nothing
        Dim todayDate As Date

        ThisRecord = New Record()
        ThisRecord.RecordType = 1
        ThisRecord.ContentType = "ASCII"
        ThisRecord.HasChanged = True
        ' Field 3 stored here is replaced on save by the record list SaveEFT builds from
        ' RecordList.
        ThisRecord.AsciiFields.Add(2, "0201")
        ThisRecord.AsciiFields.Add(3, "1" & Chr(31) & "2")
        ThisRecord.AsciiFields.Add(4, "NFUF")
        todayDate = Date.Today()
        ' Takes characters 0-3, 5-6 and 8-9 of the yyyy-MM-dd form, giving the same date as eight
        ' digits with no separators.
        currentDate = todayDate.ToString("yyyy-MM-dd").Substring(0, 4) + todayDate.ToString("yyyy-MM-dd").Substring(5, 2) + todayDate.ToString("yyyy-MM-dd").Substring(8, 2)
        ThisRecord.AsciiFields.Add(5, currentDate)
        ThisRecord.AsciiFields.Add(7, "1")
        ThisRecord.AsciiFields.Add(8, "2")
        ThisRecord.AsciiFields.Add(9, "GES035")
        ThisRecord.AsciiFields.Add(11, "19.69")
        ThisRecord.AsciiFields.Add(12, "19.69")
        RecordList.Add(ThisRecord)

        ThisRecord = New Record()
        ThisRecord.RecordType = 2
        ThisRecord.ContentType = "ASCII"
        ThisRecord.HasChanged = True
        ThisRecord.RecordIDC = "00"
        ThisRecord.AsciiFields.Add(2, "00")
        RecordList.Add(ThisRecord)

        ThisRecord = New Record()
        ThisRecord.RecordType = 2
        ThisRecord.ContentType = "ASCII"
        ThisRecord.HasChanged = True
        ThisRecord.RecordIDC = "01"
        ThisRecord.AsciiFields.Add(2, "01")
        RecordList.Add(ThisRecord)

        ' Saving through SaveEFT gives the layout OpenEFT expects. SaveAsFileName is empty here,
        ' so the target defaults to OpenedFileName.
        SaveEFT(ExecutionStatus)

        ' CloseEFT clears the flag, so it has to be set after this call. OpenEFT leaves it as it
        ' is.
        CloseEFT()
        ForceSaveAsDialog = True

        OpenedFileName = TempFolder & "Temp.eft"
        ImageFolder = TempFolder
        Dim FileSize As Integer = 0
        Dim NumRecords As Integer = 3
        ' OpenEFT overwrites NumRecords and FileSize; their starting values are never read.
        OpenEFT(ExecutionStatus, OpenedFileName, TempFolder, FileSize, NumRecords)
        ' Only the file on disk is removed; the reloaded records and any images in TempFolder stay
        ' until CloseEFT.
        File.Delete(OpenedFileName)
    End Sub

    ''' <summary>
    ''' Loads FileName into EFTBytes and appends its records to RecordList: first the Type 1 header,
    ''' then every record listed in its field 3, then extra type 2 records until there are at least
    ''' two. ExecutionStatus becomes 1 when the file cannot be read or the header length cannot be
    ''' found; on success it is not assigned. RecordList is not cleared here, so CloseEFT must come
    ''' first. FileSize gets the byte count and NumRecordsInFile the number of type 10 records only.
    ''' </summary>
    Sub OpenEFT(ByRef ExecutionStatus As Integer, ByRef FileName As String, ByRef TempFolder As String, ByRef FileSize As Integer, ByRef NumRecordsInFile As Integer)
        OpenedFileName = FileName
        Try
            ' The whole file is read at once; every later parse works from this array.
            EFTBytes = File.ReadAllBytes(FileName)
        Catch ex As Exception
            ExecutionStatus = 1
            Exit Sub
        End Try

        ImageFolder = TempFolder
        Dim Field3 As String = Nothing


        ' The header length is the number between the first ':' and the first group separator byte
        ' (29). For example, "1.001:250" followed by the separator gives 250. Zero means no such
        ' number was found.
        Type1Size = GetAsciiRecordSize(0)
        If Type1Size = 0 Then
            ExecutionStatus = 1
            Exit Sub
        End If
        ' GetAsciiRecord reads Type1Size - 1 bytes, dropping the header's trailing file separator
        ' (28).
        Type1Record = GetAsciiRecord(0, Type1Size)
        Dim ThisRecord As New Record()
        ThisRecord.RecordLength = Type1Size
        ThisRecord.RecordType = 1
        ThisRecord.ContentType = "ASCII"
        ThisRecord.HasChanged = True

        ' Fields are split on the group separator (29). Each token has the form type.field:value;
        ' for example, "1.002:0201" gives key 2 and value "0201". Field 1, the length, is stored
        ' too, but SaveEFT recomputes it.
        Dim t3Tok As New Tokenizer
        t3Tok.init(Type1Record)
        t3Tok.setSeparator(Chr(29) & String.Empty)
        Dim tempToken As String = t3Tok.nextToken()

        ' The loop ends at the first empty token the tokenizer returns.
        While Len(tempToken) > 0
            Dim iTempToken As Integer = tempToken.IndexOf(".")
            Dim iTempToken1 As Integer = tempToken.IndexOf(":")
            ' iLength is the width of the field number between '.' and ':', for example 3 for
            ' ".002:".
            Dim iLength As Integer = iTempToken1 - iTempToken - 1
            Dim iNum As String = tempToken.Substring(iTempToken + 1, iLength)
            Dim iData As String = tempToken.Substring(iTempToken1 + 1)
            ' Integer.Parse throws on a non-numeric field number, and nothing in this method
            ' catches it.
            ThisRecord.AsciiFields.Add(Integer.Parse(iNum), iData)
            tempToken = t3Tok.nextToken()
        End While

        ' Added before PopulateRecordList runs, so the header sits ahead of every record parsed
        ' from the list.
        RecordList.Add(ThisRecord)

        ' Field 3 lists, in file order, the type and IDC of each record that follows the header;
        ' PopulateRecordList walks it to locate each record.
        Field3 = ThisRecord.AsciiFields(3)
        PopulateRecordList(Field3)


        ' The editors read the first and second type 2 records, so missing ones are created with
        ' the next free IDC. Each added record raises the highest IDC, so two additions get
        ' consecutive numbers.
        While GetNumberOfRecordsByType(2) < 2
            Dim tempIDC As String = GetNextAvailableIDCNumber()
            Dim idc2Record As New Record()
            idc2Record.RecordType = 2
            idc2Record.ContentType = "ASCII"
            idc2Record.HasChanged = True
            idc2Record.RecordIDC = tempIDC
            idc2Record.AsciiFields.Add(2, tempIDC)
            RecordList.Add(idc2Record)
        End While

        ' The ToString result is converted back to Integer for the ByRef parameter.
        FileSize = EFTBytes.Length.ToString()
        ' Counts only type 10 records; GetNumberOfRecords reports the header's full total instead.
        NumRecordsInFile = GetNumberOfRecordsByType(10).ToString()
    End Sub

    ''' <summary>
    ''' Releases the current file. Temp images are deleted first, while RecordList and ImageFolder
    ''' still describe them; then every shared field goes back to its initial value.
    ''' </summary>
    Sub CloseEFT()
        DeleteImagesFromTempDir()
        ' EFTBytes is left as a one-byte array rather than Nothing.
        ReDim EFTBytes(0)
        RecordList = New ArrayList
        NumRecordsInEFT = 0
        Type1Record = String.Empty
        Type1Size = 0
        ImageFolder = String.Empty
        OpenedFileName = String.Empty
        SaveAsFileName = String.Empty
        ForceSaveAsDialog = False
    End Sub


    ''' <summary>
    ''' Saves to NewFileName and clears ForceSaveAsDialog. SaveAsFileName keeps the new name, so
    ''' later plain SaveEFT calls write there as well.
    ''' </summary>
    Sub SaveEFTAs(ByRef ExecutionStatus As Integer, ByVal NewFileName As String)
        SaveAsFileName = NewFileName
        SaveEFT(ExecutionStatus)
        ForceSaveAsDialog = False
    End Sub

    ''' <summary>
    ''' Rebuilds the bytes of every changed record and writes all records to SaveAsFileName, or to
    ''' OpenedFileName when none is set. The loop visits records 1 to Count - 1 first, collecting
    ''' each type and IDC into a new Type 1 field 3. It then wraps round to index 0, so the header
    ''' is rebuilt last with the complete list. Records whose HasChanged is False, and every record
    ''' of content type "Binary", keep the bytes they already hold. ExecutionStatus is not assigned
    ''' here.
    ''' </summary>
    Sub SaveEFT(ByRef ExecutionStatus As Integer)

        Dim i As Integer = 0

        ' Includes the header, which is why the count written below subtracts one.
        Dim NumRecordsInFile As Integer = RecordList.Count()
        ' For the header plus two type 2 records with IDCs 00 and 01, the finished value is "1" US
        ' "2" RS "2" US "00" RS "2" US "01", where US is byte 31 and RS is byte 30.
        Dim NewType1Field3 As String = "1" & Chr(31) & (NumRecordsInFile - 1).ToString()

        For i = 1 To RecordList.Count() - 1
            Dim CurrentRecord As Record = DirectCast(RecordList(i), Record)

            If i > 0 Then
                ' On the wrap-round pass i is 0 and nothing is appended, so the list is complete
                ' before the header is serialized.
                NewType1Field3 &= Chr(30) & CurrentRecord.RecordType.ToString() & Chr(31) & CurrentRecord.RecordIDC
            End If

            ' Unchanged records skip serialization and are written from their existing
            ' RecordBytes.
            If CurrentRecord.HasChanged Then
                If CurrentRecord.ContentType = "ASCII" Then
                    Dim FieldData As String = String.Empty
                    Dim RecordBytesTempString As New StringBuilder(FieldData)

                    'expand all other fields to bye
                    Dim AsciiData As String = String.Empty
                    ' Field 1 is skipped because its length is recomputed below. Fields are
                    ' emitted in ascending number order, whatever order they were added in.
                    For intFieldNumber As Integer = 2 To 999
                        If CurrentRecord.AsciiFields.ContainsKey(intFieldNumber) Then
                            AsciiData = DirectCast(CurrentRecord.AsciiFields(intFieldNumber), String)
                            ' The <> Nothing comparison treats Nothing and "" alike, so empty
                            ' fields are left out of the record.
                            If AsciiData <> Nothing Then

                                RecordBytesTempString.Append(Chr(29))
                                RecordBytesTempString.Append(CurrentRecord.RecordType.ToString())
                                RecordBytesTempString.Append(".")


                                ' Field numbers are padded to three digits, giving tags such as
                                ' "2.018:".
                                RecordBytesTempString.Append(ConvertFieldNumberIntegerToString(intFieldNumber))

                                RecordBytesTempString.Append(":")

                                ' For the header, the stored field 3 is replaced by the list built
                                ' above.
                                If i = 0 And intFieldNumber = 3 Then
                                    RecordBytesTempString.Append(NewType1Field3)
                                Else
                                    RecordBytesTempString.Append(AsciiData)
                                End If

                            End If
                        End If
                    Next intFieldNumber

                    'add in the ascii delim for end of record
                    RecordBytesTempString.Append(Chr(28))
                    FieldData = RecordBytesTempString.ToString()
                    ' The 6 counts the prefix "N.001:" for a one-digit record type. The digits of
                    ' the length itself are then added, plus one more if adding them produced an
                    ' extra digit. For 93 characters: 93 + 6 = 99, and 99 + 2 = 101, which has
                    ' three digits instead of two, so the length is 102. Check: "2.001:102" is 9
                    ' characters, and 9 + 93 = 102.
                    Dim lngRecordSize As Integer = FieldData.Length() + 6
                    Dim lngRecLenStringSize As Integer = lngRecordSize + lngRecordSize.ToString().Length()
                    If (lngRecordSize.ToString().Length() < lngRecLenStringSize.ToString().Length()) Then
                        lngRecLenStringSize += 1
                    End If
                    ' The length field is placed first and carries no leading group separator,
                    ' matching what GetAsciiRecordSize parses on load.
                    FieldData = CurrentRecord.RecordType.ToString() & ".001:" & lngRecLenStringSize.ToString() & FieldData

                    ReDim CurrentRecord.RecordBytes(FieldData.Length - 1)
                    ' ASCII gives one byte per character, so the byte count equals the computed
                    ' length.
                    CurrentRecord.RecordBytes = Encoding.GetBytes(FieldData)
                    'output all fields to bytes

                ElseIf CurrentRecord.ContentType = "ASCII/Binary" Then
                    Dim FieldData As String = String.Empty
                    Dim RecordBytesTempString As New StringBuilder(FieldData)

                    'expand all other fields to bye
                    Dim AsciiData As String = String.Empty
                    ' Stops at 998 because field 999 holds the image bytes appended below.
                    For intFieldNumber As Integer = 2 To 998
                        If CurrentRecord.AsciiFields.ContainsKey(intFieldNumber) Then
                            AsciiData = DirectCast(CurrentRecord.AsciiFields(intFieldNumber), String)
                            If AsciiData <> Nothing Then

                                RecordBytesTempString.Append(Chr(29))
                                RecordBytesTempString.Append(CurrentRecord.RecordType.ToString())
                                RecordBytesTempString.Append(".")

                                RecordBytesTempString.Append(ConvertFieldNumberIntegerToString(intFieldNumber))

                                RecordBytesTempString.Append(":")

                                If i = 0 And intFieldNumber = 3 Then
                                    RecordBytesTempString.Append(NewType1Field3)
                                Else
                                    RecordBytesTempString.Append(AsciiData)
                                End If

                            End If
                        End If
                    Next intFieldNumber
                    FieldData = RecordBytesTempString.ToString()

                    ' Placeholder array; it is replaced by the scaled image bytes read below.
                    Dim binddat(0) As Byte
                    binddat(0) = 0

                    'expand type 10 image field
                    Dim image10() As Byte = binddat
                    ' The scaled copy gets a unique name built from the current minute, second and
                    ' millisecond. The bytes of this copy, not of the original image, are stored
                    ' in the record.
                    Dim tempImageSize As String = CurrentRecord.ImageFileName & Now.Minute & Now.Second & Now.Millisecond & ".scaled"
                    ImageUtils.AutoScaleImage(CurrentRecord.ImageFileName, tempImageSize)
                    image10 = File.ReadAllBytes(tempImageSize)
                    ' A failed delete of the scaled copy is ignored, because its bytes are already
                    ' in memory.
                    Try
                        File.Delete(tempImageSize)
                    Catch ex As Exception

                    End Try

                    ' The 7 counts "10.001:" for a two-digit type, the 8 counts the separator plus
                    ' "10.999:", and the 1 counts the trailing file separator. The self-length
                    ' digits are then added as in the ASCII branch. For 100 field characters and a
                    ' 1,000-byte image: 1,116, then 1,120 with the same four digits. Check: 11 +
                    ' 100 + 8 + 1,000 + 1 = 1,120.
                    Dim lngRecordSize As Integer = FieldData.Length() + 7 + image10.Length + 1 + 8
                    Dim lngRecLenStringSize As Integer = lngRecordSize + lngRecordSize.ToString().Length()
                    If (lngRecordSize.ToString().Length() < lngRecLenStringSize.ToString().Length()) Then
                        lngRecLenStringSize += 1
                    End If

                    ' All text tags are now in place; the image bytes follow directly after
                    ' ".999:".
                    FieldData = CurrentRecord.RecordType.ToString() & ".001:" & lngRecLenStringSize.ToString() & FieldData & Chr(29) & CurrentRecord.RecordType.ToString() & ".999:"

                    ' Sized to the computed length, so the text, the image and the final separator
                    ' fill it exactly.
                    ReDim CurrentRecord.RecordBytes(lngRecLenStringSize - 1)

                    Dim x As Integer = 0
                    For x = 0 To FieldData.Length - 1
                        ' Each character is encoded on its own into one byte at the same offset.
                        CurrentRecord.RecordBytes(x) = Encoding.GetBytes(FieldData.Substring(x, 1))(0)
                    Next x

                    Dim rx As Integer = 0

                    For x = 0 To image10.Length - 1
                        CurrentRecord.RecordBytes(x + FieldData.Length) = image10(x)
                        rx = x + FieldData.Length
                    Next x

                    ' rx is the index of the last image byte, so the file separator lands in the
                    ' final slot.
                    CurrentRecord.RecordBytes(rx + 1) = 28

                End If
            End If

            ' Setting i to -1 makes Next advance to 0, so the header is processed once more; at 0
            ' the loop exits. With only the header in the list the loop body never runs and the
            ' header is not rebuilt.
            If i = RecordList.Count - 1 Then
                i = -1
            ElseIf i = 0 Then
                Exit For
            End If

        Next i

        ' A file never saved under another name is written back over the file it was opened from.
        If SaveAsFileName = String.Empty Then
            SaveAsFileName = OpenedFileName
        End If

        Dim bw As BinaryWriter

        ' File.OpenWrite does not truncate, so without this delete a shorter new file would keep
        ' stale trailing bytes from the old one.
        If File.Exists(SaveAsFileName) Then
            File.Delete(SaveAsFileName)
        End If

        bw = New BinaryWriter(File.OpenWrite(SaveAsFileName))

        Try
            ' Records are written back-to-back in list order, with nothing between them.
            For i = 0 To RecordList.Count - 1
                Dim CurrentRecord As Record = DirectCast(RecordList(i), Record)
                bw.Write(CurrentRecord.RecordBytes)
            Next i
        Finally
            bw.Close()
        End Try

    End Sub

    ''' <summary>
    ''' Returns the header text as loaded; edits made since then through RecordList are not
    ''' reflected.
    ''' </summary>
    Sub GetType1Record(ByRef Type1Rec As String)
        Type1Rec = Type1Record
    End Sub

    ''' <summary>
    ''' The name parts share field 18 of the first type 2 record as three subfields separated by
    ''' byte 31: first, middle, last. Index 0 is read here. If that record does not exist,
    ''' FindRecordByTypeAndIndex returns a new Record that is not in RecordList.
    ''' </summary>
    Sub GetFirstName(ByRef FirstName As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Dim RecordDataString As String = TargetRecord.AsciiFields(18)
        FirstName = GetTokenFromString(RecordDataString, Chr(31) & String.Empty, 0)
    End Sub

    ''' <summary>
    ''' Each name setter reads the other two parts first and rewrites all of field 18, so changing
    ''' one part keeps the others. For example, first "A", middle "B", last "C" followed by
    ''' SetFirstName("D") stores D US B US C.
    ''' </summary>
    Sub SetFirstName(ByVal FirstName As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Dim LastName As String = String.Empty
        Dim MiddleInitial As String = String.Empty

        GetMiddleInitial(MiddleInitial)
        GetLastName(LastName)

        ' Remove runs first so Add inserts the key afresh instead of meeting an existing entry.
        TargetRecord.AsciiFields.Remove(18)
        TargetRecord.AsciiFields.Add(18, FirstName & Chr(31) & MiddleInitial & Chr(31) & LastName)
        ' HasChanged makes SaveEFT rebuild this record's bytes; without it the edit would never
        ' reach the file.
        TargetRecord.HasChanged = True
    End Sub

    Sub GetMiddleInitial(ByRef MiddleInitial As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Dim RecordDataString As String = TargetRecord.AsciiFields(18)
        MiddleInitial = GetTokenFromString(RecordDataString, Chr(31) & String.Empty, 1)
    End Sub

    Sub SetMiddleInitial(ByVal MiddleInitial As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Dim LastName As String = String.Empty
        Dim FirstName As String = String.Empty

        GetFirstName(FirstName)
        GetLastName(LastName)

        TargetRecord.AsciiFields.Remove(18)
        TargetRecord.AsciiFields.Add(18, FirstName & Chr(31) & MiddleInitial & Chr(31) & LastName)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetLastName(ByRef LastName As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Dim RecordDataString As String = TargetRecord.AsciiFields(18)
        LastName = GetTokenFromString(RecordDataString, Chr(31) & String.Empty, 2)
    End Sub

    Sub SetLastName(ByVal LastName As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Dim MiddleInitial As String = String.Empty
        Dim FirstName As String = String.Empty

        GetMiddleInitial(MiddleInitial)
        GetFirstName(FirstName)

        TargetRecord.AsciiFields.Remove(18)
        TargetRecord.AsciiFields.Add(18, FirstName & Chr(31) & MiddleInitial & Chr(31) & LastName)
        TargetRecord.HasChanged = True
    End Sub

    ''' <summary>
    ''' Each accessor from here on maps one value to one field number of a type 2 record: index 0 is
    ''' the first type 2 record in RecordList and index 1 the second. Getters return whatever the
    ''' field holds. Setters replace the field and mark the record for rebuilding on the next save.
    ''' </summary>
    Sub GetNickName(ByRef NickName As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        NickName = TargetRecord.AsciiFields(521)
    End Sub

    Sub SetNickName(ByVal NickName As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(521)
        TargetRecord.AsciiFields.Add(521, NickName)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetDOB(ByRef DOB As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        DOB = TargetRecord.AsciiFields(522)
    End Sub

    Sub SetDOB(ByVal DOB As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(522)
        TargetRecord.AsciiFields.Add(522, DOB)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetHomePhone(ByRef HomePhone As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        HomePhone = TargetRecord.AsciiFields(534)
    End Sub

    Sub SetHomePhone(ByVal HomePhone As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(534)
        TargetRecord.AsciiFields.Add(534, HomePhone)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetChildAddress1(ByRef ChildAddress1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        ChildAddress1 = TargetRecord.AsciiFields(520)
    End Sub

    Sub SetChildAddress1(ByVal ChildAddress1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(520)
        TargetRecord.AsciiFields.Add(520, ChildAddress1)
        TargetRecord.HasChanged = True
    End Sub

    ''' <summary>
    ''' Unlike the other child fields, this one lives in field 700 of the second type 2 record.
    ''' </summary>
    Sub GetChildAddress2(ByRef ChildAddress2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        ChildAddress2 = TargetRecord.AsciiFields(700)
    End Sub

    Sub SetChildAddress2(ByVal ChildAddress2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(700)
        TargetRecord.AsciiFields.Add(700, ChildAddress2)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetChildCity(ByRef ChildCity As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        ChildCity = TargetRecord.AsciiFields(531)
    End Sub

    Sub SetChildCity(ByVal ChildCity As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(531)
        TargetRecord.AsciiFields.Add(531, ChildCity)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetChildState(ByRef ChildState As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        ChildState = TargetRecord.AsciiFields(532)
    End Sub

    Sub SetChildState(ByVal ChildState As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(532)
        TargetRecord.AsciiFields.Add(532, ChildState)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetChildZip(ByRef ChildZip As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        ChildZip = TargetRecord.AsciiFields(533)
    End Sub

    Sub SetChildZip(ByVal ChildZip As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(533)
        TargetRecord.AsciiFields.Add(533, ChildZip)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetParentName1(ByRef ParentName1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        ParentName1 = TargetRecord.AsciiFields(505)
    End Sub

    Sub SetParentName1(ByVal ParentName1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(505)
        TargetRecord.AsciiFields.Add(505, ParentName1)
        TargetRecord.HasChanged = True
    End Sub

    ''' <summary>
    ''' The second parent-name line and the parent contact and address fields below are stored in
    ''' the second type 2 record, in fields 701 to 707 and 601 to 618.
    ''' </summary>
    Sub GetParentName2(ByRef ParentName2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        ParentName2 = TargetRecord.AsciiFields(701)
    End Sub

    Sub SetParentName2(ByVal ParentName2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(701)
        TargetRecord.AsciiFields.Add(701, ParentName2)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetParentPhone(ByRef ParentPhone As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        ParentPhone = TargetRecord.AsciiFields(702)
    End Sub

    Sub SetParentPhone(ByVal ParentPhone As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(702)
        TargetRecord.AsciiFields.Add(702, ParentPhone)
        TargetRecord.HasChanged = True
    End Sub
    Sub GetParentAddress1(ByRef ParentAddress1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        ParentAddress1 = TargetRecord.AsciiFields(703)
    End Sub

    Sub SetParentAddress1(ByVal ParentAddress1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(703)
        TargetRecord.AsciiFields.Add(703, ParentAddress1)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetParentAddress2(ByRef ParentAddress2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        ParentAddress2 = TargetRecord.AsciiFields(704)
    End Sub

    Sub SetParentAddress2(ByVal ParentAddress2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(704)
        TargetRecord.AsciiFields.Add(704, ParentAddress2)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetParentCity(ByRef ParentCity As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        ParentCity = TargetRecord.AsciiFields(705)
    End Sub

    Sub SetParentCity(ByVal ParentCity As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(705)
        TargetRecord.AsciiFields.Add(705, ParentCity)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetParentState(ByRef ParentState As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        ParentState = TargetRecord.AsciiFields(706)
    End Sub

    Sub SetParentState(ByVal ParentState As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(706)
        TargetRecord.AsciiFields.Add(706, ParentState)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetParentZip(ByRef ParentZip As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        ParentZip = TargetRecord.AsciiFields(707)
    End Sub

    Sub SetParentZip(ByVal ParentZip As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(707)
        TargetRecord.AsciiFields.Add(707, ParentZip)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewEmail(ByRef newEmail As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newEmail = TargetRecord.AsciiFields(601)
    End Sub

    Sub SetNewEmail(ByVal newEmail As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(601)
        TargetRecord.AsciiFields.Add(601, newEmail)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewMobilePhone(ByRef newMobilePhone As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newMobilePhone = TargetRecord.AsciiFields(602)
    End Sub

    Sub SetNewMobilePhone(ByVal newMobilePhone As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(602)
        TargetRecord.AsciiFields.Add(602, newMobilePhone)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewWebsite(ByRef newWebsite As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newWebsite = TargetRecord.AsciiFields(603)
    End Sub

    Sub SetNewWebsite(ByVal newWebsite As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(603)
        TargetRecord.AsciiFields.Add(603, newWebsite)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewSchoolName(ByRef newSchoolName As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newSchoolName = TargetRecord.AsciiFields(604)
    End Sub

    Sub SetNewSchoolName(ByVal newSchoolName As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(604)
        TargetRecord.AsciiFields.Add(604, newSchoolName)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewSchoolPhone(ByRef newSchoolPhone As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newSchoolPhone = TargetRecord.AsciiFields(605)
    End Sub

    Sub SetNewSchoolPhone(ByVal newSchoolPhone As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(605)
        TargetRecord.AsciiFields.Add(605, newSchoolPhone)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewSchoolEmail(ByRef newSchoolEmail As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newSchoolEmail = TargetRecord.AsciiFields(606)
    End Sub

    Sub SetNewSchoolEmail(ByVal newSchoolEmail As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(606)
        TargetRecord.AsciiFields.Add(606, newSchoolEmail)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParentWorkPhone1(ByRef newParentWorkPhone1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParentWorkPhone1 = TargetRecord.AsciiFields(611)
    End Sub

    Sub SetNewParentWorkPhone1(ByVal newParentWorkPhone1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(611)
        TargetRecord.AsciiFields.Add(611, newParentWorkPhone1)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParentWorkPhone2(ByRef newParentWorkPhone2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParentWorkPhone2 = TargetRecord.AsciiFields(614)
    End Sub

    Sub SetNewParentWorkPhone2(ByVal newParentWorkPhone2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(614)
        TargetRecord.AsciiFields.Add(614, newParentWorkPhone2)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParentHomePhone1(ByRef newParentHomePhone1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParentHomePhone1 = TargetRecord.AsciiFields(612)
    End Sub

    Sub SetNewParentHomePhone1(ByVal newParentHomePhone1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(612)
        TargetRecord.AsciiFields.Add(612, newParentHomePhone1)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParentHomePhone2(ByRef newParentHomePhone2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParentHomePhone2 = TargetRecord.AsciiFields(615)
    End Sub

    Sub SetNewParentHomePhone2(ByVal newParentHomePhone2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(615)
        TargetRecord.AsciiFields.Add(615, newParentHomePhone2)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParentMobilePhone1(ByRef newParentMobilePhone1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParentMobilePhone1 = TargetRecord.AsciiFields(613)
    End Sub

    Sub SetNewParentMobilePhone1(ByVal newParentMobilePhone1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(613)
        TargetRecord.AsciiFields.Add(613, newParentMobilePhone1)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParentMobilePhone2(ByRef newParentMobilePhone2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParentMobilePhone2 = TargetRecord.AsciiFields(616)
    End Sub

    Sub SetNewParentMobilePhone2(ByVal newParentMobilePhone2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(616)
        TargetRecord.AsciiFields.Add(616, newParentMobilePhone2)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParentEmailHome(ByRef newParentEmailHome As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParentEmailHome = TargetRecord.AsciiFields(617)
    End Sub

    Sub SetNewParentEmailHome(ByVal newParentEmailHome As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(617)
        TargetRecord.AsciiFields.Add(617, newParentEmailHome)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParentEmailWork(ByRef newParentEmailWork As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParentEmailWork = TargetRecord.AsciiFields(618)
    End Sub

    Sub SetNewParentEmailWork(ByVal newParentEmailWork As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(618)
        TargetRecord.AsciiFields.Add(618, newParentEmailWork)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParentEmailAlt(ByRef newParentEmailAlt As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParentEmailAlt = TargetRecord.AsciiFields(610)
    End Sub

    Sub SetNewParentEmailAlt(ByVal newParentEmailAlt As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(610)
        TargetRecord.AsciiFields.Add(610, newParentEmailAlt)
        TargetRecord.HasChanged = True
    End Sub

    ''' <summary>
    ''' Field 506 is in the first type 2 record, while the second parent's other details are in the
    ''' second record, fields 621 to 636.
    ''' </summary>
    Sub GetParent2Name1(ByRef Parent2Name1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Parent2Name1 = TargetRecord.AsciiFields(506)
    End Sub

    Sub SetParent2Name1(ByVal Parent2Name1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(506)
        TargetRecord.AsciiFields.Add(506, Parent2Name1)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetParent2Name2(ByRef Parent2Name2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        Parent2Name2 = TargetRecord.AsciiFields(621)
    End Sub

    Sub SetParent2Name2(ByVal Parent2Name2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(621)
        TargetRecord.AsciiFields.Add(621, Parent2Name2)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetParent2Phone(ByRef Parent2Phone As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        Parent2Phone = TargetRecord.AsciiFields(622)
    End Sub

    Sub SetParent2Phone(ByVal Parent2Phone As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(622)
        TargetRecord.AsciiFields.Add(622, Parent2Phone)
        TargetRecord.HasChanged = True
    End Sub
    Sub GetParent2Address1(ByRef Parent2Address1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        Parent2Address1 = TargetRecord.AsciiFields(623)
    End Sub

    Sub SetParent2Address1(ByVal Parent2Address1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(623)
        TargetRecord.AsciiFields.Add(623, Parent2Address1)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetParent2Address2(ByRef Parent2Address2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        Parent2Address2 = TargetRecord.AsciiFields(624)
    End Sub

    Sub SetParent2Address2(ByVal Parent2Address2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(624)
        TargetRecord.AsciiFields.Add(624, Parent2Address2)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetParent2City(ByRef Parent2City As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        Parent2City = TargetRecord.AsciiFields(625)
    End Sub

    Sub SetParent2City(ByVal Parent2City As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(625)
        TargetRecord.AsciiFields.Add(625, Parent2City)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetParent2State(ByRef Parent2State As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        Parent2State = TargetRecord.AsciiFields(626)
    End Sub

    Sub SetParent2State(ByVal Parent2State As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(626)
        TargetRecord.AsciiFields.Add(626, Parent2State)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetParent2Zip(ByRef Parent2Zip As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        Parent2Zip = TargetRecord.AsciiFields(627)
    End Sub

    Sub SetParent2Zip(ByVal Parent2Zip As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(627)
        TargetRecord.AsciiFields.Add(627, Parent2Zip)
        TargetRecord.HasChanged = True
    End Sub


    Sub GetNewParent2WorkPhone1(ByRef newParent2WorkPhone1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParent2WorkPhone1 = TargetRecord.AsciiFields(628)
    End Sub

    Sub SetNewParent2WorkPhone1(ByVal newParent2WorkPhone1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(628)
        TargetRecord.AsciiFields.Add(628, newParent2WorkPhone1)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParent2WorkPhone2(ByRef newParent2WorkPhone2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParent2WorkPhone2 = TargetRecord.AsciiFields(629)
    End Sub

    Sub SetNewParent2WorkPhone2(ByVal newParent2WorkPhone2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(629)
        TargetRecord.AsciiFields.Add(629, newParent2WorkPhone2)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParent2HomePhone1(ByRef newParent2HomePhone1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParent2HomePhone1 = TargetRecord.AsciiFields(630)
    End Sub

    Sub SetNewParent2HomePhone1(ByVal newParent2HomePhone1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(630)
        TargetRecord.AsciiFields.Add(630, newParent2HomePhone1)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParent2HomePhone2(ByRef newParent2HomePhone2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParent2HomePhone2 = TargetRecord.AsciiFields(631)
    End Sub

    Sub SetNewParent2HomePhone2(ByVal newParent2HomePhone2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(631)
        TargetRecord.AsciiFields.Add(631, newParent2HomePhone2)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParent2MobilePhone1(ByRef newParent2MobilePhone1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParent2MobilePhone1 = TargetRecord.AsciiFields(632)
    End Sub

    Sub SetNewParent2MobilePhone1(ByVal newParent2MobilePhone1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(632)
        TargetRecord.AsciiFields.Add(632, newParent2MobilePhone1)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParent2MobilePhone2(ByRef newParent2MobilePhone2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParent2MobilePhone2 = TargetRecord.AsciiFields(633)
    End Sub

    Sub SetNewParent2MobilePhone2(ByVal newParent2MobilePhone2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(633)
        TargetRecord.AsciiFields.Add(633, newParent2MobilePhone2)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParent2EmailHome(ByRef newParent2EmailHome As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParent2EmailHome = TargetRecord.AsciiFields(634)
    End Sub

    Sub SetNewParent2EmailHome(ByVal newParent2EmailHome As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(634)
        TargetRecord.AsciiFields.Add(634, newParent2EmailHome)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParent2EmailWork(ByRef newParent2EmailWork As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParent2EmailWork = TargetRecord.AsciiFields(635)
    End Sub

    Sub SetNewParent2EmailWork(ByVal newParent2EmailWork As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(635)
        TargetRecord.AsciiFields.Add(635, newParent2EmailWork)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetNewParent2EmailAlt(ByRef newParent2EmailAlt As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        newParent2EmailAlt = TargetRecord.AsciiFields(636)
    End Sub

    Sub SetNewParent2EmailAlt(ByVal newParent2EmailAlt As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(636)
        TargetRecord.AsciiFields.Add(636, newParent2EmailAlt)
        TargetRecord.HasChanged = True
    End Sub

    ''' <summary>
    ''' The physical description fields return to the first type 2 record.
    ''' </summary>
    Sub GetGender(ByRef Gender As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Gender = TargetRecord.AsciiFields(24)
    End Sub

    Sub SetGender(ByVal Gender As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(24)
        TargetRecord.AsciiFields.Add(24, Gender)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetRace(ByRef Race As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Race = TargetRecord.AsciiFields(25)
    End Sub

    Sub SetRace(ByVal Race As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(25)
        TargetRecord.AsciiFields.Add(25, Race)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetHairColor(ByRef HairColor As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        HairColor = TargetRecord.AsciiFields(32)
    End Sub

    Sub SetHairColor(ByVal HairColor As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(32)
        TargetRecord.AsciiFields.Add(32, HairColor)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetEyeColor(ByRef EyeColor As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        EyeColor = TargetRecord.AsciiFields(31)
    End Sub

    Sub SetEyeColor(ByVal EyeColor As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(31)
        TargetRecord.AsciiFields.Add(31, EyeColor)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetEyeGlasses(ByRef EyeGlasses As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        EyeGlasses = TargetRecord.AsciiFields(33)
    End Sub

    Sub SetEyeGlasses(ByVal EyeGlasses As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(33)
        TargetRecord.AsciiFields.Add(33, EyeGlasses)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetDentalBraces(ByRef DentalBraces As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        DentalBraces = TargetRecord.AsciiFields(34)
    End Sub

    Sub SetDentalBraces(ByVal DentalBraces As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(34)
        TargetRecord.AsciiFields.Add(34, DentalBraces)
        TargetRecord.HasChanged = True
    End Sub

    ''' <summary>
    ''' Height is one field holding feet and inches as two subfields separated by byte 31. Each
    ''' height setter reads the other part before rewriting the field, as the name setters do.
    ''' </summary>
    Sub GetHeightFeet(ByRef HeightFeet As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Dim RecordDataString As String = TargetRecord.AsciiFields(27)
        HeightFeet = GetTokenFromString(RecordDataString, Chr(31) & String.Empty, 0)
    End Sub

    Sub SetHeightFeet(ByVal HeightFeet As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Dim HeightInches As String = String.Empty

        GetHeightInches(HeightInches)

        TargetRecord.AsciiFields.Remove(27)
        TargetRecord.AsciiFields.Add(27, HeightFeet & Chr(31) & HeightInches)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetHeightInches(ByRef HeightInches As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Dim RecordDataString As String = TargetRecord.AsciiFields(27)
        HeightInches = GetTokenFromString(RecordDataString, Chr(31) & String.Empty, 1)
    End Sub

    Sub SetHeightInches(ByVal HeightInches As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Dim HeightFeet As String = String.Empty

        GetHeightFeet(HeightFeet)

        TargetRecord.AsciiFields.Remove(27)
        TargetRecord.AsciiFields.Add(27, HeightFeet & Chr(31) & HeightInches)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetWeight(ByRef Weight As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        Weight = TargetRecord.AsciiFields(29)
    End Sub

    Sub SetWeight(ByVal Weight As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(29)
        TargetRecord.AsciiFields.Add(29, Weight)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetDistMarks1(ByRef DistMarks1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        DistMarks1 = TargetRecord.AsciiFields(500)
    End Sub

    Sub SetDistMarks1(ByVal DistMarks1 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 0), Record)
        TargetRecord.AsciiFields.Remove(500)
        TargetRecord.AsciiFields.Add(500, DistMarks1)
        TargetRecord.HasChanged = True
    End Sub

    ''' <summary>
    ''' The second distinguishing-marks field is on the second type 2 record, field 709.
    ''' </summary>
    Sub GetDistMarks2(ByRef DistMarks2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        DistMarks2 = TargetRecord.AsciiFields(709)
    End Sub

    Sub SetDistMarks2(ByVal DistMarks2 As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(2, 1), Record)
        TargetRecord.AsciiFields.Remove(709)
        TargetRecord.AsciiFields.Add(709, DistMarks2)
        TargetRecord.HasChanged = True
    End Sub

    ''' <summary>
    ''' Generic read of one field of the RecordIndex-th record of RecordType. Types 3 to 8 hold
    ''' binary data without text fields, so they return Nothing at once.
    ''' </summary>
    Sub GetRecordFieldData(ByVal RecordType As Integer, ByVal RecordIndex As Integer, ByVal FieldNumber As Integer, ByRef FieldData As String)

        If RecordType > 2 And RecordType < 9 Then
            FieldData = Nothing
            Exit Sub
        End If


        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(RecordType, RecordIndex), Record)
        FieldData = TargetRecord.AsciiFields(FieldNumber)
    End Sub

    ''' <summary>
    ''' Generic write. Types 3 to 8 are ignored, and so are field numbers outside 3 to 998, which
    ''' keeps field 1 (length), field 2 (IDC) and field 999 (image) under this module's control.
    ''' </summary>
    Sub SetRecordFieldData(ByVal RecordType As Integer, ByVal RecordIndex As Integer, ByVal FieldNumber As Integer, ByVal FieldData As String)
        If RecordType > 2 And RecordType < 9 Then
            Exit Sub
        End If

        If FieldNumber < 3 Or FieldNumber > 998 Then
            Exit Sub
        End If

        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(RecordType, RecordIndex), Record)
        TargetRecord.AsciiFields.Remove(FieldNumber)
        TargetRecord.AsciiFields.Add(FieldNumber, FieldData)
        TargetRecord.HasChanged = True
    End Sub

    Sub GetRecordImage(ByVal RecordType As Integer, ByVal Index As Integer, ByRef ImageName As String)
        Dim TargetRecord As Record = DirectCast(FindRecordByTypeAndIndex(RecordType, Index), Record)
        ImageName = TargetRecord.ImageFileName
    End Sub

    ''' <summary>
    ''' Points the type 10 record found for CustomType at a new image file and refreshes fields 6,
    ''' 7, 9 and 10 with the bitmap's width, height and horizontal and vertical resolution. If the
    ''' image cannot be opened, 320, 240, 300 and 300 are stored and a warning is logged. The image
    ''' bytes themselves are read and scaled only when the file is saved.
    ''' </summary>
    Sub ChangeType10RecordImage(ByVal ImageName As String, ByVal CustomType As String)
        Dim TargetRecord As Record = DirectCast(FindImage10RecordByCustomTypeAndIndex(CustomType), Record)
        TargetRecord.ImageFileName = ImageName
        Dim HorizontalImageSize As String = "320"
        Dim VerticalImageSize As String = "240"
        Dim HorizontalImageResolution As String = "300"
        Dim VerticalImageResolution As String = "300"

        Try
            Dim imageTemp As New Bitmap(ImageName)
            HorizontalImageSize = imageTemp.Width.ToString()
            VerticalImageSize = imageTemp.Height.ToString()
            HorizontalImageResolution = imageTemp.HorizontalResolution.ToString()
            VerticalImageResolution = imageTemp.VerticalResolution.ToString()
            ' Disposing releases the file handle, so the image can later be read again or deleted.
            imageTemp.Dispose()
            imageTemp = Nothing
        Catch ex As Exception
            FileUtils.log("Warning ... encounted a problem while updating Type 10 image attributes: ", ex)
            HorizontalImageSize = "320"
            VerticalImageSize = "240"
            HorizontalImageResolution = "300"
            VerticalImageResolution = "300"
        End Try

        ' Each field is removed and re-added to replace any earlier value.
        TargetRecord.AsciiFields.Remove(6)
        TargetRecord.AsciiFields.Add(6, HorizontalImageSize)
        TargetRecord.AsciiFields.Remove(7)
        TargetRecord.AsciiFields.Add(7, VerticalImageSize)
        TargetRecord.AsciiFields.Remove(9)
        TargetRecord.AsciiFields.Add(9, HorizontalImageResolution)
        TargetRecord.AsciiFields.Remove(10)
        TargetRecord.AsciiFields.Add(10, VerticalImageResolution)

        TargetRecord.HasChanged = True
    End Sub

    ''' <summary>
    ''' Removes the matching type 10 record if it carries image content. The header's record list is
    ''' rebuilt on save, so nothing else needs adjusting, although NumRecordsInEFT keeps its old
    ''' value.
    ''' </summary>
    Sub RemoveType10RecordImage(ByVal CustomType As String)
        Dim TargetRecord As Record = DirectCast(FindImage10RecordByCustomTypeAndIndex(CustomType), Record)
        If TargetRecord.ContentType = "ASCII/Binary" Then
            RecordList.Remove(TargetRecord)
        End If
    End Sub

    ''' <summary>
    ''' Appends a new type 10 record with the next free IDC and the image's dimensions and
    ''' resolution, or the defaults when the image cannot be read. CustomType goes into field 500,
    ''' so FindImage10RecordByCustomTypeAndIndex can find the record by name later. Its bytes are
    ''' built at the next save, which scales the image into the record.
    ''' </summary>
    Sub AddType10RecordImage(ByVal ImageName As String, ByVal CustomType As String)
        Dim NewType10Record As New Record()
        Dim NewIDC As String = GetNextAvailableIDCNumber()


        Dim HorizontalImageSize As String = "320"
        Dim VerticalImageSize As String = "240"
        Dim HorizontalImageResolution As String = "300"
        Dim VerticalImageResolution As String = "300"

        Try
            Dim imageTemp As New Bitmap(ImageName)
            HorizontalImageSize = imageTemp.Width.ToString()
            VerticalImageSize = imageTemp.Height.ToString()
            HorizontalImageResolution = imageTemp.HorizontalResolution.ToString()
            VerticalImageResolution = imageTemp.VerticalResolution.ToString()
            imageTemp.Dispose()
            imageTemp = Nothing
        Catch ex As Exception
            FileUtils.log("Warning ... encounted a problem while adding Type 10 image attributes: ", ex)
            HorizontalImageSize = "320"
            VerticalImageSize = "240"
            HorizontalImageResolution = "300"
            VerticalImageResolution = "300"
        End Try

        NewType10Record.RecordType = 10
        NewType10Record.ContentType = "ASCII/Binary"
        NewType10Record.HasChanged = True
        NewType10Record.RecordIDC = NewIDC
        ' Field 2 repeats the IDC so it is written into the record's text as well as into the
        ' header list.
        NewType10Record.AsciiFields.Add(2, NewIDC)
        NewType10Record.AsciiFields.Add(3, "FACE")
        NewType10Record.AsciiFields.Add(6, HorizontalImageSize)
        NewType10Record.AsciiFields.Add(7, VerticalImageSize)
        NewType10Record.AsciiFields.Add(8, "1")
        NewType10Record.AsciiFields.Add(9, HorizontalImageResolution)
        NewType10Record.AsciiFields.Add(10, VerticalImageResolution)
        NewType10Record.AsciiFields.Add(11, "JPEGB")
        NewType10Record.AsciiFields.Add(12, "YCC")
        NewType10Record.AsciiFields.Add(500, CustomType)
        NewType10Record.ImageFileName = ImageName

        ' Added at the end, so it appears last in the rebuilt header field 3.
        RecordList.Add(NewType10Record)
    End Sub

    ''' <summary>
    ''' Returns the image path of the type 10 record matched by CustomType.
    ''' </summary>
    Sub GetType10RecordImage(ByRef ImageName As String, ByVal CustomType As String)
        Dim TargetRecord As Record = DirectCast(FindImage10RecordByCustomTypeAndIndex(CustomType), Record)
        ImageName = TargetRecord.ImageFileName
    End Sub

    ''' <summary>
    ''' Finds the first record of RecordType (3 to 6) whose binary field 4 starts with a byte equal
    ''' to FingerCode and returns its decoded image path. Out-of-range arguments, or no match, leave
    ''' ImageName unchanged. Field 4 is the six bytes at offsets 6 to 11 of the record header.
    ''' </summary>
    Sub GetFingerprintImage(ByRef ImageName As String, ByVal RecordType As Integer, ByVal FingerCode As Integer)
        If RecordType < 3 Or RecordType > 6 Then Exit Sub
        If FingerCode < 0 Or FingerCode > 14 Then Exit Sub

        Dim i As Integer = 0
        Dim FingerCodeBytes() As Byte

        For i = 0 To RecordList.Count - 1
            If RecordList(i).RecordType = RecordType Then
                FingerCodeBytes = RecordList(i).BinaryFields(4)
                ' Converting the byte to a string and parsing it back yields just the byte's
                ' numeric value.
                If FingerCode = Integer.Parse(FingerCodeBytes(0).ToString()) Then
                    ImageName = RecordList(i).ImageFileName
                    Exit For
                End If
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Returns the count taken from the header at load time, header included; records added or
    ''' removed since then are not reflected.
    ''' </summary>
    Sub GetNumberOfRecords(ByRef NumRecords As Integer)
        NumRecords = NumRecordsInEFT
    End Sub

    ''' <summary>
    ''' Linear scan over RecordList. RecordList(i).RecordType is late-bound because ArrayList stores
    ''' Object.
    ''' </summary>
    Function GetNumberOfRecordsByType(ByVal RecordType As Integer)
        Dim RecordTypeCount As Integer = 0
        Dim i As Integer = 0

        For i = 0 To RecordList.Count - 1
            If RecordList(i).RecordType = RecordType Then
                RecordTypeCount += 1
            End If
        Next i
        Return RecordTypeCount
    End Function

    ''' <summary>
    ''' Returns one more than the highest IDC among records 1 onward, padded to at least two digits;
    ''' for example, IDCs "00", "01" and "05" give "06". Index 0 is skipped because the header
    ''' carries no IDC. Every other IDC must parse as an integer, otherwise Integer.Parse throws.
    ''' </summary>
    Private Function GetNextAvailableIDCNumber()
        Dim NextIDCNumberString As String = String.Empty
        Dim i As Integer = 0
        Dim FoundIDCNumber As Integer = 0
        Dim TempIDCString As String = String.Empty
        For i = 1 To RecordList.Count - 1
            TempIDCString = RecordList(i).RecordIDC
            If Integer.Parse(TempIDCString) > FoundIDCNumber Then
                FoundIDCNumber = Integer.Parse(TempIDCString)
            End If
        Next i

        FoundIDCNumber += 1

        NextIDCNumberString = FoundIDCNumber.ToString()

        ' Only one zero is prefixed, so values of 100 and above come out as three digits.
        If NextIDCNumberString.Length < 2 Then
            NextIDCNumberString = "0" + NextIDCNumberString
        End If

        Return NextIDCNumberString
    End Function

    ''' <summary>
    ''' Sends the message to Logger.Info; when ex is given, its message and, on a new line, its
    ''' stack trace are appended.
    ''' </summary>
    Public Sub log(ByVal sMessage As String, ByVal ex As Exception)
        If ex IsNot Nothing Then
            Logger.Info(String.Format("{0} Exception: {1} {2}Stacktrace: {3}", sMessage, ex.Message, Environment.NewLine, ex.StackTrace))
        Else
            Logger.Info(sMessage)
        End If
    End Sub

    ''' <summary>
    ''' Overload that reads from the currently opened file.
    ''' </summary>
    Private Function GetBinaryRecordSize(ByVal StartIndex As Integer)
        Return GetBinaryRecordSize(StartIndex, EFTBytes)
    End Function

    ''' <summary>
    ''' Reads the four bytes at StartIndex as a big-endian length by joining their two-digit hex
    ''' forms; for example, 00 00 01 2C gives "0000012c", which is 300. Returns 0 when fewer than
    ''' StartIndex + 99 bytes are available. A caller that advances by the result then stays at the
    ''' same offset.
    ''' </summary>
    Private Function GetBinaryRecordSize(ByVal StartIndex As Integer, ByVal TargetBytes() As Byte)
        Dim RecordSize As Integer = 0
        Dim SizeHexString As String = String.Empty
        Dim Byte1String As String = String.Empty
        Dim Byte2String As String = String.Empty
        Dim Byte3String As String = String.Empty
        Dim Byte4String As String = String.Empty

        If TargetBytes.Length < StartIndex + 99 Then
            Return RecordSize
        End If

        Byte1String = Convert.ToString(TargetBytes(StartIndex), 16)

        ' Padding each byte to two hex digits keeps it in its position; a lone "5" would otherwise
        ' shift every later digit.
        If Byte1String.Length < 2 Then
            Byte1String = "0" & Byte1String
        End If


        Byte2String = Convert.ToString(TargetBytes(StartIndex + 1), 16)

        If Byte2String.Length < 2 Then
            Byte2String = "0" & Byte2String
        End If


        Byte3String = Convert.ToString(TargetBytes(StartIndex + 2), 16)

        If Byte3String.Length < 2 Then
            Byte3String = "0" & Byte3String
        End If


        Byte4String = Convert.ToString(TargetBytes(StartIndex + 3), 16)

        If Byte4String.Length < 2 Then
            Byte4String = "0" & Byte4String
        End If


        SizeHexString = Byte1String + Byte2String + Byte3String + Byte4String
        RecordSize = Convert.ToInt32(SizeHexString, 16)

        Return RecordSize
    End Function


    ''' <summary>
    ''' Overload that reads from the currently opened file.
    ''' </summary>
    Private Function GetAsciiRecordSize(ByVal StartIndex As Integer)
        Return GetAsciiRecordSize(StartIndex, EFTBytes)
    End Function

    ''' <summary>
    ''' Returns the number between the first ':' (58) and the first group separator (29) at or after
    ''' StartIndex, which is a record's length field. Returns 0 when either byte is missing or the
    ''' separator comes first. The builder is seeded with "0", so digits "58" parse as "058" = 58
    ''' and an empty span parses as 0. Non-digit bytes make Integer.Parse throw.
    ''' </summary>
    Private Function GetAsciiRecordSize(ByVal StartIndex As Integer, ByVal TargetBytes() As Byte)
        Dim RecordSize As Integer = 0
        Dim StringBuilder1 As StringBuilder
        Dim SizeString As String = "0"
        Dim i As Integer = 0
        Dim iColon As Integer = -1
        Dim iChar31 As Integer = -1

        StringBuilder1 = New StringBuilder(SizeString)

        For i = StartIndex To TargetBytes.Length - 1
            If TargetBytes(i) = 58 Then
                iColon = i
                Exit For
            End If
        Next

        For i = StartIndex To TargetBytes.Length - 1
            If TargetBytes(i) = 29 Then
                iChar31 = i
                Exit For
            End If
        Next

        ' The separator must come after the colon, or the span between them would not be the
        ' length value.
        If iColon = -1 Or iChar31 = -1 Or iChar31 < iColon Then
            Return RecordSize
        End If

        For i = iColon + 1 To iChar31 - 1
            StringBuilder1.Append(Chr(TargetBytes(i)))
        Next

        SizeString = StringBuilder1.ToString()
        RecordSize = Integer.Parse(SizeString)

        Return RecordSize
    End Function


    Private Function GetAsciiRecord(ByVal StartIndex As Integer, ByVal RecSize As Integer)
        Return GetAsciiRecord(StartIndex, RecSize, EFTBytes)
    End Function

    ''' <summary>
    ''' Converts RecSize - 1 bytes starting at StartIndex to text, leaving out the record's final
    ''' separator byte; a 58-byte record yields 57 characters.
    ''' </summary>
    Private Function GetAsciiRecord(ByVal StartIndex As Integer, ByVal RecSize As Integer, ByVal TargetBytes() As Byte)
        Dim ReturnString As String = String.Empty
        Dim StringBuilder1 As StringBuilder
        Dim ByteCount As Integer = 0
        StringBuilder1 = New StringBuilder(ReturnString)

        For ByteCount = StartIndex To StartIndex + RecSize - 2
            StringBuilder1.Append(Chr(TargetBytes(ByteCount)))
        Next ByteCount

        ReturnString = StringBuilder1.ToString()

        Return ReturnString
    End Function

    ''' <summary>
    ''' Copies bytes of an image record into text until it meets a group separator followed, three
    ''' bytes later, by ".999:". That pattern is the start of field 999 for a two-digit record type.
    ''' RecBinaryStartIndex is set to the first image byte, 8 past the separator; if the tag is
    ''' never found, the caller's value is kept. Setting ByteCount past the end makes Next leave the
    ''' loop.
    ''' </summary>
    Private Function GetAsciiPortionOfAsciiBinaryRecord(ByVal StartIndex As Integer, ByVal RecSize As Integer, ByRef RecBinaryStartIndex As Integer)
        Dim ReturnString As String = String.Empty
        Dim StringBuilder1 As StringBuilder
        Dim ByteCount As Integer = 0
        StringBuilder1 = New StringBuilder(ReturnString)

        For ByteCount = StartIndex To StartIndex + RecSize - 1
            If EFTBytes(ByteCount) = 29 And EFTBytes(ByteCount + 3) = 46 And EFTBytes(ByteCount + 4) = 57 And EFTBytes(ByteCount + 5) = 57 And EFTBytes(ByteCount + 6) = 57 And EFTBytes(ByteCount + 7) = 58 Then
                RecBinaryStartIndex = ByteCount + 8
                ByteCount = StartIndex + RecSize
            Else
                StringBuilder1.Append(Chr(EFTBytes(ByteCount)))
            End If
        Next ByteCount

        ReturnString = StringBuilder1.ToString()

        Return ReturnString
    End Function

    ''' <summary>
    ''' Walks the header's field 3. The first entry gives the record count; each later "type US idc"
    ''' entry causes the record at the current offset to be parsed and added, and the offset then
    ''' advances by that record's length. Records are assumed to sit back-to-back after the header
    ''' in the listed order.
    ''' </summary>
    Private Sub PopulateRecordList(ByVal Field3 As String)
        Dim t3Tok As New Tokenizer
        Dim tempStartIndex As Integer = Type1Size
        Dim tempToken As String = String.Empty

        t3Tok.init(Field3)
        t3Tok.setSeparator(Chr(30) & String.Empty)

        tempToken = t3Tok.nextToken()

        If Len(tempToken) > 0 Then
            ' The first entry is "1" US count, and adding one counts the header too; "1" US "3"
            ' gives 4.
            NumRecordsInEFT = Integer.Parse(tempToken.Substring(tempToken.IndexOf(Chr(31) & String.Empty) + 1).Trim()) + 1
            tempToken = t3Tok.nextToken()
            While Len(tempToken) > 0
                Dim FirstDelimIndex As Integer = -1
                Dim type As Integer = -1
                Dim idc As String = String.Empty
                Dim size As Integer = 0

                FirstDelimIndex = tempToken.IndexOf(Chr(31) & String.Empty)
                type = Integer.Parse(tempToken.Substring(0, FirstDelimIndex))
                ' The IDC from the list is not used; the record takes its IDC from its own bytes.
                idc = tempToken.Substring(FirstDelimIndex + 1).Trim()
                size = GetRecordFromByteArrayAndAddToRecordList(type, tempStartIndex)
                tempStartIndex += size
                tempToken = t3Tok.nextToken()
            End While
        End If

    End Sub

    ''' <summary>
    ''' Parses one record at StartIndex in EFTBytes, adds it to RecordList and returns its byte
    ''' length. Types 1, 2 and 9 are tagged text. Types 10 and up are text fields plus an image in
    ''' field 999, which may be written out as a .jpg in ImageFolder. Types 3 to 6 have an 18-byte
    ''' binary header and a compressed image decoded with the external tool; types 7 and 8 keep only
    ''' their first five header bytes as fields. In every case the original bytes are kept in
    ''' RecordBytes, so unchanged records are saved exactly as read.
    ''' </summary>
    Private Function GetRecordFromByteArrayAndAddToRecordList(ByVal RecType As Integer, ByVal StartIndex As Integer)
        Dim ThisRecord As New Record()
        Dim i As Integer = 0
        Dim RecordLength As Integer = 0
        Dim BinImageStartIndex As Integer = 0
        Dim RecIDC As String = String.Empty
        ThisRecord.RecordType = RecType

        If RecType < 3 Or RecType > 8 Then
            Dim RecordDataString As String = String.Empty
            RecordLength = GetAsciiRecordSize(StartIndex)

            ThisRecord.RecordLength = RecordLength
            ' Type 9 is plain text even though it falls in the same range check as the image
            ' types.
            If RecType < 3 Or RecType = 9 Then
                ThisRecord.ContentType = "ASCII"
                RecordDataString = GetAsciiRecord(StartIndex, RecordLength)
            Else
                ThisRecord.ContentType = "ASCII/Binary"
                RecordDataString = GetAsciiPortionOfAsciiBinaryRecord(StartIndex, RecordLength, BinImageStartIndex)
            End If

            Dim t3Tok As New Tokenizer
            t3Tok.init(RecordDataString)
            t3Tok.setSeparator(Chr(29) & String.Empty)
            Dim tempToken As String = t3Tok.nextToken()

            While Len(tempToken) > 0
                Dim iTempToken As Integer = tempToken.IndexOf(".")
                Dim iTempToken1 As Integer = tempToken.IndexOf(":")
                Dim iLength As Integer = iTempToken1 - iTempToken - 1
                Dim iNum As String = tempToken.Substring(iTempToken + 1, iLength)
                Dim iData As String = tempToken.Substring(iTempToken1 + 1)
                ThisRecord.AsciiFields.Add(Integer.Parse(iNum), iData)
                tempToken = t3Tok.nextToken()
            End While

            ' Field 2 carries the IDC of tagged records.
            RecIDC = ThisRecord.AsciiFields(2)


            ' The image is written only when field 999 was found and the IDC has no character that
            ' is illegal in a file name, because the IDC becomes part of the name, for example
            ' Type10_03.jpg.
            If RecType > 9 And BinImageStartIndex > 0 And (RecIDC Is Nothing OrElse RecIDC.IndexOfAny(Path.GetInvalidFileNameChars()) = -1) Then
                Dim ImageFileName As String = ImageFolder & "Type" & ThisRecord.RecordType.ToString() & "_" & RecIDC & ".jpg"
                Dim bw As New BinaryWriter(File.OpenWrite(ImageFileName))

                Try
                    ' Stops at StartIndex + RecordLength - 2, so the trailing file separator is
                    ' not written into the image.
                    For i = BinImageStartIndex To StartIndex + RecordLength - 2
                        bw.Write(EFTBytes(i))
                    Next i
                Finally
                    bw.Close()
                End Try

                ThisRecord.ImageFileName = ImageFileName
            End If


        Else 'record is type 3-8 and binary encoded
            ' The IDC is header byte 4, formatted in decimal with at least two digits.
            RecIDC = GetIDCStringFromBinaryBytes(StartIndex)
            RecordLength = GetBinaryRecordSize(StartIndex)
            ThisRecord.RecordLength = RecordLength
            ThisRecord.ContentType = "Binary"

            If RecType < 7 Then 'this is for fingerprint records that have to be decoded

                ' The 18 header bytes are split into fields of 4, 1, 1, 6, 1, 2, 2 and 1 bytes and
                ' stored as binary fields 1 to 8. Field 1 is the length read above and field 2 the
                ' IDC byte.
                Dim field1(3), field2(0), field3(0), field4(5), field5(0), field6(1), field7(1), field8(0) As Byte
                field1(0) = EFTBytes(StartIndex)
                field1(1) = EFTBytes(StartIndex + 1)
                field1(2) = EFTBytes(StartIndex + 2)
                field1(3) = EFTBytes(StartIndex + 3)
                field2(0) = EFTBytes(StartIndex + 4)
                field3(0) = EFTBytes(StartIndex + 5)
                field4(0) = EFTBytes(StartIndex + 6)
                field4(1) = EFTBytes(StartIndex + 7)
                field4(2) = EFTBytes(StartIndex + 8)
                field4(3) = EFTBytes(StartIndex + 9)
                field4(4) = EFTBytes(StartIndex + 10)
                field4(5) = EFTBytes(StartIndex + 11)
                field5(0) = EFTBytes(StartIndex + 12)
                field6(0) = EFTBytes(StartIndex + 13)
                field6(1) = EFTBytes(StartIndex + 14)
                field7(0) = EFTBytes(StartIndex + 15)
                field7(1) = EFTBytes(StartIndex + 16)
                field8(0) = EFTBytes(StartIndex + 17)

                ThisRecord.BinaryFields.Add(1, field1)
                ThisRecord.BinaryFields.Add(2, field2)
                ThisRecord.BinaryFields.Add(3, field3)
                ThisRecord.BinaryFields.Add(4, field4)
                ThisRecord.BinaryFields.Add(5, field5)
                ThisRecord.BinaryFields.Add(6, field6)
                ThisRecord.BinaryFields.Add(7, field7)
                ThisRecord.BinaryFields.Add(8, field8)

                ' Image data runs from offset 18 to the end of the record.
                BinImageStartIndex = StartIndex + 18

                ' The file name comes from the type and IDC, so two records with the same type and
                ' IDC would write to the same file.
                Dim FingerImageFileNameWSQ As String = ImageFolder & "Type" & ThisRecord.RecordType.ToString() & "_" & RecIDC & ".wsq"
                Dim bw2 As New BinaryWriter(File.OpenWrite(FingerImageFileNameWSQ))
                Try
                    For i = BinImageStartIndex To StartIndex + RecordLength - 1
                        bw2.Write(EFTBytes(i))
                    Next i
                Finally
                    bw2.Close()
                End Try

                Dim FingerImageFileNameTIF As String = ImageFolder & "Type" & ThisRecord.RecordType.ToString() & "_" & RecIDC & ".tif"

                Dim FingerImageFileNameJPG As String = ImageFolder & "Type" & ThisRecord.RecordType.ToString() & "_" & RecIDC & ".jpg"

                ' The external program decodes the written file. Any failure here is only logged,
                ' and the record is still added without a decoded image path.
                Try
                    Dim ps As New System.Diagnostics.Process

                    Dim OutFilename As String = Chr(34) & ImageFolder & "outfile" & Chr(34)
                    Dim TempOutFileName As String = ImageFolder & "outfile"

                    ps.StartInfo.UseShellExecute = True
                    Dim sfPath As String = AppDomain.CurrentDomain.SetupInformation.ApplicationBase
                    Dim strshortpath As String = New String(" "c, 128)
                    Dim lng As String = GetShortPathName(sfPath, strshortpath, Len(strshortpath))
                    Dim ln As Integer = Len(Trim(strshortpath))
                    ' Trim strips the space padding, and ln - 1 drops the last remaining
                    ' character, which the code takes to be the terminator after the short path.
                    ' The executable name is appended directly, so that path must end with a
                    ' separator.
                    Dim TempPath As String = strshortpath.Substring(0, ln - 1)

                    ps.StartInfo.FileName = TempPath & WSQDecoderExe
                    ps.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                    ps.StartInfo.Arguments = "-v0 -o" & OutFilename & " " & Chr(34) & FingerImageFileNameWSQ & Chr(34)
                    ps.Start()
                    ' Waits up to 30,000 ms. A process still running after that is killed, and no
                    ' image is assigned.
                    ps.WaitForExit(30000)
                    If ps.HasExited Then
                        ' The tool's output is expected as outfile-0000.tif in ImageFolder.
                        ' Renaming it to a per-record name frees the fixed output name for the
                        ' next record's decode.
                        System.IO.Directory.Move(TempOutFileName & "-0000.tif", FingerImageFileNameTIF)
                        Dim tifImage As New Bitmap(FingerImageFileNameTIF)
                        tifImage.Save(FingerImageFileNameJPG, System.Drawing.Imaging.ImageFormat.Jpeg)
                        tifImage.Dispose()
                        ' Only the JPEG is kept; DeleteImagesFromTempDir removes it when the file
                        ' is closed.
                        System.IO.File.Delete(FingerImageFileNameTIF)
                        System.IO.File.Delete(FingerImageFileNameWSQ)
                        ThisRecord.ImageFileName = FingerImageFileNameJPG
                    Else
                        ps.Kill()
                    End If

                Catch ex As Exception
                    log("An error occurred while decoding fingerprint WSQ files: ", ex)
                End Try

            ElseIf RecType = 7 Or RecType = 8 Then 'these are for mugshot and supplemental mugshot records

                ' Only the length and IDC bytes are kept as fields; no image is extracted for
                ' these types.
                Dim field1(3), field2(0) As Byte
                field1(0) = EFTBytes(StartIndex)
                field1(1) = EFTBytes(StartIndex + 1)
                field1(2) = EFTBytes(StartIndex + 2)
                field1(3) = EFTBytes(StartIndex + 3)
                field2(0) = EFTBytes(StartIndex + 4)

                ThisRecord.BinaryFields.Add(1, field1)
                ThisRecord.BinaryFields.Add(2, field2)

            End If

        End If

        ' An exact copy of the record's bytes, written back unchanged by SaveEFT unless the record
        ' is rebuilt.
        ReDim ThisRecord.RecordBytes(RecordLength - 1)
        For i = StartIndex To StartIndex + RecordLength - 1
            ThisRecord.RecordBytes(i - StartIndex) = EFTBytes(i)
        Next i

        ThisRecord.RecordIDC = RecIDC

        RecordList.Add(ThisRecord)

        Return RecordLength
    End Function


    ''' <summary>
    ''' Import variant that works on another file's bytes. Types 3 to 6 are copied into RecordList
    ''' with a new IDC taken from the open file, and their images are decoded as on load; every
    ''' other type is only measured so the caller can skip past it. The IDC is patched into binary
    ''' field 2 and byte 4 of RecordBytes. SaveEFT writes records of content type "Binary" as
    ''' stored, so those patched bytes are what gets saved.
    ''' </summary>
    Private Function GetImpRecordFromByteArrayAndAddFingerprintsToRecordList(ByVal RecType As Integer, ByVal StartIndex As Integer, ByVal TargetBytes() As Byte)
        Dim ThisRecord As New Record()
        Dim i As Integer = 0
        Dim RecordLength As Integer = 0
        Dim BinImageStartIndex As Integer = 0
        Dim RecIDC As String = String.Empty

        ThisRecord.RecordType = RecType

        If RecType < 3 Or RecType > 8 Then
            RecordLength = GetAsciiRecordSize(StartIndex, TargetBytes)
        Else 'record is type 3-8 and binary encoded
            RecordLength = GetBinaryRecordSize(StartIndex, TargetBytes)
            If RecType < 7 Then 'this is for fingerprint records that have to be decoded
                ' Taken before this record is added; once it is in the list the next call returns
                ' a higher number, so imported records get consecutive IDCs.
                RecIDC = GetNextAvailableIDCNumber()
                ThisRecord.RecordLength = RecordLength
                ThisRecord.ContentType = "Binary"
                Dim field1(3), field2(0), field3(0), field4(5), field5(0), field6(1), field7(1), field8(0) As Byte
                field1(0) = TargetBytes(StartIndex)
                field1(1) = TargetBytes(StartIndex + 1)
                field1(2) = TargetBytes(StartIndex + 2)
                field1(3) = TargetBytes(StartIndex + 3)
                ' Byte.Parse throws once the IDC exceeds 255, so the new IDC must fit in one byte.
                field2(0) = Byte.Parse(RecIDC)
                field3(0) = TargetBytes(StartIndex + 5)
                field4(0) = TargetBytes(StartIndex + 6)
                field4(1) = TargetBytes(StartIndex + 7)
                field4(2) = TargetBytes(StartIndex + 8)
                field4(3) = TargetBytes(StartIndex + 9)
                field4(4) = TargetBytes(StartIndex + 10)
                field4(5) = TargetBytes(StartIndex + 11)
                field5(0) = TargetBytes(StartIndex + 12)
                field6(0) = TargetBytes(StartIndex + 13)
                field6(1) = TargetBytes(StartIndex + 14)
                field7(0) = TargetBytes(StartIndex + 15)
                field7(1) = TargetBytes(StartIndex + 16)
                field8(0) = TargetBytes(StartIndex + 17)

                ThisRecord.BinaryFields.Add(1, field1)
                ThisRecord.BinaryFields.Add(2, field2)
                ThisRecord.BinaryFields.Add(3, field3)
                ThisRecord.BinaryFields.Add(4, field4)
                ThisRecord.BinaryFields.Add(5, field5)
                ThisRecord.BinaryFields.Add(6, field6)
                ThisRecord.BinaryFields.Add(7, field7)
                ThisRecord.BinaryFields.Add(8, field8)

                BinImageStartIndex = StartIndex + 18

                Dim FingerImageFileNameWSQ As String = ImageFolder & "Type" & ThisRecord.RecordType.ToString() & "_" & RecIDC & ".wsq"
                Dim bw2 As New BinaryWriter(File.OpenWrite(FingerImageFileNameWSQ))
                Try
                    For i = BinImageStartIndex To StartIndex + RecordLength - 1
                        bw2.Write(TargetBytes(i))
                    Next i
                Finally
                    bw2.Close()
                End Try

                Dim FingerImageFileNameTIF As String = ImageFolder & "Type" & ThisRecord.RecordType.ToString() & "_" & RecIDC & ".tif"

                Dim FingerImageFileNameJPG As String = ImageFolder & "Type" & ThisRecord.RecordType.ToString() & "_" & RecIDC & ".jpg"

                Try
                    Dim ps As New System.Diagnostics.Process

                    Dim OutFilename As String = Chr(34) & ImageFolder & "outfile" & Chr(34)
                    Dim TempOutFileName As String = ImageFolder & "outfile"

                    ps.StartInfo.UseShellExecute = True
                    Dim sfPath As String = AppDomain.CurrentDomain.SetupInformation.ApplicationBase
                    Dim strshortpath As String = New String(" "c, 128)
                    Dim lng As String = GetShortPathName(sfPath, strshortpath, Len(strshortpath))
                    Dim ln As Integer = Len(Trim(strshortpath))
                    Dim TempPath As String = strshortpath.Substring(0, ln - 1)

                    ps.StartInfo.FileName = TempPath & WSQDecoderExe
                    ps.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
                    ps.StartInfo.Arguments = "-v0 -o" & OutFilename & " " & Chr(34) & FingerImageFileNameWSQ & Chr(34)
                    ps.Start()
                    ps.WaitForExit(30000)
                    If ps.HasExited Then
                        System.IO.Directory.Move(TempOutFileName & "-0000.tif", FingerImageFileNameTIF)
                        Dim tifImage As New Bitmap(FingerImageFileNameTIF)
                        tifImage.Save(FingerImageFileNameJPG, System.Drawing.Imaging.ImageFormat.Jpeg)
                        tifImage.Dispose()
                        System.IO.File.Delete(FingerImageFileNameTIF)
                        System.IO.File.Delete(FingerImageFileNameWSQ)
                        ThisRecord.ImageFileName = FingerImageFileNameJPG
                    Else
                        ps.Kill()
                    End If

                Catch ex As Exception
                    log("An error occurred while decoding fingerprint WSQ files: ", ex)
                End Try

                ReDim ThisRecord.RecordBytes(RecordLength - 1)
                For i = StartIndex To StartIndex + RecordLength - 1
                    ThisRecord.RecordBytes(i - StartIndex) = TargetBytes(i)
                Next i
                ' Keeps the stored bytes consistent with the new IDC, because these bytes are
                ' written out as they are.
                ThisRecord.RecordBytes(4) = Byte.Parse(RecIDC)
                ThisRecord.RecordIDC = RecIDC
                ThisRecord.HasChanged = True

                RecordList.Add(ThisRecord)
            End If
        End If

        Return RecordLength
    End Function

    ''' <summary>
    ''' Returns the Index-th (zero-based) record of RecordType in list order; index 1 for type 2 is
    ''' the second type 2 record. When no such record exists, it returns a new Record that is not in
    ''' RecordList, so writes to it are lost and reads see an empty record.
    ''' </summary>
    Private Function FindRecordByTypeAndIndex(ByVal RecordType As Integer, ByVal Index As Integer)
        Dim i As Integer = 0
        Dim ReturnRecord As Record = New Record()
        Dim RecordTypeCount As Integer = 0


        For i = 0 To RecordList.Count - 1
            If RecordList(i).RecordType = RecordType Then
                If RecordTypeCount = Index Then
                    ReturnRecord = DirectCast(RecordList(i), Record)
                    Exit For
                Else
                    RecordTypeCount += 1
                End If
            End If
        Next i

        Return ReturnRecord
    End Function

    ''' <summary>
    ''' Finds the type 10 record whose field 500 equals CustomType. Failing that, it maps the name
    ''' to a position among type 10 records (FACE 0, RIGHT 1, LEFT 2, MARK1 3, MARK2 4, BACK 5, any
    ''' other name 0). It claims that record by writing CustomType into field 500, but only if the
    ''' record came from a file and has no tag yet. Otherwise it returns a new Record that is not in
    ''' RecordList.
    ''' </summary>
    Private Function FindImage10RecordByCustomTypeAndIndex(ByVal CustomType As String)
        Dim i As Integer = 0
        Dim ReturnRecord As New Record()
        Dim RecordTypeCount As Integer = 0
        Dim RecordFound As Boolean = False
        Dim iCustomType As String = String.Empty

        For i = 0 To RecordList.Count - 1

            If RecordList(i).RecordType = 10 Then
                iCustomType = RecordList(i).AsciiFields(500)
                If iCustomType <> Nothing Then
                    If iCustomType = CustomType Then
                        RecordFound = True
                        ReturnRecord = DirectCast(RecordList(i), Record)
                        Exit For
                    End If
                End If
            End If
        Next i

        If RecordFound = False Then
            Dim t10idx As Integer = 0
            Select Case CustomType
                Case "FACE"
                    t10idx = 0
                Case "RIGHT"
                    t10idx = 1
                Case "LEFT"
                    t10idx = 2
                Case "MARK1"
                    t10idx = 3
                Case "MARK2"
                    t10idx = 4
                Case "BACK"
                    t10idx = 5
            End Select

            ReturnRecord = FindRecordByTypeAndIndex(10, t10idx)
            ' RecordLength is assigned only when a record is parsed from bytes. This relies on
            ' placeholder and in-memory records keeping 0, so only loaded records can be claimed.
            If ReturnRecord.RecordLength > 0 Then
                If ReturnRecord.AsciiFields(500) = Nothing Then
                    ReturnRecord.AsciiFields.Add(500, CustomType)
                    ReturnRecord.HasChanged = True
                Else
                    ' A positional record already tagged with another name is not reused.
                    ReturnRecord = New Record()
                End If
            End If

        End If

        Return ReturnRecord
    End Function

    ''' <summary>
    ''' Deletes each record's image file when its path contains ImageFolder, so images the user
    ''' picked from elsewhere survive. The first error ends the scan and is logged, which can leave
    ''' later images in place.
    ''' </summary>
    Private Sub DeleteImagesFromTempDir()
        Try
            Dim i As Integer = 0, ImagePath As String
            For i = 0 To RecordList.Count - 1
                ImagePath = RecordList(i).ImageFileName
                If ImagePath.Length > 0 Then
                    If ImagePath.IndexOf(ImageFolder) > -1 Then
                        File.Delete(ImagePath)
                    End If
                End If
            Next i
        Catch ex As Exception
            log("Unable to delete temp images", ex)
        End Try
    End Sub

    ''' <summary>
    ''' Reads byte 4 of the binary record at StartIndex. The hex round trip yields the byte's plain
    ''' decimal value, padded to two digits; byte 0x0C gives "12" and 0x03 gives "03".
    ''' </summary>
    Private Function GetIDCStringFromBinaryBytes(ByVal StartIndex As Integer)
        Dim IDCByteString As String = String.Empty
        Dim IDCByteInteger As Integer = 0
        Dim ReturnString As String = String.Empty

        IDCByteString = Convert.ToString(EFTBytes(StartIndex + 4), 16)
        IDCByteInteger = Convert.ToInt32(IDCByteString, 16)
        ReturnString = IDCByteInteger.ToString()

        If ReturnString.Length() = 1 Then
            ReturnString = "0" + ReturnString
        End If

        Return ReturnString
    End Function

    ''' <summary>
    ''' Returns the TokenIndex-th (zero-based) token of TargetString split on Separator, or an empty
    ''' string when there are fewer tokens. The scan also ends at the first empty token the
    ''' tokenizer returns.
    ''' </summary>
    Private Function GetTokenFromString(ByVal TargetString As String, ByVal Separator As String, ByVal TokenIndex As Integer)
        Dim TokenString As String = String.Empty
        Dim TokenCount As Integer = 0
        Dim TempToken As String = String.Empty
        Dim t3Tok As New Tokenizer

        t3Tok.init(TargetString)
        t3Tok.setSeparator(Separator)

        TempToken = t3Tok.nextToken()
        TokenString = String.Empty


        While Len(TempToken) > 0
            If TokenIndex = TokenCount Then
                TokenString = TempToken
                Exit While
            End If
            TokenCount += 1
            TempToken = t3Tok.nextToken()
        End While

        Return TokenString
    End Function

    ''' <summary>
    ''' Pads field numbers to three digits: 2 becomes "002", 18 becomes "018", and 521 stays "521".
    ''' </summary>
    Private Function ConvertFieldNumberIntegerToString(ByVal Number As Integer)
        Dim ReturnString As String = Number.ToString()

        If Number < 10 And Number > 0 - 1 Then
            ReturnString = "00" & ReturnString
        ElseIf Number < 100 And Number > 9 Then
            ReturnString = "0" & ReturnString
        End If

        Return ReturnString
    End Function

    ''' <summary>
    ''' Two-digit variant: 5 becomes "05", and 10 or more is unchanged.
    ''' </summary>
    Private Function ConvertType1FieldNumberIntegerToString(ByVal Number As Integer)
        Dim ReturnString As String = Number.ToString()

        If Number < 10 And Number > 0 - 1 Then
            ReturnString = "0" & ReturnString
        End If
        Return ReturnString
    End Function

    ''' <summary>
    ''' Copies the fingerprint records (types 3 to 6) from another file into the open one, each with
    ''' a fresh IDC. ExecutionStatus is 0 on success, 4 when the source is the open file, 2 when the
    ''' open file already has fingerprint records, 1 when the source header length cannot be read,
    ''' and 3 when the source had none to import. Imported records live only in RecordList until the
    ''' caller saves. A failure to read the source throws.
    ''' </summary>
    Sub ImportFingerprints(ByRef ExecutionStatus As Integer, ByRef SourceEFTFileName As String, ByRef TempFolder As String)
        ExecutionStatus = 0
        If SourceEFTFileName = OpenedFileName Then
            ExecutionStatus = 4
            Exit Sub
        End If

        ' Importing is refused when any fingerprint record exists, so records from two files are
        ' never mixed.
        If (GetNumberOfRecordsByType(3) > 0 Or GetNumberOfRecordsByType(4) > 0 Or GetNumberOfRecordsByType(5) > 0 Or GetNumberOfRecordsByType(6) > 0) Then
            ExecutionStatus = 2
            Exit Sub
        End If

        Dim importCount As Integer = 0
        Dim tempFolder2 = TempFolder
        Dim sourceBytes() As Byte = {0}
        Dim Field3 As String = Nothing

        Dim t1size As Integer = 0
        Dim t1rec As String = String.Empty
        Dim ImportRecordTotal As Integer = 0

        sourceBytes = File.ReadAllBytes(SourceEFTFileName)
        ' Uses the same header parsing as OpenEFT, but on sourceBytes, so EFTBytes of the open
        ' file is untouched.
        t1size = GetAsciiRecordSize(0, sourceBytes)
        If t1size = 0 Then
            ExecutionStatus = 1
            Exit Sub
        End If
        t1rec = GetAsciiRecord(0, t1size, sourceBytes)
        Dim ThisRecord As New Record()
        ThisRecord.RecordLength = t1size
        ThisRecord.RecordType = 1
        ThisRecord.ContentType = "ASCII"
        Dim t3Tok As New Tokenizer
        t3Tok.init(t1rec)
        t3Tok.setSeparator(Chr(29) & String.Empty)
        Dim tempToken As String = t3Tok.nextToken()

        While Len(tempToken) > 0
            Dim iTempToken As Integer = tempToken.IndexOf(".")
            Dim iTempToken1 As Integer = tempToken.IndexOf(":")
            Dim iLength As Integer = iTempToken1 - iTempToken - 1
            Dim iNum As String = tempToken.Substring(iTempToken + 1, iLength)
            Dim iData As String = tempToken.Substring(iTempToken1 + 1)
            ThisRecord.AsciiFields.Add(Integer.Parse(iNum), iData)
            tempToken = t3Tok.nextToken()
        End While
        Field3 = ThisRecord.AsciiFields(3)

        Dim startIndex As Integer = t1size
        Dim t2Tok As New Tokenizer
        t2Tok.init(Field3)
        t2Tok.setSeparator(Chr(30) & String.Empty)
        tempToken = t2Tok.nextToken()

        If Len(tempToken) > 0 Then
            ' Gives the source's record total including its header; the import itself is driven by
            ' the entries that follow.
            ImportRecordTotal = Integer.Parse(tempToken.Substring(tempToken.IndexOf(Chr(31) & String.Empty) + 1).Trim()) + 1
            tempToken = t2Tok.nextToken()
            Dim i As Integer = 2
            While Len(tempToken) > 0
                Dim FirstDelimIndex As Integer = -1
                Dim type As Integer = -1
                Dim idc As String = String.Empty
                Dim size As Integer = 0

                FirstDelimIndex = tempToken.IndexOf(Chr(31) & String.Empty)
                type = Integer.Parse(tempToken.Substring(0, FirstDelimIndex))
                idc = tempToken.Substring(FirstDelimIndex + 1).Trim()
                ' Every listed record is measured to advance the offset, even those not imported,
                ' because records sit back-to-back after the header.
                size = GetImpRecordFromByteArrayAndAddFingerprintsToRecordList(type, startIndex, sourceBytes)
                If type > 2 And type < 7 Then
                    importCount = importCount + 1
                End If

                startIndex += size
                tempToken = t2Tok.nextToken()
                i += 1
            End While

            ' Only the count of fingerprint types decides this status; other record types in the
            ' source are skipped silently.
            If importCount = 0 Then
                ExecutionStatus = 3
                Exit Sub
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes every file in targetDir and, when fRecursive is True, every subfolder after emptying
    ''' it; targetDir itself is kept. Paths starting with C: in either case are refused outright,
    ''' including when reached through recursion. Errors are not caught, and each deletion is echoed
    ''' to the console.
    ''' </summary>
    Sub RecursiveDirectoryDelete(ByVal targetDir As String, ByVal fRecursive As Boolean)
        If targetDir.StartsWith("C:") Or targetDir.StartsWith("c:") Then
            Exit Sub
        End If

        If Not targetDir.EndsWith(System.IO.Path.DirectorySeparatorChar.ToString()) Then _
            targetDir += System.IO.Path.DirectorySeparatorChar

        If fRecursive = True Then
            Dim directories() As String = System.IO.Directory.GetDirectories(targetDir)
            For Each dirName As String In directories
                Dim di1 As System.IO.DirectoryInfo = New System.IO.DirectoryInfo(dirName)
                RecursiveDirectoryDelete(di1.FullName, fRecursive)
                ' DirectoryInfo.Delete without arguments needs an empty folder, which the
                ' recursive call has just produced.
                di1.Delete()
                Console.WriteLine(di1.FullName & " Directory Deleted.")
                di1 = Nothing
            Next dirName
        End If

        For Each fileName As String In System.IO.Directory.GetFiles(targetDir)
            Dim fi1 As System.IO.FileInfo = New System.IO.FileInfo(fileName)
            fi1.Delete()
            Console.WriteLine(fi1.FullName & " File Deleted.")
            fi1 = Nothing
        Next fileName

    End Sub

    ''' <summary>
    ''' Asks the late-bound WScript.Shell COM object for the desktop folder path, so Windows Script
    ''' Host must be available.
    ''' </summary>
    Function GetDesktopFolderPath()
        Dim wsho As Object = CreateObject("Wscript.Shell")
        Dim Desktp As String = wsho.SpecialFolders("desktop")
        wsho = Nothing
        Return Desktp
    End Function

    ''' <summary>
    ''' Produces the next numbered zip name: "name.zip" becomes "name[1].zip", and "name[3].zip"
    ''' becomes "name[4].zip". Any other extension is replaced, so "a.txt" gives "a[1].zip". When
    ''' parsing fails, for example on a non-numeric bracket or a name without '.', the error is
    ''' logged and targetName is returned unchanged.
    ''' </summary>
    Function IncrementZipFileName(ByVal targetName As String)
        Dim zipFileNewName As String = String.Empty
        Try
            If targetName.EndsWith("].zip") Then
                ' The last brackets are used, so earlier brackets in the name are kept as they
                ' are.
                Dim bracketIdx As Integer = targetName.LastIndexOf("[")
                Dim bracketEnd As Integer = targetName.LastIndexOf("]")
                Dim bracketLen As Integer = bracketEnd - bracketIdx - 1
                Dim bracketNum As String = targetName.Substring(bracketIdx + 1, bracketLen)
                Dim bracketNumInt As Integer = CInt(bracketNum)
                Dim bracketBack As String = targetName.Substring(0, bracketIdx)
                zipFileNewName = bracketBack & "[" & (bracketNumInt + 1).ToString() & "].zip"
            Else
                zipFileNewName = targetName.Substring(0, targetName.LastIndexOf(".")) & "[1].zip"
            End If
        Catch ex As Exception
            log("Error in IncrementZipFileName method: ", ex)
            zipFileNewName = targetName
        End Try
        Return zipFileNewName
    End Function

End Module
