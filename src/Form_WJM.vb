' Declares form state: a list view, a grid, two flags that start False, an integer and two
' strings.
Imports System.Windows.Forms
Imports DevComponents.DotNetBar

Public Class Form_WJM
    Friend ListX As QJZListView
    Private MGCY() As String
    Friend DataGridX As DataGridViewQJZ
    Friend Sel0 As Boolean = False
    Friend SelB As Boolean = False
    Friend silBFB As Integer
    Dim KHMC$, KHID$
End Class
