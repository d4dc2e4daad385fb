<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_KZZB
    Inherits DevComponents.DotNetBar.Office2007Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewQJZ1 As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem2 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents ComboBoxExA As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents TextBoxX_Name As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_JR As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DateTimeInput_KZ As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents TextBoxX_BZ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItemA As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_ADDKZLB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer3 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem6 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItemB As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem7 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItemC As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem8 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer5 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem9 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItemD As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ItemContainer6 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem11 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItemE As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ItemContainer7 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem_ADD As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_EDIT As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_DEL As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar3 As DevComponents.DotNetBar.Bar
    Friend WithEvents DateTimeInput01 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents DateTimeInput02 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelItem13 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_LB As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem14 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_Date As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ItemContainer_Date As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem15 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem01 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem16 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem02 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_ShuaXin As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_PMX As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Excel As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar_DaoHang As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem_S As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Y As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_X As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_W As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX_DangQian As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxEx_YeHao As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelX_ZongYeShu As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX_MeiYe As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxEx_MeiYe As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelX_MeiYe2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxX_FenYe As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents LabelItem10 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX_count As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem12 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_ZJR As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CheckBoxItemA As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItemB As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LeiBei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MingCheng As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JinEr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeiZhu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CZY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateB As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
