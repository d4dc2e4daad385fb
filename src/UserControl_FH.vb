' Adds instance fields to a partial user control: a table, a row array, text and numeric values.
Imports DevComponents.DotNetBar
Partial Public Class UserControl_FH
    Dim DT_CC As DataTable
    Dim DanHaoDIR As String
    Dim DanHao As Long
    Dim KHMC As String
    Dim ZJE As Double
    Dim DEPT As Long
    Dim StopComboBox As Integer
    Dim DateDIR As DataRow()
End Class
