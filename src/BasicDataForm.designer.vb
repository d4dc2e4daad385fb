<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BasicDataForm
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_YW As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel6 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_WL As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel5 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_MJ As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_JL As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_CL As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_JG As DevComponents.DotNetBar.TabItem
    Friend WithEvents ButtonX_Close As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CheckBoxX_ZZ As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX_SM As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewX_YeWu As DataGridViewQJZ
    Friend WithEvents ButtonX_YeWu_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_YeWu_ADD As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_YeWu_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_YeWu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_YeWu_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DataGridViewX_FuJia As DataGridViewQJZ
    Friend WithEvents ButtonX_FuJia_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_FuJia_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_FuJia_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_FuJia_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_FuJia As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DataGridViewX_CaiLiao As DataGridViewQJZ
    Friend WithEvents ButtonX_CaiLiao_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_CaiLiao_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_CaiLiao_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_CaiLiao_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_CaiLiao As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DataGridViewX_Jiliang As DataGridViewQJZ
    Friend WithEvents ButtonX_JiLiang_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_JiLiang_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_JiLiang_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_JiLiang_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_JiLiang As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DataGridViewX_MianJi As DataGridViewQJZ
    Friend WithEvents ButtonX_CYCC_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_MianJi_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_MianJi_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_MianJi_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_MingCheng As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DataGridViewX_WuLiu As DataGridViewQJZ
    Friend WithEvents ButtonX_WuLiu_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_WuLiu_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_WuLiu_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_WuLiu_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_WuLiu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents WuLiu_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WuLiu_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LM_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaiLiao_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaiLiao_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MT_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JiLiang_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JiLiang_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MU_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FuJia_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FuJia_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AT_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControlPanel7 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_BZ As DevComponents.DotNetBar.TabItem
    Friend WithEvents TextBoxX_CD As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_KD As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MianJi_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MianJi_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AU_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AU_CD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AU_KD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewX_KaiDanBeiZhu As DataGridViewQJZ
    Friend WithEvents ButtonX_KaiDan_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_ChongZhi_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_ChongZhi_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_ChongZhi_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_ChongZhi As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CZ_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CZ_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RR_Remarks As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControlPanel9 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_ZZGG As DevComponents.DotNetBar.TabItem
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewX_ZZGG As DataGridViewQJZ
    Friend WithEvents ButtonX_ZhiZuoGuiGe_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_ZhiZuoGuiGe_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_ZhiZuoGuiGe_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_ZhiZuoGuiGe_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_ZhiZuoGuiGe As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ZZGG_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZZGG_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sf_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YeWu_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YeWu_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControlPanel10 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewX_KJSJ As DataGridViewQJZ
    Friend WithEvents ButtonX_KJSJ_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_KJSJ_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_KJSJ_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_KJSJ_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_KJSJ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabItem_QT As DevComponents.DotNetBar.TabItem
    Friend WithEvents IntegerInput_C As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInput_B As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInput_A As DevComponents.Editors.IntegerInput
    Friend WithEvents SJ_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJ_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJ_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJ_Day As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJ_Hour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJ_Minute As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonX_Help As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CheckBoxX_LS As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
