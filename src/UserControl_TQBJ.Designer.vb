<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_TQBJ
    Inherits DevComponents.DotNetBar.PanelX

    Private components As System.ComponentModel.IContainer

    Friend WithEvents Bar_01 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_FenLei As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem8 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_TJNR As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ComboBoxItem_Year1 As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_Month1 As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem_Month1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_Year2 As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem7 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_Month2 As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem_Month2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_date1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem_date2 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_OK As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DataGridViewQJZ_TJ As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents Bar3 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_TJJD As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_TJ As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_Excel As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_TJTB As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_TBLX As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ButtonItem_Print As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem6 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_TJFS As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents PreviewControl1 As FastReport.Preview.PreviewControl
    Friend WithEvents ItemContainer_Date1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer_Date2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem12 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents DateX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TimeB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonItem_print2 As DevComponents.DotNetBar.ButtonItem
End Class
