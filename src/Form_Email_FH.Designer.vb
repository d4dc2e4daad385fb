<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Email_FH
    Inherits DevComponents.DotNetBar.Office2007Form
    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_Email As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_LiuYan As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxEx_LM As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents TextBoxX_WuLiu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX_YL As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_FS As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_GB As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CheckBoxItem_BHQD As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
