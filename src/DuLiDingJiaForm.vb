''' <summary>
''' Holds the form's state: a Friend Int32 KHID that other code in the assembly can set, a
''' pricing-mode flag, lookup DataTables and a SQL string.
''' </summary>
Public Class DuLiDingJiaForm
    Friend KHID As Int32
    Private BaoJiaMoKiu_MJGG As Boolean '计价方式  ;FALSE=面积  ;TRUE=规格
    Private ShuMa_DT As DataTable
    Private ZhiZuo_DT As DataTable
    Private LingShou_DT As DataTable
    Private Province_DT As DataTable
    Private City_DT As DataTable
    Private County_DT As DataTable
    Private OLEVisibleDT As DataTable
    Private SQL_Str As String

    ''' <summary>
    ''' The runtime calls this once per application domain, before the first instance is created or
    ''' any shared member is used.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

End Class
