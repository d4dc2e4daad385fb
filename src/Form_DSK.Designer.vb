Imports DevComponents.Editors.DateTimeAdv
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_DSK
    Inherits DevComponents.DotNetBar.Office2007Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Bar2 = New DevComponents.DotNetBar.Bar()
        Me.LabelItem7 = New DevComponents.DotNetBar.LabelItem()
        Me.ControlContainerItemC = New DevComponents.DotNetBar.ControlContainerItem()
        Me.TextBoxX_JR = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonItem_EDIT = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_ShuaXin = New DevComponents.DotNetBar.ButtonItem()
        Me.Bar_DaoHang = New DevComponents.DotNetBar.Bar()
        Me.LabelX_ZongYeShu = New DevComponents.DotNetBar.LabelItem()
        Me.LabelX_DangQian = New DevComponents.DotNetBar.LabelItem()
        Me.ComboBoxEx_YeHao = New DevComponents.DotNetBar.ComboBoxItem()
        Me.LabelX_count = New DevComponents.DotNetBar.LabelItem()
        Me.CheckBoxX_FenYe = New DevComponents.DotNetBar.CheckBoxItem()
        Me.CheckBoxItem_PL = New DevComponents.DotNetBar.CheckBoxItem()
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer()
        Me.CheckBoxItem_ZT = New DevComponents.DotNetBar.CheckBoxItem()
        Me.DataGridViewQJZ1 = New PSBillingTrial.DataGridViewQJZ()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DSDH = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JinEr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Date1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeiZhu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZhuangTai = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.Date2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CZY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Date3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridViewQJZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Bar2
        '
        Me.Bar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem7, Me.ControlContainerItemC, Me.ButtonItem_EDIT, Me.ButtonItem_ShuaXin})
        Me.Bar2.Location = New System.Drawing.Point(0, 0)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(800, 27)
        Me.Bar2.TabIndex = 0
        Me.Bar2.Text = "Bar2"
        '
        'LabelItem7
        '
        Me.LabelItem7.Name = "LabelItem7"
        Me.LabelItem7.Text = "金额："
        '
        'ControlContainerItemC
        '
        Me.ControlContainerItemC.AllowItemResize = False
        Me.ControlContainerItemC.Control = Me.TextBoxX_JR
        Me.ControlContainerItemC.Name = "ControlContainerItemC"
        '
        'TextBoxX_JR
        '
        Me.TextBoxX_JR.Location = New System.Drawing.Point(0, 0)
        Me.TextBoxX_JR.Name = "TextBoxX_JR"
        Me.TextBoxX_JR.Size = New System.Drawing.Size(120, 21)
        Me.TextBoxX_JR.TabIndex = 0
        '
        'ButtonItem_EDIT
        '
        Me.ButtonItem_EDIT.Name = "ButtonItem_EDIT"
        Me.ButtonItem_EDIT.Text = "修改"
        '
        'ButtonItem_ShuaXin
        '
        Me.ButtonItem_ShuaXin.Name = "ButtonItem_ShuaXin"
        Me.ButtonItem_ShuaXin.Text = "刷新"
        '
        'Bar_DaoHang
        '
        Me.Bar_DaoHang.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar_DaoHang.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelX_ZongYeShu, Me.LabelX_DangQian, Me.ComboBoxEx_YeHao, Me.LabelX_count, Me.CheckBoxX_FenYe, Me.CheckBoxItem_PL, Me.ItemContainer1})
        Me.Bar_DaoHang.Location = New System.Drawing.Point(0, 473)
        Me.Bar_DaoHang.Name = "Bar_DaoHang"
        Me.Bar_DaoHang.Size = New System.Drawing.Size(800, 27)
        Me.Bar_DaoHang.TabIndex = 2
        Me.Bar_DaoHang.Text = "Bar_DaoHang"
        '
        'LabelX_ZongYeShu
        '
        Me.LabelX_ZongYeShu.Name = "LabelX_ZongYeShu"
        Me.LabelX_ZongYeShu.Text = "总页数："
        '
        'LabelX_DangQian
        '
        Me.LabelX_DangQian.Name = "LabelX_DangQian"
        Me.LabelX_DangQian.Text = "当前页："
        '
        'ComboBoxEx_YeHao
        '
        Me.ComboBoxEx_YeHao.ComboWidth = 60
        Me.ComboBoxEx_YeHao.Name = "ComboBoxEx_YeHao"
        '
        'LabelX_count
        '
        Me.LabelX_count.Name = "LabelX_count"
        Me.LabelX_count.Text = "当前页累计："
        '
        'CheckBoxX_FenYe
        '
        Me.CheckBoxX_FenYe.Name = "CheckBoxX_FenYe"
        Me.CheckBoxX_FenYe.Text = "分页"
        '
        'CheckBoxItem_PL
        '
        Me.CheckBoxItem_PL.Name = "CheckBoxItem_PL"
        Me.CheckBoxItem_PL.Text = "批量录入"
        '
        'ItemContainer1
        '
        Me.ItemContainer1.Name = "ItemContainer1"
        Me.ItemContainer1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBoxItem_ZT})
        '
        'CheckBoxItem_ZT
        '
        Me.CheckBoxItem_ZT.Name = "CheckBoxItem_ZT"
        Me.CheckBoxItem_ZT.Text = "状态"
        '
        'DataGridViewQJZ1
        '
        Me.DataGridViewQJZ1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.XuHao, Me.DSDH, Me.JinEr, Me.Date1, Me.BeiZhu, Me.ZhuangTai, Me.Date2, Me.CZY, Me.Date3})
        Me.DataGridViewQJZ1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewQJZ1.Location = New System.Drawing.Point(0, 27)
        Me.DataGridViewQJZ1.Name = "DataGridViewQJZ1"
        Me.DataGridViewQJZ1.Size = New System.Drawing.Size(800, 446)
        Me.DataGridViewQJZ1.TabIndex = 1
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "编号"
        Me.ID.Name = "ID"
        '
        'XuHao
        '
        Me.XuHao.DataPropertyName = "XuHao"
        Me.XuHao.HeaderText = "序号"
        Me.XuHao.Name = "XuHao"
        '
        'DSDH
        '
        Me.DSDH.DataPropertyName = "DSDH"
        Me.DSDH.HeaderText = "单号"
        Me.DSDH.Name = "DSDH"
        '
        'JinEr
        '
        Me.JinEr.DataPropertyName = "JinEr"
        Me.JinEr.HeaderText = "金额"
        Me.JinEr.Name = "JinEr"
        '
        'Date1
        '
        Me.Date1.DataPropertyName = "Date1"
        Me.Date1.HeaderText = "日期"
        Me.Date1.Name = "Date1"
        '
        'BeiZhu
        '
        Me.BeiZhu.DataPropertyName = "BeiZhu"
        Me.BeiZhu.HeaderText = "备注"
        Me.BeiZhu.Name = "BeiZhu"
        '
        'ZhuangTai
        '
        Me.ZhuangTai.DataPropertyName = "ZhuangTai"
        Me.ZhuangTai.HeaderText = "状态"
        Me.ZhuangTai.Name = "ZhuangTai"
        '
        'Date2
        '
        Me.Date2.DataPropertyName = "Date2"
        Me.Date2.HeaderText = "回款日期"
        Me.Date2.Name = "Date2"
        '
        'CZY
        '
        Me.CZY.DataPropertyName = "CZY"
        Me.CZY.HeaderText = "操作员"
        Me.CZY.Name = "CZY"
        '
        'Date3
        '
        Me.Date3.DataPropertyName = "Date3"
        Me.Date3.HeaderText = "录入时间"
        Me.Date3.Name = "Date3"
        '
        'Form_DSK
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.ClientSize = New System.Drawing.Size(800, 500)
        Me.Controls.Add(Me.DataGridViewQJZ1)
        Me.Controls.Add(Me.Bar_DaoHang)
        Me.Controls.Add(Me.Bar2)
        Me.Name = "Form_DSK"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "审计数款"
        CType(Me.DataGridViewQJZ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents TextBoxX_Name As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_JR As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_BZ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DateTimeInput_KZ As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents ItemContainer3 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem6 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItemB As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem7 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItemC As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem8 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer5 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem9 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItemD As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ItemContainer6 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem11 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItemE As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ItemContainer7 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem_ADD As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_EDIT As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_DEL As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar3 As DevComponents.DotNetBar.Bar
    Friend WithEvents DateTimeInput01 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents DateTimeInput02 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelItem13 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_LB As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem14 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_Date As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ItemContainer_Date As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem15 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem01 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem16 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem02 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_ShuaXin As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_PMX As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Excel As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar_DaoHang As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem_S As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Y As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_X As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_W As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX_DangQian As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxEx_YeHao As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelX_ZongYeShu As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX_MeiYe As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxEx_MeiYe As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelX_MeiYe2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxX_FenYe As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_ZJR As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem10 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX_count As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem12 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents DataGridViewQJZ1 As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents DateTimeInput_HK As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents CheckBoxItem_ZT As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItemF As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DSDH As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JinEr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Date1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeiZhu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZhuangTai As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Date2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CZY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Date3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBoxItem_PL As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents Bar_SK As DevComponents.DotNetBar.Bar
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_ZT01 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_ZT02 As DevComponents.DotNetBar.ButtonItem
End Class
