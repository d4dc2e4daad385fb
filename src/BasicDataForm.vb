' Loads six stored option values into the form's checkboxes and integer inputs. Whenever any of
' them changes, it writes all six back to ZD and calls ZD.Save. It also keeps each list's edit and
' delete buttons in step with that list's current row. The Load handler raises the ShowingOptions
' flag around its assignments, because each assignment fires a change event that runs
' UpdateOptions. Every grid's CurrentCellChanged handler funnels into the one shared
' UpdateButtonState, passing that grid and its own two buttons.
Imports DevComponents.DotNetBar

Public Class BasicDataForm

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
        ' No save step is needed on closing, since UpdateOptions has already written and saved the
        ' options after each change.
        Me.Close()
    End Sub
    ''' <summary>
    ''' This and the two handlers below just call UpdateOptions, so any option control can be wired to
    ''' any of them.
    ''' </summary>
    Private Sub Option_Changed1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX_ZZ.CheckedChanged, CheckBoxX_SM.CheckedChanged, CheckBoxX_LS.CheckedChanged
        UpdateOptions()
    End Sub
    Private Sub Option_Changed2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntegerInput_A.ValueChanged, IntegerInput_B.ValueChanged
        UpdateOptions()
    End Sub
    Private Sub Option_Changed3(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles IntegerInput_C.ValueChanged
        UpdateOptions()
    End Sub
    ''' <summary>
    ''' CurrentCellChanged also fires when the current cell is cleared, so the buttons turn off when
    ''' the list loses its current row; the handlers below do the same for the other lists.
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

    ''' <summary>True while the form shows the saved options, so that UpdateOptions doesn't save half of them.</summary>
    Dim ShowingOptions As Boolean

    Private Sub BasicDataForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Without the flag, setting CheckBoxX_ZZ would run UpdateOptions while SM, LS, A, B and C
        ' still hold their designer values, and those values would be saved over the stored ones
        ' before they were shown.
        ShowingOptions = True
        Me.CheckBoxX_ZZ.Checked = ZD.XuanXiang_ZZ
        Me.CheckBoxX_SM.Checked = ZD.XuanXiang_SM
        Me.CheckBoxX_LS.Checked = ZD.XuanXiang_LS
        Me.IntegerInput_A.Value = ZD.XuanXiang_A
        Me.IntegerInput_B.Value = ZD.XuanXiang_B
        Me.IntegerInput_C.Value = ZD.XuanXiang_C
        ' Cleared only after the last control is set, so that the next change the user makes saves
        ' all six values.
        ShowingOptions = False
    End Sub

    ''' <summary>Keeps the option controls' values in the settings file.</summary>
    Private Sub UpdateOptions()
        ' Past this check, every change writes all six values, not just the one that changed; for
        ' example, changing A from 3 to 4 also rewrites the other five unchanged values.
        If ShowingOptions Then Return
        ZD.XuanXiang_ZZ = Me.CheckBoxX_ZZ.Checked
        ZD.XuanXiang_SM = Me.CheckBoxX_SM.Checked
        ZD.XuanXiang_LS = Me.CheckBoxX_LS.Checked
        ZD.XuanXiang_A = Me.IntegerInput_A.Value
        ZD.XuanXiang_B = Me.IntegerInput_B.Value
        ZD.XuanXiang_C = Me.IntegerInput_C.Value
        ' Save runs once per change event, so stepping an integer input through several values
        ' saves once for each value.
        ZD.Save()
    End Sub

    ''' <summary>A list's edit and delete buttons are on only while a real row, not the new row, is current.</summary>
    Private Sub UpdateButtonState(ByVal grid As DataGridView, ByVal edit As ButtonX, ByVal del As ButtonX)
        ' AndAlso stops before reading IsNewRow when CurrentRow is Nothing, as it is for an empty
        ' grid or one with no current cell; both buttons are then disabled.
        Dim real As Boolean = grid.CurrentRow IsNot Nothing AndAlso Not grid.CurrentRow.IsNewRow
        edit.Enabled = real
        del.Enabled = real
    End Sub
    Private Sub UpdateButtonState_WuLiu()
        ' Each wrapper pairs one grid with its own edit and delete buttons, so supporting another
        ' list needs both a wrapper and a CurrentCellChanged handler that calls it.
        UpdateButtonState(DataGridViewX_WuLiu, ButtonX_WuLiu_Edit, ButtonX_WuLiu_Del)
    End Sub
    Private Sub UpdateButtonState_CaiLiao()
        UpdateButtonState(DataGridViewX_CaiLiao, ButtonX_CaiLiao_Edit, ButtonX_CaiLiao_Del)
    End Sub
    Private Sub UpdateButtonState_JiLiang()
        UpdateButtonState(DataGridViewX_Jiliang, ButtonX_JiLiang_Edit, ButtonX_JiLiang_Del)
    End Sub
    Private Sub UpdateButtonState_YeWu()
        UpdateButtonState(DataGridViewX_YeWu, ButtonX_YeWu_Edit, ButtonX_YeWu_Del)
    End Sub
    Private Sub UpdateButtonState_FuJia()
        UpdateButtonState(DataGridViewX_FuJia, ButtonX_FuJia_Edit, ButtonX_FuJia_Del)
    End Sub
    Private Sub UpdateButtonState_MianJi()
        UpdateButtonState(DataGridViewX_MianJi, ButtonX_MianJi_Edit, ButtonX_MianJi_Del)
    End Sub
    Private Sub UpdateButtonState_KaiDan()
        UpdateButtonState(DataGridViewX_KaiDanBeiZhu, ButtonX_ChongZhi_Edit, ButtonX_ChongZhi_Del)
    End Sub
    Private Sub UpdateButtonState_ZZGG()
        UpdateButtonState(DataGridViewX_ZZGG, ButtonX_ZhiZuoGuiGe_Edit, ButtonX_ZhiZuoGuiGe_Del)
    End Sub
    Private Sub UpdateButtonState_KJSJ()
        UpdateButtonState(DataGridViewX_KJSJ, ButtonX_KJSJ_Edit, ButtonX_KJSJ_Del)
    End Sub

End Class
