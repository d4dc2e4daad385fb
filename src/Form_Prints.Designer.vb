<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_Prints
	Inherits DevComponents.DotNetBar.Office2007Form

	'Form 重写 Dispose，以清理组件列表。
	<System.Diagnostics.DebuggerNonUserCode()> _
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing AndAlso components IsNot Nothing Then
			components.Dispose()
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Windows 窗体设计器所必需
	Private components As System.ComponentModel.IContainer

	Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
	Friend WithEvents ButtonItemP As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DataGridViewX1 As PSBillingTrial.DataGridViewQJZ
	Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
	Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
	Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
	Friend WithEvents ButtonItem_QX1 As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents ButtonItem_QX2 As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents Bar3 As DevComponents.DotNetBar.Bar
	Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
	Friend WithEvents ButtonItem_XZ As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents ButtonItem_Close As DevComponents.DotNetBar.ButtonItem
	Friend WithEvents PreviewControl1 As FastReport.Preview.PreviewControl
	Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter
	Friend WithEvents Bar4 As DevComponents.DotNetBar.Bar
	Friend WithEvents DJMC As DevComponents.DotNetBar.LabelItem
	Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
	Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
	Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents Bool As System.Windows.Forms.DataGridViewCheckBoxColumn
	Friend WithEvents BSA_number As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
	Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
