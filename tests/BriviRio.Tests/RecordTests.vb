''' <summary>
''' Creates a new record in a temporary working folder, sets its names and saves it under a new
''' path. It closes the record, then reopens the saved file to check that both names survived. Each
''' FileUtils call reports through a ByRef status, where 0 means success.
''' </summary>
Public Class RecordTests

    <Fact>
    Public Sub NewRecordSavedAsAndOpenedKeepsTheName()
        Dim status As Integer
        Dim tempFolder As String = Path.Combine(Path.GetTempPath(), "rec-" & Guid.NewGuid().ToString("N")) & Path.DirectorySeparatorChar
        Directory.CreateDirectory(tempFolder)
        FileUtils.CreateNewEFT(status, tempFolder)
        Assert.Equal(0, status)
        FileUtils.SetFirstName("ALICE")
        FileUtils.SetLastName("SMITH")

        Dim target As String = Path.Combine(Path.GetTempPath(), "record-" & Guid.NewGuid().ToString("N") & ".eft")
        ' Saving under a new path must succeed before the record is closed, and the file must
        ' exist after the close.
        FileUtils.SaveEFTAs(status, target)
        Assert.Equal(0, status)
        FileUtils.CloseEFT()
        Assert.True(File.Exists(target))

        Dim size As Integer, images As Integer
        ' The reopen uses the same working folder. The size and image count come back ByRef and
        ' are not checked.
        FileUtils.OpenEFT(status, target, tempFolder, size, images)
        Assert.Equal(0, status)
        Dim first As String = String.Empty, last As String = String.Empty
        FileUtils.GetFirstName(first)
        FileUtils.GetLastName(last)
        FileUtils.CloseEFT()
        Assert.Equal("ALICE", first)
        Assert.Equal("SMITH", last)
    End Sub

End Class
