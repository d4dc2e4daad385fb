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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Bar_01 = New DevComponents.DotNetBar.Bar()
        Me.ControlContainerItem_date1 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.DateTimeInput1 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.ControlContainerItem_date2 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.DateTimeInput2 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.ButtonItem_print2 = New DevComponents.DotNetBar.ButtonItem()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.DataGridViewQJZ_TJ = New PSBillingTrial.DataGridViewQJZ()
        Me.PanelEx1.SuspendLayout()
        CType(Me.DataGridViewQJZ_TJ, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bar_01
        '
        Me.Bar_01.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar_01.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ControlContainerItem_date1, Me.ControlContainerItem_date2, Me.ButtonItem_print2})
        Me.Bar_01.Location = New System.Drawing.Point(0, 0)
        Me.Bar_01.Name = "Bar_01"
        Me.Bar_01.Size = New System.Drawing.Size(800, 28)
        Me.Bar_01.TabIndex = 0
        Me.Bar_01.Text = "查询"
        '
        'ControlContainerItem_date1
        '
        Me.ControlContainerItem_date1.Control = Me.DateTimeInput1
        Me.ControlContainerItem_date1.Name = "ControlContainerItem_date1"
        '
        'DateTimeInput1
        '
        Me.DateTimeInput1.Location = New System.Drawing.Point(0, 0)
        Me.DateTimeInput1.Name = "DateTimeInput1"
        Me.DateTimeInput1.Size = New System.Drawing.Size(120, 21)
        Me.DateTimeInput1.TabIndex = 1
        '
        'ControlContainerItem_date2
        '
        Me.ControlContainerItem_date2.Control = Me.DateTimeInput2
        Me.ControlContainerItem_date2.Name = "ControlContainerItem_date2"
        '
        'DateTimeInput2
        '
        Me.DateTimeInput2.Location = New System.Drawing.Point(0, 0)
        Me.DateTimeInput2.Name = "DateTimeInput2"
        Me.DateTimeInput2.Size = New System.Drawing.Size(120, 21)
        Me.DateTimeInput2.TabIndex = 2
        '
        'ButtonItem_print2
        '
        Me.ButtonItem_print2.Name = "ButtonItem_print2"
        Me.ButtonItem_print2.Text = "打印"
        '
        'PanelEx1
        '
        Me.PanelEx1.Controls.Add(Me.DataGridViewQJZ_TJ)
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelEx1.Location = New System.Drawing.Point(0, 28)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(800, 472)
        Me.PanelEx1.TabIndex = 1
        '
        'DataGridViewQJZ_TJ
        '
        Me.DataGridViewQJZ_TJ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewQJZ_TJ.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewQJZ_TJ.Name = "DataGridViewQJZ_TJ"
        Me.DataGridViewQJZ_TJ.Size = New System.Drawing.Size(800, 472)
        Me.DataGridViewQJZ_TJ.TabIndex = 0
        '
        'UserControl_XFHZ
        '
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.Bar_01)
        Me.Name = "UserControl_XFHZ"
        Me.Size = New System.Drawing.Size(800, 500)
        Me.Text = "消费汇总"
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.DataGridViewQJZ_TJ, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub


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
