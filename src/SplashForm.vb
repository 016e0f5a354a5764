''' <summary>
''' Shown by MyApplication_Startup for three seconds before the login, then closed there. It only
''' shows the logo.
''' </summary>
Public Class SplashForm

End Class
