' Lists the removable drives in MainForm.ValidRemovableDriveList and writes the chosen drive's
' root path, total size, free space and list position back into shared MainForm fields. The list
' is filled in collection order, so a selected index maps straight back to the collection. Cancel
' resets those fields.
Option Strict On
Option Explicit On

Imports System.IO

Public Class ChooseFlashDeviceForm

#Region "Form Event Handlers"

    Private Sub ChooseFlashDeviceForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim drive As DriveInfo
        Dim i As Integer
        Dim driveItem As String = String.Empty

        DriveList.Items.Clear()

        ' The loop runs from 1, so i-1 keeps list positions equal to collection indexes, which the
        ' Ok handler relies on.
        For i = 1 To MainForm.ValidRemovableDriveList.Count
            drive = CType(MainForm.ValidRemovableDriveList(i - 1), DriveInfo)
            driveItem = drive.VolumeLabel & " (" & drive.RootDirectory.Name & ")  Free Space: " & drive.AvailableFreeSpace.ToString
            DriveList.Items.Add(driveItem)
        Next

    End Sub

    Private Sub FlashChosenOkButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlashChosenOkButton.Click
        Dim drive As DriveInfo

        ' SelectedIndex is -1 when nothing is chosen, and the form then stays open.
        If DriveList.SelectedIndex > -1 Then
            drive = CType(MainForm.ValidRemovableDriveList(DriveList.SelectedIndex), DriveInfo)
            MainForm.rootFlashDriveDirectory = drive.RootDirectory.Name
            MainForm.flashDriveSize = drive.TotalSize
            MainForm.flashDriveFreeSpace = drive.AvailableFreeSpace
            MainForm.flashDriveIndex = DriveList.SelectedIndex
            Me.Close()

        Else
            MessageBox.Show("ERROR: You must make a drive selection before hitting Ok.")
        End If

    End Sub

    Private Sub FlashChosenCancelButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FlashChosenCancelButton.Click
        MainForm.rootFlashDriveDirectory = String.Empty
        MainForm.flashDriveSize = 0
        MainForm.flashDriveFreeSpace = 0
        ' Index 0 is also the first drive's index, so the emptied root path and zero sizes, not
        ' the index, mark a cancel.
        MainForm.flashDriveIndex = 0

        Me.Close()
    End Sub

#End Region

End Class
