' Holds the partial control's state (data tables, customer data, preset sizes, flags, an SLT view)
' and calls psbillingX.Startup once for the type before any instance exists.
Imports PSBy

Partial Public Class UserControl_LJDJ

    Private Table_01 As DataTable
    Private Table_02 As DataTable
    Private Table_03 As DataTable
    Private Table_04 As DataTable
    Private Table_05 As DataTable
    Private Table_06 As DataTable
    Private Table_07 As DataTable
    Private KeHuXinXi As ShareClass.KH '客户单位信息数据
    Private ChiCunYuShe() As CC '产品尺寸大小预设,用于输入产品时
    Public Structure CC
        Dim CD As Single
        Dim KD As Single
    End Structure
    Private RiQi As Date
    Private Flag_01 As Boolean
    Private SLTView As UserControlSLT
    Private Flag_02 As Boolean

    ''' <summary>
    ''' A shared constructor runs once, before the first instance or shared member is used, so
    ''' Startup always precedes instance code.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

End Class
