' Holds per-instance state for this partial control: a query result table, document-number and
' sequence values, price and quantity accumulators, click timing, and an operation index.
Imports System.Data.OleDb
Imports DevComponents.DotNetBar

Partial Public Class UserControl_TJ

    '---------------------------------------------------------------------------------------------------------
    ''' <summary>
    ''' 变量
    ''' </summary>
    ''' <remarks></remarks>
    Private qingDanTable As DataTable '保存每次查询后得到的清单数据表

    Private danJuBianHao As Long '用于记录单据编号

    Private danHaoXuLie As String '用于记录单号序列

    Private pingJunJiaGe As Double '用于计算平均价格

    Private shuLiangHeJi As Double '用于计算数量合计量

    '--------------------------
    Private dianJiShiJian As Date '记录点击的时间

    ''' <summary>
    ''' Read together with the click time above; both are fields, so they persist between clicks.
    ''' </summary>
    Private dianJiJianGe As Long '记录点击的时间间隔，辅助记录是单击事件还是双击事件


    Private caoZuoXuHao As Integer '用于记录操作序号

End Class
