' Partial panel control holding consumption-record page index and current ShareClass.KH state.
Partial Public Class UserControl_XFJL
    Inherits DevComponents.DotNetBar.PanelX

    ''' <summary>
    ''' Runs once, before any instance is created or shared member is used.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

#Region "公用"
    Dim IsFormInit As Boolean '表示窗体初始化
#End Region


#Region "消费记录"
    Dim XFJL_PageIndex As Integer
    Dim CurrentKH As ShareClass.KH

#End Region

End Class
