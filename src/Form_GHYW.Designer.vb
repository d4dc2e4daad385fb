<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_GHYW
    Inherits DevComponents.DotNetBar.Office2007Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewX_YeWu As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents ButtonX_Select As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Close As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CheckBoxX1 As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LeiBie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MingCheng As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GuiGe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FuJia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaiLiao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DanWei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DanJia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DanDuDingJia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeiZhu As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
