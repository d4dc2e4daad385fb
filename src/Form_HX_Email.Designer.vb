<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_HX_Email
    Inherits DevComponents.DotNetBar.Office2007Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents TextBoxX_E As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonItem_Email As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_Close As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents BarA As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TextBoxItem_BT As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItem_XX1 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX2 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX3 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents BarB As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItem_QD1 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD2 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD3 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD4 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD5 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD6 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD7 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_FSInfo As DevComponents.DotNetBar.LabelItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents CheckBoxItem_XX4 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX5 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX6 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX7 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
End Class
