<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_YYTJ
    Inherits DevComponents.DotNetBar.PanelX

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Bar_01 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem8 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_TJFS As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents DataGridViewQJZ_TJ As DataGridViewQJZ
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem_Excel As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents PreviewControl1 As FastReport.Preview.PreviewControl
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem_Print As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_TJ As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_TJTB As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer_YearMonth As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem10 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_Year1 As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_Month1 As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem_Month1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_Year2 As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem7 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_Month2 As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem_Month2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer_Day As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem11 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_date1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem12 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_date2 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents DateTimeInput1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents DateTimeInput2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents ButtonItem_OK As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem14 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_KHSJA As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_TBPX As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents Bar3 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_TJJD As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_TBLX As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents Bar_00 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_FenLei As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ItemContainer_KH1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem_XZKH As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem6 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItemKHA As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer_KH2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem13 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItemKHB As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem16 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItemKHC As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_HFKH As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DateX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YSK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XJ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonItem_print2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_ZT1 As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ComboBoxItem_ZT2 As DevComponents.DotNetBar.ComboBoxItem
End Class
