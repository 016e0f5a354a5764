''' <summary>
''' The video list's column sort both ways, and a medical control's Clear emptying its fields.
''' </summary>
Public Class ControlsTests

    <Fact>
    Public Sub ColumnSortsBothWays()
        Using list As New ListView()
            list.CreateControl()
            For Each pair As String() In {New String() {"b.avi", "2"}, New String() {"c.avi", "1"}, New String() {"a.avi", "3"}}
                list.Items.Add(New ListViewItem(pair))
            Next
            list.ListViewItemSorter = New ListViewComparer(1, SortOrder.Ascending)
            list.Sort()
            Assert.Equal({"c.avi", "b.avi", "a.avi"}, Names(list))
            list.ListViewItemSorter = New ListViewComparer(0, SortOrder.Descending)
            list.Sort()
            Assert.Equal({"c.avi", "b.avi", "a.avi"}, Names(list))
            list.ListViewItemSorter = New ListViewComparer(0, SortOrder.Ascending)
            list.Sort()
            Assert.Equal({"a.avi", "b.avi", "c.avi"}, Names(list))
        End Using
    End Sub

    Private Shared Function Names(ByVal list As ListView) As String()
        Dim result As New List(Of String)
        For Each item As ListViewItem In list.Items
            result.Add(item.Text)
        Next
        Return result.ToArray()
    End Function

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
