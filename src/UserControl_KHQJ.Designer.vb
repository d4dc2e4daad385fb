<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_KHQJ
    Inherits DevComponents.DotNetBar.PanelX

    'UserControl 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Bar_01 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_DanHao As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents TextBoxX_DanHao As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DataGridViewX_QingDan As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents ButtonItem_ChaZhaoDanJu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar4 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_KH01 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar_C As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_KH04 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar_SK As DevComponents.DotNetBar.Bar
    Friend WithEvents TextBoxX_ShouXian As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX_QuJian As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelItem_A1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_ShouXian As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem_A2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_A3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_A4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_QuJian As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ItemContainer_SK As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents Bar_A As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_KH02 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar_B As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_KH03 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem13 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_JSFS As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem_KH05 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_XuanZeDanJu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_KH00 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_KDR As DevComponents.DotNetBar.LabelItem
    Friend WithEvents QD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_LeiBie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_MingCheng As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_GuiGe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_ChangDu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_KuanDu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_ShuLiang As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_MianJi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_DanWei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_FuJia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_CaiLiao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_DanJia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_JinEr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_ShuoMing As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_WL As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents DataGridViewX_DQJDJ As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem_DQJ_01 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_DQJ_02 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_number As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
