<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class UserControl_FH
    Inherits DevComponents.DotNetBar.PanelX

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewX_QingDan As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents Bar_SK As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonX_QuJian As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ItemContainer_SK As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents Bar_C As DevComponents.DotNetBar.Bar
    Friend WithEvents Bar_B As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_KH03 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar_A As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_KH02 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar4 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_KH01 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_KDR As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar_01 As DevComponents.DotNetBar.Bar
    Friend WithEvents TextBoxX_DanHao As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_DanHao As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_ChaZhaoDanJu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_XuanZeDanJu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_KH00 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_WL As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TextBoxX_YX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_LY As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem6 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_YX As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_LY As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_YuLan As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TextBoxX_WL As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ControlContainerItem_WL As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents CheckBoxItem_YJ As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents LabelItem_KH04 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_YJ As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ControlContainerItem_FH As DevComponents.DotNetBar.ControlContainerItem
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
    Friend WithEvents CheckBoxItem_BHQD As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DataGridViewX_DQJDJ As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem_DQJ_01 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_DQJ_02 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_number As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
