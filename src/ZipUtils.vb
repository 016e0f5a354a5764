' Builds zip archives in two ways. A plain zip goes through SharpZipLib: each listed file is read
' whole into memory, checksummed and written as an entry named by its bare file name. A
' self-extracting archive goes through Xceed: a stub from the application folder is given custom
' dialog text and an icon, then each non-Nothing file is passed to QuickZip with that prefix. The
' single-file overload wraps its name in a one-element array, and self-extracting errors are shown
' in message boxes rather than thrown.
Imports Xceed.Zip
Imports Xceed.FileSystem
Imports System.IO

Public Class ZipUtils


    Public Shared Sub CreateZipFile(ByVal fileList As String(), ByVal destinationFile As String)
        ' Destination comes first here, and the string array binds directly to the ParamArray.
        ZipFile(destinationFile, fileList)
    End Sub

    ''' <summary>
    ''' Entries keep only the file name, so two paths ending in the same name give duplicate entry
    ''' names.
    ''' </summary>
    Private Shared Sub ZipFile(ByVal ZipFileNameToCreate As String, ByVal ParamArray FilesToZip As String())
        Dim FilenameToZip As String
        Dim Index As Short
        Dim Crc As New ICSharpCode.SharpZipLib.Checksum.Crc32()
        ' The file is created before the Try, so if that fails there is nothing to close.
        Dim OutPut As New ICSharpCode.SharpZipLib.Zip.ZipOutputStream(System.IO.File.Create(ZipFileNameToCreate))
        OutPut.SetLevel(6)   '0-9, 9 being highest compression level
        Try

        For Index = 0 To UBound(FilesToZip)
            FilenameToZip = FilesToZip(Index)
            ' In VB, a Nothing string equals vbNullString, so both Nothing and empty entries are
            ' skipped.
            If FilenameToZip <> vbNullString Then
                ''   read the file to compress
                Dim OpenFile As System.IO.FileStream = System.IO.File.OpenRead(FilenameToZip)
                ' An upper bound of Length-1 gives exactly Length bytes, and a zero-length file
                ' gives bound -1, an empty array.
                Dim FileBuffer(CInt(OpenFile.Length - 1)) As Byte
                OpenFile.Read(FileBuffer, 0, FileBuffer.Length)

                ''   tell ZLIB about the file.
                Dim oFileEntry As New ICSharpCode.SharpZipLib.Zip.ZipEntry(IO.Path.GetFileName(FilenameToZip))
                ' The entry takes the zipping time, not the file's own timestamp.
                oFileEntry.DateTime = Date.Now
                oFileEntry.Size = OpenFile.Length

                OpenFile.Close()    ' so not to keep it in memory until garbage collect

                '   do the CRC event with SharpZipLib
                Crc.Reset()
                ' The CRC is set before PutNextEntry so the entry header carries it.
                Crc.Update(FileBuffer)
                oFileEntry.Crc = Crc.Value
                '   actually compress the file with ZipOutputstream with DeflateStream
                OutPut.PutNextEntry(oFileEntry)
                OutPut.Write(FileBuffer, 0, FileBuffer.Length)
            End If
        Next

        ' Finish writes the archive's closing records, and it is skipped if a file fails mid-loop.
        OutPut.Finish()
        Finally
            OutPut.Close()
        End Try
    End Sub

    Public Shared Sub CreateSelfExtractingZip(ByVal argSelfExtractingZipFileName As String, ByVal argFilenames() As String, Optional ByVal argPassword As String = "")
        Try
            Licenser.LicenseKey = "YOUR-XCEED-LICENSE-KEY"

            ' The stub file is expected in the application's base folder.
            Dim bin As String = AppDomain.CurrentDomain.SetupInformation.ApplicationBase & "xcdsfx32.bin"

            Dim sfxPrefix As Sfx.XceedSfxPrefix = _
                New Sfx.XceedSfxPrefix(New DiskFile(bin))

            sfxPrefix.DialogStrings(Sfx.DialogStrings.DialogCaption) = "GalroVio Data Extraction"
            sfxPrefix.DialogMessages(Sfx.DialogMessages.DialogText2) = "Please enter your password."
            sfxPrefix.DialogMessages(Sfx.DialogMessages.AlertText1) = "GalroVio data files have been sucessfully unzipped."
            sfxPrefix.DialogMessages(Sfx.DialogMessages.AlertText2) = "Thise self-extracting zip archive contains important information."
            sfxPrefix.DialogMessages(Sfx.DialogMessages.DialogText1) = "Select the folder to extract the contents."
            sfxPrefix.Icon = New Icon(MainForm.sTmpImageDir & "\galrovio.ico")
            sfxPrefix.ExistingFileBehavior = Sfx.ExistingFileBehavior.Overwrite

            Dim strFilename As String
            For Each strFilename In argFilenames
                If strFilename IsNot Nothing Then
                    ' Makes one call per file, each with the same archive name, password and
                    ' prefix; empty strings are still passed.
                    QuickZip.Zip(argSelfExtractingZipFileName, _
                                 argPassword, _
                                 True, _
                                 False, _
                                 False, _
                                 sfxPrefix, _
                                 New String() {strFilename})
                End If
            Next strFilename
        Catch exc As Exception
            ' The exception ends here, so callers cannot tell the archive failed.
            MessageBox.Show(exc.ToString)
            MessageBox.Show(exc.StackTrace)

        End Try
    End Sub

    Public Shared Sub CreateSelfExtractingZip(ByVal argSelfExtractingZipFileName As String, ByVal argFilename As String, Optional ByVal argPassword As String = "")

        ' An omitted password reaches the array overload as an empty string.
        CreateSelfExtractingZip(argSelfExtractingZipFileName, New String() {argFilename}, argPassword)

    End Sub
End Class
