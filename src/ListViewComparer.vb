''' <summary>
''' ListView.ListViewItemSorter for one column: compares that column's text, in the given order.
''' </summary>
Public Class ListViewComparer
    Implements IComparer

    Private m_Column As Integer
    Private m_Order As SortOrder

    Public Sub New(ByVal column As Integer, ByVal order As SortOrder)
        m_Column = column
        m_Order = order
    End Sub

    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim result As Integer = String.Compare(ColumnText(x), ColumnText(y), StringComparison.CurrentCultureIgnoreCase)
        If m_Order = SortOrder.Descending Then Return -result
        Return result
    End Function

    ' An item with fewer sub-items than the column sorts as empty text.
    Private Function ColumnText(ByVal item As Object) As String
        Dim lvi As ListViewItem = DirectCast(item, ListViewItem)
        If m_Column < lvi.SubItems.Count Then Return lvi.SubItems(m_Column).Text
        Return String.Empty
    End Function

End Class
