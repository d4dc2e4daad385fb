Imports DevComponents.DotNetBar.Controls

Partial Public Class UserControl_KHQJ

    ''' <summary>
    ''' The shared constructor runs once per AppDomain, before the first panel is created or any
    ''' shared member is touched, so every instance finds Startup already done.
    ''' </summary>
    Shared Sub New()
        ' If this call throws, the runtime raises TypeInitializationException, and every later
        ' attempt to create this panel fails for the rest of the process.
        psbillingX.Startup()
    End Sub

    '-----------------------------------------------------
    Private _chaXunTable As DataTable
    '-----------------------------------------------------

    ''' <summary>
    ''' 查询单据 序号
    ''' </summary>
    ''' <remarks></remarks>
    Private _chaXunXuHao As Int64
    '-----------------------------------------------------

    ''' <summary>
    ''' 查询单据 单据号码
    ''' </summary>
    ''' <remarks></remarks>
    Private _chaXunDanHao As String
    '-----------------------------------------------------

    ''' <summary>
    ''' 查询单据 授信额度
    ''' </summary>
    ''' <remarks></remarks>
    Private _chaXunShouXianEDu As Double
    '-----------------------------------------------------

    ''' <summary>
    ''' 查询单据 已用授信
    ''' </summary>
    ''' <remarks></remarks>
    Private _chaXunYiYongShouXian As Double
    '-----------------------------------------------------

    ''' <summary>
    ''' 查询单据 结算方式
    ''' </summary>
    ''' <remarks></remarks>
    Private _chaXunJieSuanFangShi As Double
    '-----------------------------------------------------

    ''' <summary>
    ''' 查询单据 客户
    ''' </summary>
    ''' <remarks></remarks>
    Private _chaXunKeHu As Int64
    '-----------------------------------------------------

    ''' <summary>
    ''' 查询单据 日期
    ''' </summary>
    ''' <remarks></remarks>
    Private _chaXunRiQi As Date
    '-----------------------------------------------------

    ''' <summary>
    ''' 查询单据 物流
    ''' </summary>
    ''' <remarks></remarks>
    Private _chaXunWuLiu As String
    '-----------------------------------------------------

    ''' <summary>
    ''' 查询数据
    ''' </summary>
    ''' <remarks></remarks>
    Private _chaXunRows As DataRow()
    '-----------------------------------------------------

End Class
