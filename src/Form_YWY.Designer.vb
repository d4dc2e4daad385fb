Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_YWY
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

    Friend WithEvents DataGridViewQJZ1 As DataGridViewQJZ
    Friend WithEvents ButtonX_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents TextBoxX_MingCheng As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX1_Tel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BM_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BM_tel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BM_man As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BM_timeA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BM_timeB As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
