''' <summary>
''' Wraps a form's physician, dentist and additional-contact input controls in string properties, so
''' other code can fill and read the screen without touching the controls directly. Every getter
''' returns its control's Text as it stands, and every setter writes straight into that control. The
''' class therefore keeps no copy of its own, and a value read always reflects the latest user edit
''' or assignment. ClearGUI passes the control itself to GUIUtils.ResetControls.
''' </summary>
Public Class CurrentHealthInformationControl
    ''' <summary>
    ''' Like every property below, this one does no validation, trimming or defaulting. The getter
    ''' returns the control's current text exactly as typed, and the setter replaces it outright, so
    ''' a value read from another source and assigned here is reproduced as-is.
    ''' </summary>
    Public Property PhysicianName() As String
        Get
            Return txtPhysicianName.Text
        End Get
        Set(ByVal value As String)
            txtPhysicianName.Text = value
        End Set
    End Property
    Public Property PracticeName() As String
        Get
            Return txtPracticeName.Text
        End Get
        Set(ByVal value As String)
            txtPracticeName.Text = value
        End Set
    End Property
    Public Property PhysicianAddress() As String
        Get
            Return txtPhysicianAddress.Text
        End Get
        Set(ByVal value As String)
            txtPhysicianAddress.Text = value
        End Set
    End Property
    Public Property PhysicianCity() As String
        Get
            Return txtPhysicianCity.Text
        End Get
        Set(ByVal value As String)
            txtPhysicianCity.Text = value
        End Set
    End Property
    Public Property PhysicianState() As String
        Get
            Return txtPhysicianState.Text
        End Get
        Set(ByVal value As String)
            txtPhysicianState.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Zip, phone and fax use controls prefixed msktxt, while the name, address, city and state
    ''' fields use txt controls. The string is still just that control's Text, so callers receive
    ''' whatever characters the control reports and must supply text that control accepts when
    ''' setting.
    ''' </summary>
    Public Property PhysicianZip() As String
        Get
            Return msktxtPhysicianZip.Text
        End Get
        Set(ByVal value As String)
            msktxtPhysicianZip.Text = value
        End Set
    End Property
    Public Property PhysicianPhone() As String
        Get
            Return msktxtPhysicianPhone.Text
        End Get
        Set(ByVal value As String)
            msktxtPhysicianPhone.Text = value
        End Set
    End Property
    Public Property PhysicianFax() As String
        Get
            Return msktxtPhysicianFax.Text
        End Get
        Set(ByVal value As String)
            msktxtPhysicianFax.Text = value
        End Set
    End Property
    ''' <summary>
    ''' The four AddMedName properties map one-to-one to four separate controls. Nothing forces
    ''' entries into consecutive slots, so a caller reading them must allow for gaps, such as slots
    ''' 1 and 3 set while slot 2 is left unchanged.
    ''' </summary>
    Public Property AddMedName1() As String
        Get
            Return txtAddMedName1.Text
        End Get
        Set(ByVal value As String)
            txtAddMedName1.Text = value
        End Set
    End Property
    Public Property AddMedName2() As String
        Get
            Return txtAddMedName2.Text
        End Get
        Set(ByVal value As String)
            txtAddMedName2.Text = value
        End Set
    End Property
    Public Property AddMedName3() As String
        Get
            Return txtAddMedName3.Text
        End Get
        Set(ByVal value As String)
            txtAddMedName3.Text = value
        End Set
    End Property
    Public Property AddMedName4() As String
        Get
            Return txtAddMedName4.Text
        End Get
        Set(ByVal value As String)
            txtAddMedName4.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Each numbered phone lives in its own control, and nothing in this class links AddMedPhone2
    ''' to AddMedName2. Keeping a name and its phone under the same slot number is up to the caller.
    ''' </summary>
    Public Property AddMedPhone1() As String
        Get
            Return msktxtAddMedPhone1.Text
        End Get
        Set(ByVal value As String)
            msktxtAddMedPhone1.Text = value
        End Set
    End Property
    Public Property AddMedPhone2() As String
        Get
            Return msktxtAddMedPhone2.Text
        End Get
        Set(ByVal value As String)
            msktxtAddMedPhone2.Text = value
        End Set
    End Property
    Public Property AddMedPhone3() As String
        Get
            Return msktxtAddMedPhone3.Text
        End Get
        Set(ByVal value As String)
            msktxtAddMedPhone3.Text = value
        End Set
    End Property
    Public Property AddMedPhone4() As String
        Get
            Return msktxtAddMedPhone4.Text
        End Get
        Set(ByVal value As String)
            msktxtAddMedPhone4.Text = value
        End Set
    End Property
    ''' <summary>
    ''' The dentist block mirrors the physician block property for property, with
    ''' DentistPracticeName in place of PracticeName, so code that loads one block can follow the
    ''' same order for the other.
    ''' </summary>
    Public Property DentistName() As String
        Get
            Return txtDentistName.Text
        End Get
        Set(ByVal value As String)
            txtDentistName.Text = value
        End Set
    End Property
    Public Property DentistPracticeName() As String
        Get
            Return txtDentistPracticeName.Text
        End Get
        Set(ByVal value As String)
            txtDentistPracticeName.Text = value
        End Set
    End Property
    Public Property DentistAddress() As String
        Get
            Return txtDentistAddress.Text
        End Get
        Set(ByVal value As String)
            txtDentistAddress.Text = value
        End Set
    End Property
    Public Property DentistCity() As String
        Get
            Return txtDentistCity.Text
        End Get
        Set(ByVal value As String)
            txtDentistCity.Text = value
        End Set
    End Property
    Public Property DentistState() As String
        Get
            Return txtDentistState.Text
        End Get
        Set(ByVal value As String)
            txtDentistState.Text = value
        End Set
    End Property
    ''' <summary>
    ''' As for the physician, the dentist zip, phone and fax read and write msktxt controls, and
    ''' their text is passed through unchanged in both directions.
    ''' </summary>
    Public Property DentistZip() As String
        Get
            Return msktxtDentistZip.Text
        End Get
        Set(ByVal value As String)
            msktxtDentistZip.Text = value
        End Set
    End Property
    Public Property DentistPhone() As String
        Get
            Return msktxtDentistPhone.Text
        End Get
        Set(ByVal value As String)
            msktxtDentistPhone.Text = value
        End Set
    End Property
    Public Property DentistFax() As String
        Get
            Return msktxtDentistFax.Text
        End Get
        Set(ByVal value As String)
            msktxtDentistFax.Text = value
        End Set
    End Property
    ''' <summary>
    ''' Only two AddDet slots exist, against four each for the AddMed and AddOther groups. Code that
    ''' loops over slot numbers must use a different upper bound for this group.
    ''' </summary>
    Public Property AddDetName1() As String
        Get
            Return txtAddDetName1.Text
        End Get
        Set(ByVal value As String)
            txtAddDetName1.Text = value
        End Set
    End Property
    Public Property AddDetName2() As String
        Get
            Return txtAddDetName2.Text
        End Get
        Set(ByVal value As String)
            txtAddDetName2.Text = value
        End Set
    End Property
    Public Property AddDetPhone1() As String
        Get
            Return msktxtAddDetPhone1.Text
        End Get
        Set(ByVal value As String)
            msktxtAddDetPhone1.Text = value
        End Set
    End Property
    Public Property AddDetPhone2() As String
        Get
            Return msktxtAddDetPhone2.Text
        End Get
        Set(ByVal value As String)
            msktxtAddDetPhone2.Text = value
        End Set
    End Property
    ''' <summary>
    ''' The AddOther names and phones follow the AddMed layout of four independent slots, with each
    ''' slot's name and phone held in separate controls that this class never cross-checks.
    ''' </summary>
    Public Property AddOtherName1() As String
        Get
            Return txtAddOtherName1.Text
        End Get
        Set(ByVal value As String)
            txtAddOtherName1.Text = value
        End Set
    End Property
    Public Property AddOtherName2() As String
        Get
            Return txtAddOtherName2.Text
        End Get
        Set(ByVal value As String)
            txtAddOtherName2.Text = value
        End Set
    End Property
    Public Property AddOtherName3() As String
        Get
            Return txtAddOtherName3.Text
        End Get
        Set(ByVal value As String)
            txtAddOtherName3.Text = value
        End Set
    End Property
    Public Property AddOtherName4() As String
        Get
            Return txtAddOtherName4.Text
        End Get
        Set(ByVal value As String)
            txtAddOtherName4.Text = value
        End Set
    End Property
    Public Property AddOtherPhone1() As String
        Get
            Return msktxtAddOtherPhone1.Text
        End Get
        Set(ByVal value As String)
            msktxtAddOtherPhone1.Text = value
        End Set
    End Property
    Public Property AddOtherPhone2() As String
        Get
            Return msktxtAddOtherPhone2.Text
        End Get
        Set(ByVal value As String)
            msktxtAddOtherPhone2.Text = value
        End Set
    End Property
    Public Property AddOtherPhone3() As String
        Get
            Return msktxtAddOtherPhone3.Text
        End Get
        Set(ByVal value As String)
            msktxtAddOtherPhone3.Text = value
        End Set
    End Property
    Public Property AddOtherPhone4() As String
        Get
            Return msktxtAddOtherPhone4.Text
        End Get
        Set(ByVal value As String)
            msktxtAddOtherPhone4.Text = value
        End Set
    End Property

    ''' <summary>
    ''' Resets the inputs in one call by passing the control itself to GUIUtils.ResetControls
    ''' instead of assigning each property in turn. Any value read through a property afterwards
    ''' reflects whatever state that routine leaves in the controls.
    ''' </summary>
    Public Sub ClearGUI()
        GUIUtils.ResetControls(Me)
    End Sub
End Class
