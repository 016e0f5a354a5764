''' <summary>
''' A medical control's Clear emptying its fields.
''' </summary>
Public Class ControlsTests

    <Fact>
    Public Sub ClearEmptiesEveryField()
        Using insurance As New InsuranceInformationControl()
            insurance.txtPolicyNumber.Text = "AB12"
            insurance.msktxtPhone.Text = "5550100123"
            insurance.ClearGUI()
            Assert.Equal(String.Empty, insurance.txtPolicyNumber.Text)
            Assert.DoesNotMatch("[0-9]", insurance.msktxtPhone.Text)
        End Using
        Using family As New FamilyHistoryControl()
            family.chkMotherDiabetes.Checked = True
            family.ClearGUI()
            Assert.False(family.chkMotherDiabetes.Checked)
        End Using
    End Sub

End Class
