<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class LoginForm
    Inherits DevComponents.DotNetBar.Office2007Form

    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxEx1 As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelXB As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelXA As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelXDefPas As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

End Class
