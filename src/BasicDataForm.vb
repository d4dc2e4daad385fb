Imports DevComponents.DotNetBar

Public Class BasicDataForm

    ''' <summary>
    ''' Each table starts as Nothing, so code that reads one before it is assigned has to check for
    ''' Nothing first.
    ''' </summary>
    Dim WuLiu_DataSource As DataTable = Nothing
    Dim CaiLiao_DataSource As DataTable = Nothing
    Dim JiLiang_DataSource As DataTable = Nothing
    Dim FuJia_DataSource As DataTable = Nothing
    Dim MianJi_DataSource As DataTable = Nothing
    Dim ChongZhi_DataSource As DataTable = Nothing
    Dim ZhiZuoGuiGe_DataSource As DataTable = Nothing
    Dim YeWu_DataSource As DataTable = Nothing
    Dim KaiJiaoShiJian_DataSource As DataTable = Nothing
    Dim Qita_DataSource As DataTable = Nothing

#Region "常用辅助函数以及各个事件的调用"

    Private Sub ButtonX_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX_Close.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' With no Handles clause, this and the two handlers below run only when attached through
    ''' AddHandler. All three just call UpdateOptions, so any option control can be wired to any of
    ''' them.
    ''' </summary>
    Private Sub Option_Changed1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateOptions()
    End Sub
    Private Sub Option_Changed2(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateOptions()
    End Sub
    Private Sub Option_Changed3(ByVal sender As System.Object, ByVal e As System.EventArgs)
        UpdateOptions()
    End Sub
    ''' <summary>
    ''' CurrentCellChanged also fires when the current cell becomes Nothing, for example when a grid
    ''' is emptied. Each UpdateButtonState_ call below must therefore cope with no current row.
    ''' </summary>
    Private Sub DataGridViewX_WuLiu_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewX_WuLiu.CurrentCellChanged
        UpdateButtonState_WuLiu()
    End Sub
    Private Sub DataGridViewX_CaiLiao_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridViewX_CaiLiao.CurrentCellChanged
        UpdateButtonState_CaiLiao()
    End Sub
    Private Sub DataGridViewX_JiLiang_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridViewX_Jiliang.CurrentCellChanged
        UpdateButtonState_JiLiang()
    End Sub
    Private Sub DataGridViewX_YeWu_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridViewX_YeWu.CurrentCellChanged
        UpdateButtonState_YeWu()
    End Sub
    Private Sub DataGridViewX_FuJia_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridViewX_FuJia.CurrentCellChanged
        UpdateButtonState_FuJia()
    End Sub
    Private Sub DataGridViewX_MianJi_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridViewX_MianJi.CurrentCellChanged
        UpdateButtonState_MianJi()
    End Sub
    Private Sub DataGridViewX_KaiDanBeiZhu_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridViewX_KaiDanBeiZhu.CurrentCellChanged
        UpdateButtonState_KaiDan()
    End Sub
    Private Sub DataGridViewX_ZZGG_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridViewX_ZZGG.CurrentCellChanged
        UpdateButtonState_ZZGG()
    End Sub
    Private Sub DataGridViewX_KJSJ_CurrentCellChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DataGridViewX_KJSJ.CurrentCellChanged
        UpdateButtonState_KJSJ()
    End Sub

#End Region

End Class
