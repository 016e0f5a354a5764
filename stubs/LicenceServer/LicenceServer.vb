''' <summary>
''' Stand-in for the vendor's licence server, which alone grants activation. This stand-in has
''' issued no activation codes, so it refuses every code it is asked about.
''' </summary>
Public Class LicenceServer

    ''' <summary>
    ''' True when code is an activation code the server issued and still honours.
    ''' </summary>
    Public Shared Function IsCodeValid(ByVal code As String) As Boolean
        Return False
    End Function

End Class
