''' <summary>
''' Splits a string on a separator and returns the pieces one at a time; call init before nextToken,
''' and setSeparator re-splits from the start. Splitting "a,,b" on "," yields "a", " ", "b", then
''' empty strings.
''' </summary>
Public Class Tokenizer
    Dim s As String
    Dim i As Integer
    Dim sep As String = " "
    Dim stokens As String()


    Public Sub init(ByVal st As String)
        s = st
        setSeparator(" ")
    End Sub

    Public Sub New()

    End Sub


    Public Sub setSeparator(ByVal sp As String)
        sep = sp
        stokens = Split(s, sp)
        i = -1
    End Sub

    Public Function nextToken() As String
        Dim t As String
        If (i < UBound(stokens)) Then
            i = i + 1
            t = stokens(i)
            If (t.Length = 0) Then t = " "
        Else
            t = String.Empty
        End If
        nextToken = t
    End Function
End Class
