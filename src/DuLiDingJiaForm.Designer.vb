<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DuLiDingJiaForm
    Inherits DevComponents.DotNetBar.Office2007Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents CheckBoxX_MJ As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX_GG As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewX_ShuMa As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents TabItem_ShuMa As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents DataGridViewX_ZhiZuo As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents TabItem_ZhiZuo As DevComponents.DotNetBar.TabItem
    Friend WithEvents ButtonX_ShuMa_YingYong As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_ShuMa As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX_Close As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LinkLabel_QuXiao As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_QuanXuan As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonX_ShuMa_QuXiao As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_ZhiZuo_QuXiao As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LinkLabel_QuXiao2 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_QuanXuan2 As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonX_ZhiZuo_YingYong As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_ZhiZuo As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ShuMa_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BOOL As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ShuMa_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sf_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AT_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MT_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MUAU_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PI_price As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonX_Help As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents ButtonX_LingShou_QuXiao As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LinkLabel_QuXiao3 As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_QuanXuan3 As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonX_LingShou_YingYong As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_LingShou As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewX_LingShou As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents TabItem_LingShou As DevComponents.DotNetBar.TabItem
    Friend WithEvents LingShou_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BOOL3 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents LingShou_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B_name3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_name3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sf_name3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MUAU_name3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_price3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PI_price3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonX_Excel3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Excel2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Excel1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ZhiZuo_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BOOL2 As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ZhiZuo_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B_name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sf_name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MUAU_name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents P_price2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PI_price2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonX_Input As DevComponents.DotNetBar.ButtonX
End Class
