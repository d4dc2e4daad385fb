<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_WJJ
    Inherits DevComponents.DotNetBar.Office2007Form
    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.SplitContainer1 = New System.Windows.Forms.SplitContainer()
        Me.QjzTreeExplorerX = New PSBillingTrial.QJZTreeExplorer()
        Me.QjzListViewX = New PSBillingTrial.QJZListView()
        Me.SplitContainer1.Panel1.SuspendLayout()
        Me.SplitContainer1.Panel2.SuspendLayout()
        Me.SplitContainer1.SuspendLayout()
        Me.SuspendLayout()
        '
        'SplitContainer1
        '
        Me.SplitContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainer1.Location = New System.Drawing.Point(0, 0)
        Me.SplitContainer1.Name = "SplitContainer1"
        '
        'SplitContainer1.Panel1
        '
        Me.SplitContainer1.Panel1.Controls.Add(Me.QjzTreeExplorerX)
        '
        'SplitContainer1.Panel2
        '
        Me.SplitContainer1.Panel2.Controls.Add(Me.QjzListViewX)
        Me.SplitContainer1.Size = New System.Drawing.Size(900, 560)
        Me.SplitContainer1.SplitterDistance = 260
        Me.SplitContainer1.TabIndex = 0
        '
        'QjzTreeExplorerX
        '
        Me.QjzTreeExplorerX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QjzTreeExplorerX.Location = New System.Drawing.Point(0, 0)
        Me.QjzTreeExplorerX.Name = "QjzTreeExplorerX"
        Me.QjzTreeExplorerX.Size = New System.Drawing.Size(260, 560)
        Me.QjzTreeExplorerX.TabIndex = 0
        '
        'QjzListViewX
        '
        Me.QjzListViewX.Columns.Add("文件名", 260)
        Me.QjzListViewX.Columns.Add("大小", 100)
        Me.QjzListViewX.Columns.Add("修改时间", 160)
        Me.QjzListViewX.Dock = System.Windows.Forms.DockStyle.Fill
        Me.QjzListViewX.FullRowSelect = True
        Me.QjzListViewX.Location = New System.Drawing.Point(0, 0)
        Me.QjzListViewX.Name = "QjzListViewX"
        Me.QjzListViewX.Size = New System.Drawing.Size(636, 560)
        Me.QjzListViewX.TabIndex = 0
        Me.QjzListViewX.View = System.Windows.Forms.View.Details
        '
        'Form_WJJ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 560)
        Me.Controls.Add(Me.SplitContainer1)
        Me.Name = "Form_WJJ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "文件夹"
        Me.SplitContainer1.Panel1.ResumeLayout(False)
        Me.SplitContainer1.Panel2.ResumeLayout(False)
        Me.SplitContainer1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewX_QingDan As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents SplitContainer1 As System.Windows.Forms.SplitContainer
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem_GHYW As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_YW As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar3 As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem_QuanXuan As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Return As DevComponents.DotNetBar.ButtonX
    Friend WithEvents QjzTreeExplorerX As PSBillingTrial.QJZTreeExplorer
    Friend WithEvents LabelItem_Path As DevComponents.DotNetBar.LabelItem
    Friend WithEvents QjzListViewX As PSBillingTrial.QJZListView
    Friend WithEvents Worker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ImageListX As System.Windows.Forms.ImageList
    Friend WithEvents LabelItem_FileNumber As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_ImageSize As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItemA As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItemB As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItemC As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItemD As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItemE As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem6 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_LY As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItemF As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_DEL As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_QingKong As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem2 As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem1 As DevComponents.DotNetBar.TabItem
    Friend WithEvents ButtonX_SaoMiao As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LinkLabel_LiuLan As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBoxX_Path As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonItem_ADD As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_ZJE As DevComponents.DotNetBar.LabelItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Worker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents Bar4 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_Path As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem_LiuLan As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem_SM As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem_SL As DevComponents.DotNetBar.LabelItem
    Friend WithEvents RichTextBox1 As System.Windows.Forms.RichTextBox
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonItem_GNCS As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents CheckBoxItem_HB As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_JL As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ButtonItem_SMCS As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer3 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer6 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ComboBoxItem_TH2 As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ItemContainer5 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ComboBoxItem_TH1 As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents CheckBoxItem_TH1 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_TH2 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents CheckBoxItem_JL1 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_JL2 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_JL3 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer7 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem_ADDKH As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CheckBoxItem_SLT As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents Worker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents ButtonItemList01 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemList02 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemDataGrid01 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemDataGrid02 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CheckBoxItem_ZiWenJianJia As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer10 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents CheckBoxItemAutoXC As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents SliderItemAutoXC As DevComponents.DotNetBar.SliderItem
    Friend WithEvents LabelItemAutoXC As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItemDELJL As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer11 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem11 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents CheckBoxItemAutoSM As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer12 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem7 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItemAutoSM_A As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer13 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItemAutoSM_A As DevComponents.DotNetBar.LabelItem
    Friend WithEvents SliderItemAutoSM As DevComponents.DotNetBar.SliderItem
    Friend WithEvents ItemContainer14 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem9 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItemAutoSM_B As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer8 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem10 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItemAutoXC_A As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer9 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem12 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItemAutoXC_B As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer16 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem13 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents QD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_LeiBie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_MingCheng As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_GuiGe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_ChangDu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_KuanDu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_ShuLiang As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_MianJi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_DanWei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_FuJia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_CaiLiao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_DanJia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_JinEr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_ShuoMing As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_ShuoMing1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ItemContainer15 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem8 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItemAutoXC_C As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxXSLT As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ItemContainer17 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents CheckBoxItemAutoDP As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer18 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItemAutoDP As DevComponents.DotNetBar.LabelItem
    Friend WithEvents SliderItemAutoDP As DevComponents.DotNetBar.SliderItem
    Friend WithEvents ItemContainer19 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem14 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItemAutoDP_A As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer20 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem15 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItemAutoDP_B As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer21 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem16 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItemAutoDP_C As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer22 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem17 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItemAutoDP_D As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ButtonItem_ADD1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_ADD2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemTJDP1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemTJDP2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemTJDP3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemTree01 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemTree02 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemTree03 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemTree04 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer23 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem18 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItemAutoXC_D As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ItemContainer24 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem19 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItemAutoDP_E As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents LabelItem_MJ As DevComponents.DotNetBar.LabelItem
End Class
