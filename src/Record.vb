''' <summary>
''' In-memory form of one record; the notes give positions in a fixed text layout, counted from
''' zero.
''' </summary>
Public Class Record
    '0-7	Record	Unsigned	Numeric ASCII characters "lprecord"	lprecord
    'HEX Value	3C 6C 70 72 65 63 6F 72 64
    'Decimal	60 108 112 114 101 99 111 114 100
    Public RecordIDC As String = String.Empty
    ''' <summary>
    ''' HasChanged is not part of the layout described around it.
    ''' </summary>
    Public HasChanged As Boolean = False

    '8-15	Record Length	Unsigned	Numeric ASCII characters "00000011"	11
    '- total of record content characters taking one character within an ASCII text field except the 8-15 characters
    Public RecordLength As Integer = 0
    '16-18	Record Type	Unsigned	Numeric ASCII characters	001-999
    '- represent different types of records 
    Public RecordType As Integer = 0
    '19-20	Content Type	Unsigned	Numeric ASCII characters	01-99
    '- UnStructured Text and Graphics
    Public ContentType As String = String.Empty
    '19-30	Record Bytes	Varied	ASCII code for alphanumeric symbols
    '- include English characters, numeric  symbols, punctuations.
    Public RecordBytes() As Byte = {0}

    ' Special case where the record is of a special type with specific fields
    ' Assigned on the far side
    ' Possibly the whole record should be like this
    Public AsciiFields As New Hashtable
    ''' <summary>
    ''' Both tables hold untyped keys and values, so readers must cast what they take out.
    ''' </summary>
    Public BinaryFields As New Hashtable

    ' An external file holding an image that goes with this record
    Public ImageFileName As String = String.Empty

End Class
