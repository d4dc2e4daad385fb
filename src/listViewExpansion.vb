Partial Public Class ListViewColumnSorter
    Implements IComparer
    ''' <summary>
    ''' Ignores letter case, so "abc" and "ABC" compare as equal when sorting.
    ''' </summary>
    Private ObjectCompare As System.Collections.CaseInsensitiveComparer
    Public SortColumn As Short
    Public order As SortOrder

End Class
Public Class QJZListView
    Inherits System.Windows.Forms.ListView

End Class
