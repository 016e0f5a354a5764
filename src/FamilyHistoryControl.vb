''' <summary>
''' Exposes a family medical history form as properties, with one group for each of four relatives:
''' mother, father, brother and sister. Each group has six yes/no condition flags and one free-text
''' field for other conditions. Every property reads and writes its checkbox or text box directly,
''' with no backing field, so the controls themselves hold the state. A caller fills the form by
''' setting properties and reads them back later, and each read returns whatever the user has
''' changed since. ClearGUI hands the whole control to a shared reset helper.
''' </summary>
Public Class FamilyHistoryControl
#Region "Class Properties"

    'Mother
    Property MotherDiabetesFlag() As Boolean
        Get
            ' The value comes from the checkbox at the time of the call, so the same property can
            ' return different values before and after the user edits the form.
            Return chkMotherDiabetes.Checked
        End Get
        Set(ByVal Value As Boolean)
            ' Setting the property changes the visible checkbox straight away, so the caller and
            ' the user edit the same value.
            chkMotherDiabetes.Checked = Value
        End Set
    End Property
    Property MotherHeartFlag() As Boolean
        Get
            Return chkMotherHeart.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkMotherHeart.Checked = Value
        End Set
    End Property
    Property MotherKidneyFlag() As Boolean
        Get
            Return chkMotherKidney.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkMotherKidney.Checked = Value
        End Set
    End Property
    Property MotherCancerFlag() As Boolean
        Get
            Return chkMotherCancer.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkMotherCancer.Checked = Value
        End Set
    End Property
    Property MotherBackFlag() As Boolean
        Get
            Return chkMotherBack.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkMotherBack.Checked = Value
        End Set
    End Property
    Property MotherOtherFlag() As Boolean
        Get
            ' The Other flag has no link to MotherOtherConditions. A true flag with empty text, or
            ' text with a false flag, can both come back, so callers must check both if they need
            ' them to agree.
            Return chkMotherOther.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkMotherOther.Checked = Value
        End Set
    End Property
    ''' <summary>
    ''' The value is the raw text box content. Nothing is trimmed or validated, and an untouched box
    ''' returns whatever the designer or an earlier setter left in it.
    ''' </summary>
    Property MotherOtherConditions() As String
        Get
            Return txtMotherOtherConditions.Text
        End Get
        Set(ByVal Value As String)
            ' Assigning this text does not set MotherOtherFlag. A caller loading saved data has to
            ' set the flag separately.
            txtMotherOtherConditions.Text = Value
        End Set
    End Property


    'Father
    Property FatherDiabetesFlag() As Boolean
        Get
            ' The father group has the same six flags and text field as the mother group, each
            ' bound to its own control, so the groups never share state.
            Return chkFatherDiabetes.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkFatherDiabetes.Checked = Value
        End Set
    End Property
    Property FatherHeartFlag() As Boolean
        Get
            Return chkFatherHeart.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkFatherHeart.Checked = Value
        End Set
    End Property
    Property FatherKidneyFlag() As Boolean
        Get
            Return chkFatherKidney.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkFatherKidney.Checked = Value
        End Set
    End Property
    Property FatherCancerFlag() As Boolean
        Get
            Return chkFatherCancer.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkFatherCancer.Checked = Value
        End Set
    End Property
    Property FatherBackFlag() As Boolean
        Get
            Return chkFatherBack.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkFatherBack.Checked = Value
        End Set
    End Property
    Property FatherOtherFlag() As Boolean
        Get
            Return chkFatherOther.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkFatherOther.Checked = Value
        End Set
    End Property
    ''' <summary>
    ''' FatherOtherConditions is separate from FatherOtherFlag in the same way as the mother pair,
    ''' and neither setter changes the other.
    ''' </summary>
    Property FatherOtherConditions() As String
        Get
            Return txtFatherOtherConditions.Text
        End Get
        Set(ByVal Value As String)
            txtFatherOtherConditions.Text = Value
        End Set
    End Property


    'Brother
    Property BrotherDiabetesFlag() As Boolean
        Get
            ' The brother group holds one set of answers, so it cannot tell several brothers
            ' apart. A true flag only means the box is checked.
            Return chkBrotherDiabetes.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkBrotherDiabetes.Checked = Value
        End Set
    End Property
    Property BrotherHeartFlag() As Boolean
        Get
            Return chkBrotherHeart.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkBrotherHeart.Checked = Value
        End Set
    End Property
    Property BrotherKidneyFlag() As Boolean
        Get
            Return chkBrotherKidney.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkBrotherKidney.Checked = Value
        End Set
    End Property
    Property BrotherCancerFlag() As Boolean
        Get
            Return chkBrotherCancer.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkBrotherCancer.Checked = Value
        End Set
    End Property
    Property BrotherBackFlag() As Boolean
        Get
            Return chkBrotherBack.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkBrotherBack.Checked = Value
        End Set
    End Property
    Property BrotherOtherFlag() As Boolean
        Get
            Return chkBrotherOther.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkBrotherOther.Checked = Value
        End Set
    End Property
    ''' <summary>
    ''' The free text is the only place in the brother group for conditions outside the five named
    ''' ones. Its content is stored and returned unchanged.
    ''' </summary>
    Property BrotherOtherConditions() As String
        Get
            Return txtBrotherOtherConditions.Text
        End Get
        Set(ByVal Value As String)
            txtBrotherOtherConditions.Text = Value
        End Set
    End Property

    'Sister
    Property SisterDiabetesFlag() As Boolean
        Get
            ' The sister group repeats the same layout, and its controls are separate from the
            ' brother group's.
            Return chkSisterDiabetes.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkSisterDiabetes.Checked = Value
        End Set
    End Property
    Property SisterHeartFlag() As Boolean
        Get
            Return chkSisterHeart.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkSisterHeart.Checked = Value
        End Set
    End Property
    Property SisterKidneyFlag() As Boolean
        Get
            Return chkSisterKidney.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkSisterKidney.Checked = Value
        End Set
    End Property
    Property SisterCancerFlag() As Boolean
        Get
            Return chkSisterCancer.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkSisterCancer.Checked = Value
        End Set
    End Property
    Property SisterBackFlag() As Boolean
        Get
            Return chkSisterBack.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkSisterBack.Checked = Value
        End Set
    End Property
    Property SisterOtherFlag() As Boolean
        Get
            Return chkSisterOther.Checked
        End Get
        Set(ByVal Value As Boolean)
            chkSisterOther.Checked = Value
        End Set
    End Property
    ''' <summary>
    ''' SisterOtherConditions is the last property in the form, and like the other three text fields
    ''' it is not linked to its Other flag.
    ''' </summary>
    Property SisterOtherConditions() As String
        Get
            Return txtSisterOtherConditions.Text
        End Get
        Set(ByVal Value As String)
            txtSisterOtherConditions.Text = Value
        End Set
    End Property

#End Region

#Region "Public Methods"
    Public Sub ClearGUI()
        ' ResetControls receives this control itself, so whatever it resets is reached from here
        ' rather than through the properties above, and no property setter runs during the reset.
        Call GUIUtils.ResetControls(Me)
    End Sub
#End Region

End Class
