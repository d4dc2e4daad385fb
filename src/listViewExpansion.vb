Partial Public Class ListViewColumnSorter
    Implements IComparer
    ''' <summary>
    ''' Ignores letter case, so "abc" and "ABC" compare as equal when sorting.
    ''' </summary>
    Private ObjectCompare As System.Collections.CaseInsensitiveComparer
    Public SortColumn As Short
    Public order As SortOrder

    Public Sub New()
        ObjectCompare = New System.Collections.CaseInsensitiveComparer
    End Sub

    ''' <summary>Compares two list items by their texts in SortColumn, in order; 0 when order is None.</summary>
    Public Function Compare(ByVal x As Object, ByVal y As Object) As Integer Implements IComparer.Compare
        Dim result As Integer = ObjectCompare.Compare(CType(x, ListViewItem).SubItems(SortColumn).Text, CType(y, ListViewItem).SubItems(SortColumn).Text)
        If order = SortOrder.Ascending Then Return result
        If order = SortOrder.Descending Then Return -result
        Return 0
    End Function
End Class
Public Class QJZListView
    Inherits System.Windows.Forms.ListView

    ''' <summary>With a ListViewColumnSorter handed in, a column click sorts by that column, a second click reverses.</summary>
    Protected Overrides Sub OnColumnClick(ByVal e As ColumnClickEventArgs)
        Dim sorter = TryCast(ListViewItemSorter, ListViewColumnSorter)
        If sorter IsNot Nothing Then
            If e.Column = sorter.SortColumn AndAlso sorter.order = SortOrder.Ascending Then
                sorter.order = SortOrder.Descending
            Else
                sorter.SortColumn = e.Column
                sorter.order = SortOrder.Ascending
            End If
            Sort()
        End If
        MyBase.OnColumnClick(e)
    End Sub
End Class
