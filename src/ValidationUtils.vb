Imports System.Text.RegularExpressions

''' <summary>
''' Field checks for the forms. Each check takes the value and the message for its field; when the
''' value fails, the message is shown to the user and False comes back. The rules themselves sit in
''' the Is... functions below each check.
''' </summary>
Public Module ValidationUtils

    Public Sub ErrBox(ByVal msg As String)
        MessageBox.Show(msg, Constants.C_APP_ERROR, MessageBoxButtons.OK, MessageBoxIcon.Error)
    End Sub

    Public Sub WarnBox(ByVal msg As String)
        MessageBox.Show(msg, Constants.C_APP_WARNING, MessageBoxButtons.OK, MessageBoxIcon.Warning)
    End Sub

    ' Shows msg when ok is False, and passes ok on.
    Private Function Report(ByVal ok As Boolean, ByVal msg As String) As Boolean
        If Not ok Then ErrBox(msg)
        Return ok
    End Function

    Public Function ValidatesPresenceOf(ByVal value As String, ByVal msg As String) As Boolean
        Return Report(IsPresent(value), msg)
    End Function

    ''' <summary>True when the text holds more than white space.</summary>
    Friend Function IsPresent(ByVal value As String) As Boolean
        Return value IsNot Nothing AndAlso value.Trim().Length <> 0
    End Function

    Public Function ValidateAlphaString(ByVal value As String, ByVal msg As String) As Boolean
        Return Report(IsAlphaString(value), msg)
    End Function

    ''' <summary>Letters A-Z (either case) and spaces only.</summary>
    Friend Function IsAlphaString(ByVal value As String) As Boolean
        Return Regex.IsMatch(If(value, String.Empty), "^[A-Za-z ]*$")
    End Function

    Public Function ValidateAlphaNumerical(ByVal value As String, ByVal msg As String) As Boolean
        Return Report(IsAlphaNumerical(value), msg)
    End Function

    ''' <summary>Letters, digits and spaces only.</summary>
    Friend Function IsAlphaNumerical(ByVal value As String) As Boolean
        Return Regex.IsMatch(If(value, String.Empty), "^[A-Za-z0-9 ]*$")
    End Function

    Public Function ValidateDigital(ByVal value As String, ByVal msg As String) As Boolean
        Return Report(IsDigital(value), msg)
    End Function

    ''' <summary>Digits 0-9 only.</summary>
    Friend Function IsDigital(ByVal value As String) As Boolean
        Return Regex.IsMatch(If(value, String.Empty), "^[0-9]*$")
    End Function

    Public Function ValidatesPhoneFormatOf(ByVal value As String, ByVal msg As String) As Boolean
        Return Report(IsPhoneFormat(value), msg)
    End Function

    ''' <summary>
    ''' (###)###-####, spaces ignored. A masked box left blank returns only its literals and
    ''' spaces; with no digit in it the number counts as not given and passes.
    ''' </summary>
    Friend Function IsPhoneFormat(ByVal value As String) As Boolean
        Dim phone As String = If(value, String.Empty).Replace(Constants.C_SPACE, String.Empty)
        If Not Regex.IsMatch(phone, "[0-9]") Then Return True
        Return Regex.IsMatch(phone, "^" & Regex.Escape(Constants.C_L_PAREN) & "[0-9]{3}" & Regex.Escape(Constants.C_R_PAREN) & _
                             "[0-9]{3}" & Regex.Escape(Constants.C_DASH) & "[0-9]{4}$")
    End Function

    Public Function EmailAddressCheck(ByVal value As String, ByVal msg As String) As Boolean
        Return Report(IsEmailAddress(value), msg)
    End Function

    ''' <summary>name@domain.tld; no spaces anywhere, so surrounding spaces fail too.</summary>
    Friend Function IsEmailAddress(ByVal value As String) As Boolean
        Return Regex.IsMatch(If(value, String.Empty), "^[A-Za-z0-9_.+-]+@[A-Za-z0-9-]+(\.[A-Za-z0-9-]+)*\.[A-Za-z]{2,}$")
    End Function

    Public Function IsUrl(ByVal value As String, ByVal msg As String) As Boolean
        Return Report(IsWebAddress(value), msg)
    End Function

    ''' <summary>An optional http:// or https://, a dotted host name, an optional port and path.</summary>
    Friend Function IsWebAddress(ByVal value As String) As Boolean
        Return Regex.IsMatch(If(value, String.Empty), "^(https?://)?[A-Za-z0-9-]+(\.[A-Za-z0-9-]+)*\.[A-Za-z]{2,}(:[0-9]+)?(/\S*)?$", RegexOptions.IgnoreCase)
    End Function

    Public Function ValidateDate(ByVal value As String, ByVal msg As String) As Boolean
        Return Report(IsDateValue(value), msg)
    End Function

    ''' <summary>
    ''' A real MM/dd/yyyy date. A masked box left blank returns only "/" and spaces; with no digit
    ''' in it the date counts as not given and passes.
    ''' </summary>
    Friend Function IsDateValue(ByVal value As String) As Boolean
        Dim text As String = If(value, String.Empty).Trim()
        If Not Regex.IsMatch(text, "[0-9]") Then Return True
        Dim d As Date
        Return Date.TryParseExact(text, "MM/dd/yyyy", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d)
    End Function

    ''' <summary>Warns (not an error) when the box holds no image or only the empty photo frame.</summary>
    Public Function ValidatesPresenceOfImage(ByVal image As Image, ByVal msg As String) As Boolean
        Dim ok As Boolean = IsImagePresent(image)
        If Not ok Then WarnBox(msg)
        Return ok
    End Function

    Friend Function IsImagePresent(ByVal image As Image) As Boolean
        If image Is Nothing Then Return False
        Return Not ImageUtils.SamePixels(image, My.Resources.photo_box)
    End Function

End Module
