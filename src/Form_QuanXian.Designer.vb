<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_QuanXian
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents DataGridViewQJZ1 As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents TreeView1 As System.Windows.Forms.TreeView
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX_QX As DevComponents.DotNetBar.LabelX
    Friend WithEvents LinkLabel_ADD As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_DEL As System.Windows.Forms.LinkLabel
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX_MM1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX_MM2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_name1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_name2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_Tel As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_MM1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_MM2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CheckBoxX_ChongZhiMiMa As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Name2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Tel As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Date1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Date2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonX_APP As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Help As DevComponents.DotNetBar.ButtonX
End Class
