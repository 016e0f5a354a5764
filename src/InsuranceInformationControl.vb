''' <summary>
''' Exposes the fields of an insurance entry form as plain string properties, so callers can load
''' and read a record without touching the controls. Most properties pass straight through to one
''' text box or masked text box, and the SI-prefixed set mirrors the first on a second group of
''' controls. Only RelationshipToInsured translates, turning four radio buttons plus a free-text box
''' into one string and back. No values are held outside the controls, so every getter reports what
''' the form currently shows.
''' </summary>
Public Class InsuranceInformationControl

    Public Property InsuredName() As String
        Get
            Return txtInsuredName.Text
        End Get
        Set(ByVal value As String)
            txtInsuredName.Text = value
        End Set

    End Property

    Public Property SSN() As String
        Get
            Return msktxtSSN.Text
        End Get
        Set(ByVal value As String)
            msktxtSSN.Text = value
        End Set

    End Property

    Public Property RelationshipToInsured() As String
        Get
            ' Stays empty when no radio button is checked; the checks run Self, Spouse, Child,
            ' Other, and the first checked one wins.
            Dim retVal As String = String.Empty
            If rbPatientRelationshipSelf.Checked Then
                retVal = "Self"
            ElseIf rbPatientRelationshipSpouse.Checked Then
                retVal = "Spouse"
            ElseIf rbPatientRelationshipChild.Checked Then
                retVal = "Child"
            ElseIf rbPatientRelationshipOther.Checked Then
                ' For Other the typed text is returned, so a blank box reads back as an empty
                ' string, the same as no selection.
                retVal = txtPatientRelationshipOther.Text
            End If

            Return retVal
        End Get
        Set(ByVal value As String)
            ' Matching is exact and case-sensitive: "Self" checks the Self button, but "self", ""
            ' or "Parent" all fall to Case Else.
            Select Case value
                Case "Self"
                    rbPatientRelationshipSelf.Checked = True
                Case "Spouse"
                    rbPatientRelationshipSpouse.Checked = True
                Case "Child"
                    rbPatientRelationshipChild.Checked = True
                Case Else
                    ' Any unrecognised value selects Other and stores that value in its text box,
                    ' so reading the property back returns it unchanged; choosing a named case
                    ' leaves earlier Other text in place.
                    rbPatientRelationshipOther.Checked = True
                    txtPatientRelationshipOther.Text = value
            End Select
        End Set

    End Property

    Public Property InsuranceCompany() As String
        Get
            Return txtInsuranceCompanyName.Text
        End Get
        Set(ByVal value As String)
            txtInsuranceCompanyName.Text = value
        End Set

    End Property

    Public Property Address() As String
        Get
            Return txtAddress.Text
        End Get
        Set(ByVal value As String)
            txtAddress.Text = value
        End Set

    End Property

    Public Property Phone() As String
        Get
            Return msktxtPhone.Text
        End Get
        Set(ByVal value As String)
            msktxtPhone.Text = value
        End Set

    End Property

    Public Property Policy() As String
        Get
            Return txtPolicyNumber.Text
        End Get
        Set(ByVal value As String)
            txtPolicyNumber.Text = value
        End Set

    End Property

    Public Property PolicyGroup() As String
        Get
            Return txtPolicyGroup.Text
        End Get
        Set(ByVal value As String)
            txtPolicyGroup.Text = value
        End Set

    End Property

    Public Property SIPolicyGroup() As String
        Get
            Return txtSIPolicyGroup.Text
        End Get
        Set(ByVal value As String)
            txtSIPolicyGroup.Text = value
        End Set

    End Property


    Public Property SIInsuredName() As String
        Get
            Return txtSIInsuredName.Text
        End Get
        Set(ByVal value As String)
            txtSIInsuredName.Text = value
        End Set

    End Property

    Public Property SISSN() As String
        Get
            Return msktxtSISSN.Text
        End Get
        Set(ByVal value As String)
            msktxtSISSN.Text = value
        End Set

    End Property

    Public Property SIInsuranceCompany() As String
        Get
            Return txtSIInsuranceCompanyName.Text
        End Get
        Set(ByVal value As String)
            txtSIInsuranceCompanyName.Text = value
        End Set

    End Property

    Public Property SIAddress() As String
        Get
            Return txtSIAddress.Text
        End Get
        Set(ByVal value As String)
            txtSIAddress.Text = value
        End Set

    End Property

    Public Property SIPhone() As String
        Get
            Return msktxtSIPhone.Text
        End Get
        Set(ByVal value As String)
            msktxtSIPhone.Text = value
        End Set

    End Property

    Public Property SIPolicy() As String
        Get
            Return txtSIPolicyNumber.Text
        End Get
        Set(ByVal value As String)
            txtSIPolicyNumber.Text = value
        End Set

    End Property

    Public Sub ClearGUI()

        ' Passes this control itself to GUIUtils, which decides which child controls are reset and
        ' to what values.
        GUIUtils.ResetControls(Me)

    End Sub


End Class
