<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_XFJL
    Inherits DevComponents.DotNetBar.PanelX

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

#Region "操作栏"
    Friend WithEvents Bar_02 As DevComponents.DotNetBar.Bar
    Friend WithEvents DataGridViewX_XiaoFeiBiao As DataGridViewQJZ
#End Region

#Region "操作栏 消费记录"
    Friend WithEvents Bar_01 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem_ChaZhao As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DateTimeInput_01 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents DateTimeInput_02 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents ComboBoxItem_XianShi As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ItemContainer_Date As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem6 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_date1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem7 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_date2 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_ShuaXin As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar_03 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem11 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_ShiDuanXF As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem14 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_CuPageXF As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer_KH As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_KHMC As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem8 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_JinEr As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem10 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_CZ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_FZR As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_LeiXing As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_Print As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Excel As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar_DaoHang As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem_XFJL_S As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_XFJL_Y As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_XFJL_X As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_XFJL_W As DevComponents.DotNetBar.ButtonItem

    Friend WithEvents LabelX_XFJL_DangQian As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_XFJL_YeHao As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelX_XFJL_ZongYeShu As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX_XFJL_MeiYe As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_XFJL_MeiYe As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelX_XFJL_MeiYe2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItem_XFJL_FenYe As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents LabelItem9 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_XFJL_count As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem17 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem12 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_CuPageYC As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem19 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_CuPageTK As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem15 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem20 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_ShiDuanYC As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem24 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_ShiDuanTK As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem13 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_CuPageFK As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem16 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_ShiDuanFK As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_QBYE As DevComponents.DotNetBar.ButtonItem

    Friend WithEvents ButtonItem_QL As DevComponents.DotNetBar.ButtonItem
#End Region
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AP_operator As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AP_time As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents OLD_balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AP_in As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AP_out As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AP_balance As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AP_type As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BSA_number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AP_remarks As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
