''' <summary>
''' Exposes the immunization dates held in this control's text fields as plain string properties,
''' one per vaccine dose, so callers can fill the form from a record and read it back without
''' touching the fields directly. Every getter returns the field's Text unchanged and every setter
''' writes the given string straight into Text, with no parsing, date check or conversion, so the
''' fields themselves are the only state. ClearGUI hands the whole control to
''' GUIUtils.ResetControls.
''' </summary>
Public Class ImmunizationRecordsControl

#Region "Properties"

    ''' <summary>
    ''' Polio doses 1 through 5 each map to their own field, and the same get/set pattern repeats
    ''' for every property below, so a new dose needs both a new field and a matching property.
    ''' </summary>
    Public Property Polio1Date() As String
        Get
            ' Whatever text the field holds comes back as-is, including an empty or partly typed
            ' value, so callers must validate or convert it themselves.
            Return Me.msktxtPolio1Date.Text
        End Get
        Set(ByVal value As String)
            ' Nothing here guards against Nothing or a badly formatted string; what the field
            ' keeps after the assignment is decided by the field itself.
            Me.msktxtPolio1Date.Text = value
        End Set
    End Property

    Public Property Polio2Date() As String
        Get
            Return Me.msktxtPolio2Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtPolio2Date.Text = value
        End Set
    End Property

    Public Property Polio3Date() As String
        Get
            Return Me.msktxtPolio3Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtPolio3Date.Text = value
        End Set
    End Property

    Public Property Polio4Date() As String
        Get
            Return Me.msktxtPolio4Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtPolio4Date.Text = value
        End Set
    End Property

    Public Property Polio5Date() As String
        Get
            Return Me.msktxtPolio5Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtPolio5Date.Text = value
        End Set
    End Property

    ''' <summary>
    ''' DTP has five numbered doses plus a separate booster property, six fields in all.
    ''' </summary>
    Public Property DTP1Date() As String
        Get
            Return Me.msktxtDTP1Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtDTP1Date.Text = value
        End Set
    End Property

    Public Property DTP2Date() As String
        Get
            Return Me.msktxtDTP2Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtDTP2Date.Text = value
        End Set
    End Property

    Public Property DTP3Date() As String
        Get
            Return Me.msktxtDTP3Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtDTP3Date.Text = value
        End Set
    End Property

    Public Property DTP4Date() As String
        Get
            Return Me.msktxtDTP4Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtDTP4Date.Text = value
        End Set
    End Property

    Public Property DTP5Date() As String
        Get
            Return Me.msktxtDTP5Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtDTP5Date.Text = value
        End Set
    End Property

    ''' <summary>
    ''' The booster is kept apart from the numbered DTP doses, so code that walks DTP1 to DTP5 has
    ''' to read this value on its own.
    ''' </summary>
    Public Property DTPBoosterDate() As String
        Get
            Return Me.msktxtDTPBoosterDate.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtDTPBoosterDate.Text = value
        End Set
    End Property

    ''' <summary>
    ''' MMR has two dose fields, HIB four, hepatitis B three, varicella two and hepatitis A two.
    ''' Each property is independent of the others, so nothing checks that doses are filled in order
    ''' or that later doses carry later dates.
    ''' </summary>
    Public Property MMR1Date() As String
        Get
            Return Me.msktxtMMR1Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtMMR1Date.Text = value
        End Set
    End Property

    Public Property MMR2Date() As String
        Get
            Return Me.msktxtMMR2Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtMMR2Date.Text = value
        End Set
    End Property

    Public Property HIB1Date() As String
        Get
            Return Me.msktxtHIB1Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtHIB1Date.Text = value
        End Set
    End Property

    Public Property HIB2Date() As String
        Get
            Return Me.msktxtHIB2Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtHIB2Date.Text = value
        End Set
    End Property

    Public Property HIB3Date() As String
        Get
            Return Me.msktxtHIB3Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtHIB3Date.Text = value
        End Set
    End Property

    Public Property HIB4Date() As String
        Get
            Return Me.msktxtHIB4Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtHIB4Date.Text = value
        End Set
    End Property

    Public Property HepatitisB1Date() As String
        Get
            Return Me.msktxtHepatitisB1Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtHepatitisB1Date.Text = value
        End Set
    End Property

    Public Property HepatitisB2Date() As String
        Get
            Return Me.msktxtHepatitisB2Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtHepatitisB2Date.Text = value
        End Set
    End Property

    Public Property HepatitisB3Date() As String
        Get
            Return Me.msktxtHepatitisB3Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtHepatitisB3Date.Text = value
        End Set
    End Property

    Public Property Varicella1Date() As String
        Get
            Return Me.msktxtVaricella1Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtVaricella1Date.Text = value
        End Set
    End Property

    Public Property Varicella2Date() As String
        Get
            Return Me.msktxtVaricella2Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtVaricella2Date.Text = value
        End Set
    End Property

    Public Property HepatitisA1Date() As String
        Get
            Return Me.msktxtHepatitisA1Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtHepatitisA1Date.Text = value
        End Set
    End Property

    Public Property HepatitisA2Date() As String
        Get
            Return Me.msktxtHepatitisA2Date.Text
        End Get
        Set(ByVal value As String)
            Me.msktxtHepatitisA2Date.Text = value
        End Set
    End Property

#End Region

    ''' <summary>
    ''' Resets by passing this whole control to GUIUtils.ResetControls rather than assigning an
    ''' empty string to each date property. The result therefore depends entirely on that helper and
    ''' applies to the control as a whole, not only to the date fields listed above.
    ''' </summary>
    Public Sub ClearGUI()
        GUIUtils.ResetControls(Me)
    End Sub
End Class
