<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Emails
    Inherits DevComponents.DotNetBar.Office2007Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItemE As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Close As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DataGridViewX1 As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents Bar3 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_QX1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_QX2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bool As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents BSA_number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Email As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YingShou As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YiShou As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QianKuan As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelItem_Info As DevComponents.DotNetBar.LabelItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents CheckBoxItem_HB As DevComponents.DotNetBar.CheckBoxItem
End Class
