''' <summary>
''' Stores ten fingerprint images, five per hand, and shows them in matching picture boxes on
''' MainForm. LoadGui gives each box a clone of its stored image. ClearGui disposes those clones and
''' empties the boxes, so the stored images survive repeated load and clear cycles. Validate always
''' returns True.
''' </summary>
Public Class ChildInfoFingerprints

    ''' <summary>
    ''' Right-hand images, numbered thumb (1) through little finger (5), as LoadGui maps them to
    ''' RightThumb through RightLittle.
    ''' </summary>
    Public rfinger1 As System.Drawing.Image
    Public rfinger2 As System.Drawing.Image
    Public rfinger3 As System.Drawing.Image
    Public rfinger4 As System.Drawing.Image
    Public rfinger5 As System.Drawing.Image

    ''' <summary>
    ''' Left-hand images in the same order, shown in LeftThumb through LeftLittle.
    ''' </summary>
    Public lfinger1 As System.Drawing.Image
    Public lfinger2 As System.Drawing.Image
    Public lfinger3 As System.Drawing.Image
    Public lfinger4 As System.Drawing.Image
    Public lfinger5 As System.Drawing.Image

    Public Function Validate() As Boolean

        Return True
    End Function

    Public Sub SaveData()
    End Sub

    Public Sub LoadGui()

        With MainForm
            ' The boxes get copies of the Image objects these fields point to. Disposing a box image in
            ' ClearGui therefore leaves the matching field intact.
            .RightThumb.BackgroundImage = CopyImage(rfinger1)
            .RightIndex.BackgroundImage = CopyImage(rfinger2)
            .RightMiddle.BackgroundImage = CopyImage(rfinger3)
            .RightRing.BackgroundImage = CopyImage(rfinger4)
            .RightLittle.BackgroundImage = CopyImage(rfinger5)
            .LeftThumb.BackgroundImage = CopyImage(lfinger1)
            .LeftIndex.BackgroundImage = CopyImage(lfinger2)
            .LeftMiddle.BackgroundImage = CopyImage(lfinger3)
            .LeftRing.BackgroundImage = CopyImage(lfinger4)
            .LeftLittle.BackgroundImage = CopyImage(lfinger5)

        End With

    End Sub

    ''' <summary>
    ''' Nothing passes straight through, so a finger without an image leaves its box empty;
    ''' otherwise the Object from Clone is cast back to Image.
    ''' </summary>
    Private Shared Function CopyImage(ByVal img As System.Drawing.Image) As System.Drawing.Image
        If img Is Nothing Then Return Nothing
        Return CType(img.Clone(), System.Drawing.Image)
    End Function

    ''' <summary>
    ''' Disposal must come before the boxes are set to Nothing, because once the references are gone
    ''' the clones can no longer be reached and released.
    ''' </summary>
    Public Sub ClearGui()
        With MainForm
            DisposeFingerprint(.RightThumb)
            DisposeFingerprint(.RightIndex)
            DisposeFingerprint(.RightMiddle)
            DisposeFingerprint(.RightRing)
            DisposeFingerprint(.RightLittle)
            DisposeFingerprint(.LeftThumb)
            DisposeFingerprint(.LeftIndex)
            DisposeFingerprint(.LeftMiddle)
            DisposeFingerprint(.LeftRing)
            DisposeFingerprint(.LeftLittle)

            .RightThumb.BackgroundImage = Nothing
            .RightIndex.BackgroundImage = Nothing
            .RightMiddle.BackgroundImage = Nothing
            .RightRing.BackgroundImage = Nothing
            .RightLittle.BackgroundImage = Nothing
            .LeftThumb.BackgroundImage = Nothing
            .LeftIndex.BackgroundImage = Nothing
            .LeftMiddle.BackgroundImage = Nothing
            .LeftRing.BackgroundImage = Nothing
            .LeftLittle.BackgroundImage = Nothing
        End With


    End Sub

    Public Sub DisposeFingerprint(ByVal pb As System.Windows.Forms.PictureBox)
        Try
            ' A box with no image makes this call throw on Nothing; the empty Catch absorbs that,
            ' so ClearGui also works when some boxes were left empty.
            pb.BackgroundImage.Dispose()
        Catch ex As Exception

        End Try

    End Sub
End Class
