' TEMPORARY placeholders so the frame builds; issue 10 replaces this with the Xceed stand-in assembly in stubs/.
Namespace Global.Xceed.Zip
    Public Class Licenser
        Public Shared Property LicenseKey As String
    End Class
    Public Class QuickZip
        Public Shared Sub Zip(ParamArray a() As Object)
        End Sub
    End Class
    Namespace Sfx
        Public Class XceedSfxPrefix
            Public Sub New(ParamArray a() As Object)
            End Sub
            Public Property Icon As Object
            Public Property DialogStrings(ByVal i As Object) As Object
                Get
                    Return Nothing
                End Get
                Set(value As Object)
                End Set
            End Property
            Public Property DialogMessages(ByVal i As Object) As Object
                Get
                    Return Nothing
                End Get
                Set(value As Object)
                End Set
            End Property
            Public Property ExistingFileBehavior As Object
        End Class
        Public Enum DialogStrings
        DialogCaption
        End Enum
        Public Enum DialogMessages
        DialogText1
        DialogText2
        AlertText1
        AlertText2
        End Enum
        Public Enum ExistingFileBehavior
        Overwrite
        End Enum
    End Namespace
End Namespace
Namespace Global.Xceed.FileSystem
    Public Class DiskFile
        Public Sub New(ParamArray a() As Object)
        End Sub
    End Class
End Namespace
