Imports System.Drawing

''' <summary>
''' The rules behind ValidationUtils' checks (the checks show a dialog when a rule refuses, so the
''' refusals are tested on the rules), and the identity and photo checks passing as Save runs them.
''' </summary>
Public Class ValidationTests

    ''' <summary>
    ''' Returns what a MaskedTextBox with this mask holds after the typed characters, mask literals
    ''' included. This is the shape of text the form's masked fields pass to the rules.
    ''' </summary>
    Private Shared Function Masked(ByVal mask As String, ByVal typed As String) As String
        Using box As New MaskedTextBox(mask)
            box.Text = typed
            Return box.Text
        End Using
    End Function

    <Fact>
    Public Sub PhoneMustBeComplete()
        ' An untouched mask counts as no phone and passes, and all ten digits pass. Nine digits
        ' leave the mask incomplete and fail.
        Assert.True(ValidationUtils.IsPhoneFormat(Masked("(999) 000-0000", "")))
        Assert.True(ValidationUtils.IsPhoneFormat(Masked("(999) 000-0000", "5550100123")))
        ' The space after the area code is optional, but a number written only with dashes fails.
        Assert.True(ValidationUtils.IsPhoneFormat("(555)010-0123"))
        Assert.False(ValidationUtils.IsPhoneFormat(Masked("(999) 000-0000", "555010012")))
        Assert.False(ValidationUtils.IsPhoneFormat("555-010-0123"))
    End Sub

    <Fact>
    Public Sub DateMustBeARealMonthDayYear()
        Assert.True(ValidationUtils.IsDateValue(Masked("00/00/0000", "")))
        ' 2016 is a leap year, so 02/29/2016 passes while 02/30/2016 fails. Typing only "1231"
        ' leaves the year empty and fails.
        Assert.True(ValidationUtils.IsDateValue(Masked("00/00/0000", "02292016")))
        Assert.False(ValidationUtils.IsDateValue(Masked("00/00/0000", "02302016")))
        Assert.False(ValidationUtils.IsDateValue(Masked("00/00/0000", "1231")))
    End Sub

    <Fact>
    Public Sub EmailAndWebAddressShapes()
        Assert.True(ValidationUtils.IsEmailAddress("jo.ann+1@mail.example.org"))
        Assert.False(ValidationUtils.IsEmailAddress(""))
        ' A leading space, a domain with no dot, or a space instead of "@" are each refused.
        Assert.False(ValidationUtils.IsEmailAddress(" jo@example.org"))
        Assert.False(ValidationUtils.IsEmailAddress("jo@example"))
        Assert.False(ValidationUtils.IsEmailAddress("jo example.org"))
        Assert.True(ValidationUtils.IsWebAddress("www.example.org"))
        ' A scheme, a port, a path and a query string are all accepted. Empty text and text
        ' containing spaces are refused.
        Assert.True(ValidationUtils.IsWebAddress("https://school.example.org:8080/kids?id=1"))
        Assert.False(ValidationUtils.IsWebAddress(""))
        Assert.False(ValidationUtils.IsWebAddress("my school"))
    End Sub

    <Fact>
    Public Sub CharacterClassRules()
        ' Text made only of spaces does not count as present.
        Assert.False(ValidationUtils.IsPresent("   "))
        Assert.True(ValidationUtils.IsPresent("A"))
        ' Letters may be separated by spaces, but any digit fails.
        Assert.True(ValidationUtils.IsAlphaString("Mary Ann"))
        Assert.False(ValidationUtils.IsAlphaString("Mary2"))
        ' Letters, digits and spaces pass, while a hyphen fails.
        Assert.True(ValidationUtils.IsAlphaNumerical("PS 118"))
        Assert.False(ValidationUtils.IsAlphaNumerical("PS-118"))
        ' Leading zeros are fine, but a space or a letter fails.
        Assert.True(ValidationUtils.IsDigital("0042"))
        Assert.False(ValidationUtils.IsDigital("42 A"))
    End Sub

    <Fact>
    Public Sub EmptyPhotoFrameIsNoPhoto()
        Assert.False(ValidationUtils.IsImagePresent(Nothing))
        ' The empty-frame placeholder counts as no photo, just as Nothing does. Any other bitmap
        ' counts as a photo.
        Assert.False(ValidationUtils.IsImagePresent(BriviRio.My.Resources.Resources.photo_box))
        Assert.True(ValidationUtils.IsImagePresent(New Bitmap(30, 40)))
    End Sub

    <Fact>
    Public Sub FilledIdentityAndPhotoPass()
        ' ChildInfoIdentity and ChildInfoPhoto validate the default MainForm's fields, so the
        ' values are set there.
        With BriviRio.My.MyProject.Forms.MainForm
            .FirstName.Text = "Ann"
            .LastName.Text = "Lee"
            .HomePhone.Text = "5550100123"
            .dateOfBirth.Text = "07042015"
            .newEmail.Text = "ann@example.org"
            .newWebsite.Text = "www.example.org"
            .PictureBox2.BackgroundImage = New Bitmap(30, 40)
        End With
        Assert.True(New ChildInfoIdentity().Validate())
        Assert.True(New ChildInfoPhoto().Validate())
        ' The fields are emptied and the placeholder restored, so later tests on the shared
        ' default form start blank.
        With BriviRio.My.MyProject.Forms.MainForm
            For Each box As Control In New Control() {.FirstName, .LastName, .HomePhone, .dateOfBirth, .newEmail, .newWebsite}
                box.Text = String.Empty
            Next
            .PictureBox2.BackgroundImage = BriviRio.My.Resources.Resources.photo_box
        End With
    End Sub

End Class
