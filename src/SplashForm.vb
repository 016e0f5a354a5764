''' <summary>
''' Shown by MyApplication_Startup for three seconds before the login, then closed there. It only
''' shows the logo.
''' </summary>
Public Class SplashForm

    ''' <summary>
    ''' Startup calls Refresh and then sleeps without pumping messages. Under Mono the window only
    ''' reaches the screen from the message queue, so the pending messages are handled here.
    ''' </summary>
    Public Overrides Sub Refresh()
        MyBase.Refresh()
        Application.DoEvents()
    End Sub
End Class
