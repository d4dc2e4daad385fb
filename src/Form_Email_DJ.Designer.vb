<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Email_DJ
    Inherits DevComponents.DotNetBar.Office2007Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_Info As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BarB As DevComponents.DotNetBar.Bar
    Friend WithEvents TextBoxX_E As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_Email As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItem_QD1 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD2 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD3 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD4 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD5 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD6 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD7 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD8 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD9 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD10 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD11 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD12 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD13 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD14 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents BarA As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItem_XX1 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX2 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX3 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX4 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX5 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX6 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX7 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX8 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX9 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_FSInfo As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_Close As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CheckBoxItem_XX10 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX11 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents BarC As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TextBoxItem_BT As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ButtonItem_BT As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItem_XX12 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX13 As DevComponents.DotNetBar.CheckBoxItem
End Class
