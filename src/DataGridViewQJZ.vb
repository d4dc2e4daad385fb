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

End Class
