Imports System.Data.OleDb
Imports PSBillingX.psbinterface
Partial Public Class PSBmain
    Inherits DevComponents.DotNetBar.Office2007Form
    Private blnIsOperate, blnHasModule, blnCopy As Boolean

    ''' <summary>
    ''' Runs once, before the first PSBmain instance or shared member is used.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

    Private Sub MenuIten_XiTong_Exit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuIten_XiTong_Exit.Click
        Me.Close()
    End Sub

    Private Sub ButtonItem_GJ_CCJGJSQ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_GJ_CCJGJSQ.Click, ToolItem_CCJSQ.Click
        Call New Form_JSQ().Show(Me)
    End Sub

    Private Sub ButtonItem_GJ_TX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_GJ_TX.Click, ToolItem_TiXing.Click
        Call New FormTiXing().Show(Me)
    End Sub

    Private Sub MenuItem_KH_KHCZ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem_KH_KHCZ.Click, GongNengBar_KeHuChongZhi.Click
        Call New Form_KeHuChongZhi().Show(Me)
    End Sub

    Private Sub MenuItem_TJ_XFHZ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem_TJ_XFHZ.Click, GongNengBar_XFHZ.Click
        If PanelDockContainer_XFHZ.Controls.Count = 0 Then PanelDockContainer_XFHZ.Controls.Add(New UserControl_XFHZ With {.Dock = DockStyle.Fill})
        PanelDockContainer_XFHZ.Show()
        PanelDockContainer_XFHZ.BringToFront()
    End Sub

    Private Sub ButtonItem_SJ_SZ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_SJ_SZ.Click
        Using f As New AutoDB
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub MenuIten_XiTong_YeWuZiLiao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuIten_XiTong_YeWuZiLiao.Click
        Using f As New BasicDataForm
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ButtonItem_GJ_DSK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_GJ_DSK.Click
        Form_DSK.Show()
    End Sub

    Private Sub MenuItem_YW_YWKD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem_YW_YWKD.Click, GongNengBar_YeWuKaiDan.Click
        If PanelDockContainer_YWKD.Controls.Count = 0 Then PanelDockContainer_YWKD.Controls.Add(New UserControl_YWKD With {.Dock = DockStyle.Fill})
        PanelDockContainer_YWKD.Show()
        PanelDockContainer_YWKD.BringToFront()
    End Sub

    Private Sub ButtonItem_GJ_KZZB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_GJ_KZZB.Click, ToolItem_JiZhangBen.Click
        Form_KZZB.Show()
        Form_KZZB.Activate()
    End Sub
End Class
