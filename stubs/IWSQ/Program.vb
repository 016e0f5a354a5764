' Stand-in for IWSQ.EXE, the WSQ fingerprint image decoder that FileUtils runs as
'   IWSQ.EXE -v0 -o"<folder>outfile" "<image>.wsq"
' and whose output it expects in "<folder>outfile-0000.tif". No WSQ decoding library is served, so
' this reads only the image size from the WSQ frame header (SOF marker FFA2) and writes a blank
' white TIFF of that size.
Imports System.Drawing
Imports System.Drawing.Imaging
Imports System.IO

Module Program

    Function Main(ByVal args() As String) As Integer
        Dim outName As String = Nothing
        Dim inName As String = Nothing
        For Each a As String In args
            If a.StartsWith("-o") Then
                outName = a.Substring(2).Trim(""""c)
            ElseIf Not a.StartsWith("-") Then
                inName = a.Trim(""""c)
            End If
        Next
        If outName Is Nothing Or inName Is Nothing Then
            Console.Error.WriteLine("usage: IWSQ -v0 -o<outfile> <file.wsq>")
            Return 2
        End If

        Dim width As Integer = 0
        Dim height As Integer = 0
        If Not ReadFrameSize(File.ReadAllBytes(inName), width, height) Then
            Console.Error.WriteLine("not a WSQ image: " & inName)
            Return 1
        End If

        Using bmp As New Bitmap(width, height)
            Using g As Graphics = Graphics.FromImage(bmp)
                g.Clear(Color.White)
            End Using
            Using fs As New FileStream(outName & "-0000.tif", FileMode.Create)
                bmp.Save(fs, ImageFormat.Tiff)
            End Using
        End Using
        Return 0
    End Function

    ' WSQ is a chain of FFAx markers; every marker after SOI (FFA0) carries a 2-byte big-endian
    ' length. The frame header (FFA2) holds black, white, then lines (height) and samples (width).
    Function ReadFrameSize(ByVal b() As Byte, ByRef width As Integer, ByRef height As Integer) As Boolean
        If b.Length < 2 OrElse b(0) <> &HFF OrElse b(1) <> &HA0 Then Return False
        Dim pos As Integer = 2
        While pos + 3 < b.Length AndAlso b(pos) = &HFF
            Dim marker As Integer = b(pos + 1)
            Dim length As Integer = b(pos + 2) * 256 + b(pos + 3)
            If marker = &HA2 Then
                If pos + 9 >= b.Length Then Return False
                height = b(pos + 6) * 256 + b(pos + 7)
                width = b(pos + 8) * 256 + b(pos + 9)
                Return width > 0 And height > 0
            End If
            If marker = &HA1 Then Return False
            pos += 2 + length
        End While
        Return False
    End Function

End Module
