' TEMPORARY placeholders so the frame builds; issue 3 replaces this file with the real classes.
Public Module ValidationUtils
    Public Function ValidatesPresenceOf(ParamArray a() As Object) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Function ValidateAlphaString(ParamArray a() As Object) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Function ValidatesPhoneFormatOf(ParamArray a() As Object) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Function EmailAddressCheck(ParamArray a() As Object) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Function IsUrl(ParamArray a() As Object) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Function ValidateDate(ParamArray a() As Object) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Function ValidateAlphaNumerical(ParamArray a() As Object) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Function ValidateDigital(ParamArray a() As Object) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Function ValidatesPresenceOfImage(ParamArray a() As Object) As Boolean
        Throw New NotImplementedException()
    End Function
    Public Sub ErrBox(ByVal msg As String)
        MessageBox.Show(msg)
    End Sub
    Public Sub WarnBox(ByVal msg As String)
        MessageBox.Show(msg)
    End Sub
End Module
Public Class ImageUtils
    Public Shared Sub AutoScaleImage(ParamArray a() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Shared Sub SaveImage(ParamArray a() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Shared Sub ShowDraggedPicture(ParamArray a() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Shared Sub FingerAddedDragEvent(ParamArray a() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Shared Sub PictureAddedEvent(ParamArray a() As Object)
        Throw New NotImplementedException()
    End Sub
    Public Shared Sub PictureRemovedEvent(ParamArray a() As Object)
        Throw New NotImplementedException()
    End Sub
End Class
Public Class GUIUtils
    Public Shared Sub ResetControls(ByVal c As Control)
    End Sub
End Class
Public Class ListViewComparer
    Implements IComparer
    Public Sub New(ByVal column As Integer, ByVal order As SortOrder)
    End Sub
    Public Function Compare(x As Object, y As Object) As Integer Implements IComparer.Compare
        Return 0
    End Function
End Class
Public Structure SHFILEINFO
End Structure
Public Class ChildInfoDescription
    Public Shared Function Validate() As Boolean
        Return True
    End Function
    Public Shared Sub SaveData()
    End Sub
    Public Sub LoadGui()
    End Sub
    Public Sub ClearGui()
    End Sub
End Class
