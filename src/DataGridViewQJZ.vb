Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports DevComponents.DotNetBar
Imports FastReport.DataVisualization.Charting
Imports FastReport.DataVisualization
Imports System.Windows.Forms

''' <summary>
''' Extends DotNetBar's DataGridViewX, so base styling and behaviour apply unless overridden here.
''' </summary>
Public Class DataGridViewQJZ
    Inherits DevComponents.DotNetBar.Controls.DataGridViewX

    Private m_RowIndex As Integer
    Private m_ColumnIndex As Integer
    Private m_HeaderHeight As Integer
    Private m_CellBounds As System.Drawing.Rectangle

    ''' <summary>Rows a page; 0 or less puts all rows on one page.</summary>
    Public PageSize As Integer

    ''' <summary>Pages that the grid's rows fill, PageSize rows a page, at least one.</summary>
    Public Function GetPageCount() As Integer
        Dim rows As Integer = RowCount - If(NewRowIndex >= 0, 1, 0)
        If PageSize <= 0 OrElse rows <= 0 Then Return 1
        Return (rows + PageSize - 1) \ PageSize
    End Function

    ''' <summary>The page, from 1, that holds the row of the given index.</summary>
    Public Function PageOf(ByVal rowIndex As Integer) As Integer
        If PageSize <= 0 Then Return 1
        Return rowIndex \ PageSize + 1
    End Function

    ''' <summary>Raised when the bound rows are made anew: a new source, or its filter or sort changed.</summary>
    Public Event FilteringChanged As EventHandler

    Protected Overrides Sub OnDataBindingComplete(ByVal e As DataGridViewBindingCompleteEventArgs)
        MyBase.OnDataBindingComplete(e)
        If e.ListChangedType <> System.ComponentModel.ListChangedType.Reset Then Return
        ' Raised once the binding has settled: Mono adds a bound grid's last row after this event.
        If IsHandleCreated Then BeginInvoke(New MethodInvoker(Sub() RaiseEvent FilteringChanged(Me, EventArgs.Empty))) Else RaiseEvent FilteringChanged(Me, EventArgs.Empty)
    End Sub

    ''' <summary>The current cell as (column, row); setting it makes that cell current.</summary>
    Public Shadows Property CurrentCellAddress As Point
        Get
            Return MyBase.CurrentCellAddress
        End Get
        Set(ByVal value As Point)
            CurrentCell = Me(value.X, value.Y)
        End Set
    End Property

End Class
