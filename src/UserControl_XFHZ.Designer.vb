<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_XFHZ
    Inherits DevComponents.DotNetBar.PanelX

    'UserControl  覆盖 Dispose 以清理组件列表。
    <System.Diagnostics.DebuggerStepThrough()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (Me.components Is Nothing) Then
                Me.components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Bar_01 As DevComponents.DotNetBar.Bar
    Friend WithEvents DateTimeInput1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents DateTimeInput2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents ItemContainer_Day As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem11 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_date1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem12 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_date2 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_KHSJA As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_OK As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents DataGridViewQJZ_TJ As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents Bar3 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_TJJD As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_TJ As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_Excel As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_HZTB As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_TBNR As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ButtonItem_Print As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PreviewControl1 As FastReport.Preview.PreviewControl
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents XH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KHMC As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YSK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QK As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XJ As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonItem_print2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar4 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_HJ As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_ZT1 As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ComboBoxItem_ZT2 As DevComponents.DotNetBar.ComboBoxItem

End Class
