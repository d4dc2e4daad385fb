' Holds a FastReport report, its DataSet, code, product and customer tables, and per-row printed
' flags, but its only behaviour closes the form from the Close button.
Imports FastReport
Public Class Form_Prints
    Private report As Report
    Private reportData As DataSet  '报表数据
    Private codeTable As DataTable   '码值
    Private productTable As DataTable   '商品表
    Private customerTable As DataTable '客户表
    Private hasGeneratedReport As Boolean  '标记是否有商品生成过报表

    Friend PrintYN() As Boolean '是否已经打印，true已打印过，false未打印过
    Dim printRowCount As Integer   '标记每次双击事件中用打印的行数

    Private Sub ButtonItem_Close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonItem_Close.Click
        Me.Close()
    End Sub
End Class
