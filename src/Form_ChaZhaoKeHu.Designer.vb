<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_ChaZhaoKeHu
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewX_JG As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents ButtonX_Select As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Close As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxEx_FS As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX_JG As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_GJZ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheckBoxX_XianShi As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ButtonX_Help As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX_YWY As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxEx_YWY As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
