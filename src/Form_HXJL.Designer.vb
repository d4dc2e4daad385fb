<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_HXJL
    Inherits DevComponents.DotNetBar.Office2007Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents DataGridViewX_HXD As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents DataGridViewX_JSD As DevComponents.DotNetBar.Controls.DataGridViewX
    Friend WithEvents ButtonItem_Print As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_DEL As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_DZDJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents Bar3 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItemKHMC As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItemKHID As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItemFZR As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HXRQ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HXFS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HXQQK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HXJE As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HXHQK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HXDH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JSD_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BSA_number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BSA_date1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JSFS As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YingShou As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YiShou As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BCHX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HXHQ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonItemXZ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItemLJ As DevComponents.DotNetBar.LabelItem
End Class
