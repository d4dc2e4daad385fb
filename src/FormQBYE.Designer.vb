Imports DevComponents.DotNetBar
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormQBYE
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

    Friend WithEvents DataGridViewX_QBYE As DataGridViewQJZ
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KHname As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZJF As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KHman As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AP_balance As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
