' Keeps report-form state: a dataset, two data tables, a type code, print flags, a FastReport
' report, toolbar items, a grid and one receipt record; the only method closes the form.
Imports System.Data
Imports FastReport
Imports FastReport.Bars
Imports FastReport.Utils
Imports DevComponents.DotNetBar
Partial Public Class Form_Repoer

    Dim Ds As DataSet
    Friend CuTableA, CuTableB As DataTable
    Friend LeiXing As Byte
    Dim IsFirstSelect As Boolean
    Dim Report1 As FastReport.Report
    Friend PrintYN, PrintYN1 As Boolean
    Dim ToolStripButton_ZongHe As DevComponents.DotNetBar.BaseItem

    Dim TableX As DataTable
    Dim ButtonItemX1 As DevComponents.DotNetBar.ButtonItem
    Dim ButtonItemX2 As DevComponents.DotNetBar.ButtonItem
    Dim LabelItemX1 As DevComponents.DotNetBar.LabelItem
    Friend DataGridX As DataGridViewQJZ
    Friend DateX, YWY As String
    ''' <summary>
    ''' SKD is a value type, so assigning ShouKuanInfo to another variable copies all its fields
    ''' rather than sharing them.
    ''' </summary>
    Public Structure SKD
        Dim ID As String '凭证ID
        Dim CZdate As String '操作日期
        Dim KHname As String '客户名称
        Dim KHid As String '客户ID 
        Dim FZR As String '客户负责人 身份证号
        ''' <summary>
        ''' The amounts are Double, so sums of money can show binary rounding.
        ''' </summary>
        Dim SCJinEr As Double  '实收合计
        Dim JKJinEr As Double  '交款金额
        Dim XFJinEr As Double  '现返金额
        Dim DQJinEr As Double  '倒欠金额
        Dim LeiXing As String  '单据类型
        Dim XGDanJu As String '相关单据
        Dim BeiZhu As String '备注
        Dim SKR As String '收据人
        Dim SKDanWei As String '受款单位

    End Structure
    Friend ShouKuanInfo As SKD
    Private Sub ButtonX1_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
