<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_EDZD
    Inherits DevComponents.DotNetBar.Office2007Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents TextBoxX_E As DevComponents.DotNetBar.Controls.TextBoxX

    Friend WithEvents ButtonItem_Email As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_Close As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_Info As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_FSInfo As DevComponents.DotNetBar.LabelItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents BarA As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem

    Friend WithEvents CheckBoxItem_XX1 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX2 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX3 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX4 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TextBoxItem_BT As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
End Class
