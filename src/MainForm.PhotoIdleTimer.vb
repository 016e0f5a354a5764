' Stops the timer on its first tick, making it one-shot, then calls UnregisterDigiScan.
Partial Public Class MainForm
    Private Sub LoadPhotoIdleTimer_Tick(sender As System.Object, e As System.EventArgs) Handles LoadPhotoIdleTimer.Tick
        LoadPhotoIdleTimer.Stop()
        UnregisterDigiScan()

    End Sub

End Class
