Imports DevComponents.DotNetBar

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_WeiQuJianDanJu
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewX_DanJuLeiBiao As DataGridViewQJZ
    Friend WithEvents ButtonItem_XuanZeKeHu As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem_HuiFu As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX1 As LabelX
    Friend WithEvents ComboBoxItem_XianShi As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelItem_KHMC As LabelX
    Friend WithEvents ButtonX_Select As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Close As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Help As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XZ As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents C_number As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QJ_Check As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BSA_man As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
