<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_KZZB
    Inherits DevComponents.DotNetBar.Office2007Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Psbpy1 = New psbpy.Psbpy()
        Me.users1 = New psbpy.users()
        Me.DataGridViewQJZ1 = New PSBillingTrial.DataGridViewQJZ()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateA = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LeiBei = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MingCheng = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JinEr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeiZhu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CZY = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DateB = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.ComboBoxItem_Date = New DevComponents.DotNetBar.ComboBoxItem()
        Me.LabelItem2 = New DevComponents.DotNetBar.LabelItem()
        Me.ControlContainerItemA = New DevComponents.DotNetBar.ControlContainerItem()
        Me.DateTimeInput_KZ = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelItem3 = New DevComponents.DotNetBar.LabelItem()
        Me.ControlContainerItem01 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.DateTimeInput01 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.ControlContainerItem02 = New DevComponents.DotNetBar.ControlContainerItem()
        Me.DateTimeInput02 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.ComboBoxItem_LB = New DevComponents.DotNetBar.ComboBoxItem()
        Me.CheckBoxItemA = New DevComponents.DotNetBar.CheckBoxItem()
        Me.CheckBoxItemB = New DevComponents.DotNetBar.CheckBoxItem()
        Me.ButtonItem_ShuaXin = New DevComponents.DotNetBar.ButtonItem()
        Me.Bar2 = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem_ADD = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_EDIT = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_DEL = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_ADDKZLB = New DevComponents.DotNetBar.ButtonItem()
        Me.Bar_DaoHang = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem_S = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_X = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_W = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_Y = New DevComponents.DotNetBar.ButtonItem()
        Me.LabelX_DangQian = New DevComponents.DotNetBar.LabelItem()
        Me.ComboBoxEx_YeHao = New DevComponents.DotNetBar.ComboBoxItem()
        Me.LabelX_ZongYeShu = New DevComponents.DotNetBar.LabelItem()
        Me.ComboBoxEx_MeiYe = New DevComponents.DotNetBar.ComboBoxItem()
        Me.LabelX_count = New DevComponents.DotNetBar.LabelItem()
        CType(Me.DataGridViewQJZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewQJZ1
        '
        Me.DataGridViewQJZ1.AllowUserToAddRows = False
        Me.DataGridViewQJZ1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.XuHao, Me.DateA, Me.LeiBei, Me.MingCheng, Me.JinEr, Me.BeiZhu, Me.CZY, Me.DateB})
        Me.DataGridViewQJZ1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewQJZ1.Location = New System.Drawing.Point(0, 56)
        Me.DataGridViewQJZ1.Name = "DataGridViewQJZ1"
        Me.DataGridViewQJZ1.Size = New System.Drawing.Size(1000, 479)
        Me.DataGridViewQJZ1.TabIndex = 0
        '
        'ID
        '
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        '
        'XuHao
        '
        Me.XuHao.HeaderText = "序号"
        Me.XuHao.Name = "XuHao"
        Me.XuHao.ValueType = GetType(Integer)
        '
        'DateA
        '
        Me.DateA.HeaderText = "日期"
        Me.DateA.Name = "DateA"
        Me.DateA.ValueType = GetType(Date)
        '
        'LeiBei
        '
        Me.LeiBei.HeaderText = "类别"
        Me.LeiBei.Name = "LeiBei"
        '
        'MingCheng
        '
        Me.MingCheng.HeaderText = "名称"
        Me.MingCheng.Name = "MingCheng"
        '
        'JinEr
        '
        Me.JinEr.HeaderText = "金额"
        Me.JinEr.Name = "JinEr"
        '
        'BeiZhu
        '
        Me.BeiZhu.HeaderText = "备注"
        Me.BeiZhu.Name = "BeiZhu"
        '
        'CZY
        '
        Me.CZY.HeaderText = "操作员"
        Me.CZY.Name = "CZY"
        '
        'DateB
        '
        Me.DateB.HeaderText = "修改日期"
        Me.DateB.Name = "DateB"
        Me.DateB.ValueType = GetType(Date)
        '
        'Bar1
        '
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ComboBoxItem_Date, Me.LabelItem2, Me.ControlContainerItemA, Me.LabelItem3, Me.ControlContainerItem01, Me.ControlContainerItem02, Me.ComboBoxItem_LB, Me.CheckBoxItemA, Me.CheckBoxItemB, Me.ButtonItem_ShuaXin})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(1000, 28)
        Me.Bar1.TabIndex = 1
        Me.Bar1.Text = "查询"
        '
        'ComboBoxItem_Date
        '
        Me.ComboBoxItem_Date.ComboWidth = 100
        Me.ComboBoxItem_Date.Items.AddRange(New Object() {"按日查询", "自定义查询"})
        Me.ComboBoxItem_Date.Name = "ComboBoxItem_Date"
        Me.ComboBoxItem_Date.Text = "按日查询"
        '
        'LabelItem2
        '
        Me.LabelItem2.Name = "LabelItem2"
        Me.LabelItem2.Text = "日期："
        '
        'ControlContainerItemA
        '
        Me.ControlContainerItemA.Control = Me.DateTimeInput_KZ
        Me.ControlContainerItemA.Name = "ControlContainerItemA"
        '
        'DateTimeInput_KZ
        '
        Me.DateTimeInput_KZ.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimeInput_KZ.Name = "DateTimeInput_KZ"
        Me.DateTimeInput_KZ.Size = New System.Drawing.Size(120, 23)
        Me.DateTimeInput_KZ.TabIndex = 0
        '
        'LabelItem3
        '
        Me.LabelItem3.Name = "LabelItem3"
        Me.LabelItem3.Text = "起止日期："
        Me.LabelItem3.Visible = False
        '
        'ControlContainerItem01
        '
        Me.ControlContainerItem01.Control = Me.DateTimeInput01
        Me.ControlContainerItem01.Name = "ControlContainerItem01"
        '
        'DateTimeInput01
        '
        Me.DateTimeInput01.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimeInput01.Name = "DateTimeInput01"
        Me.DateTimeInput01.Size = New System.Drawing.Size(120, 23)
        Me.DateTimeInput01.TabIndex = 1
        Me.DateTimeInput01.Visible = False
        '
        'ControlContainerItem02
        '
        Me.ControlContainerItem02.Control = Me.DateTimeInput02
        Me.ControlContainerItem02.Name = "ControlContainerItem02"
        '
        'DateTimeInput02
        '
        Me.DateTimeInput02.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimeInput02.Name = "DateTimeInput02"
        Me.DateTimeInput02.Size = New System.Drawing.Size(120, 23)
        Me.DateTimeInput02.TabIndex = 2
        Me.DateTimeInput02.Visible = False
        '
        'ComboBoxItem_LB
        '
        Me.ComboBoxItem_LB.Name = "ComboBoxItem_LB"
        Me.ComboBoxItem_LB.Tooltip = "开支类别"
        '
        'CheckBoxItemA
        '
        Me.CheckBoxItemA.Name = "CheckBoxItemA"
        Me.CheckBoxItemA.Text = "按时段"
        Me.CheckBoxItemA.Visible = False
        '
        'CheckBoxItemB
        '
        Me.CheckBoxItemB.Name = "CheckBoxItemB"
        Me.CheckBoxItemB.Text = "全部类别"
        '
        'ButtonItem_ShuaXin
        '
        Me.ButtonItem_ShuaXin.Name = "ButtonItem_ShuaXin"
        Me.ButtonItem_ShuaXin.Text = "刷新"
        '
        'Bar2
        '
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_ADD, Me.ButtonItem_EDIT, Me.ButtonItem_DEL, Me.ButtonItem_ADDKZLB})
        Me.Bar2.Location = New System.Drawing.Point(0, 28)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.Size = New System.Drawing.Size(1000, 28)
        Me.Bar2.TabIndex = 2
        Me.Bar2.Text = "操作"
        '
        'ButtonItem_ADD
        '
        Me.ButtonItem_ADD.Name = "ButtonItem_ADD"
        Me.ButtonItem_ADD.Text = "添加"
        '
        'ButtonItem_EDIT
        '
        Me.ButtonItem_EDIT.Name = "ButtonItem_EDIT"
        Me.ButtonItem_EDIT.Text = "修改"
        '
        'ButtonItem_DEL
        '
        Me.ButtonItem_DEL.Name = "ButtonItem_DEL"
        Me.ButtonItem_DEL.Text = "删除"
        '
        'ButtonItem_ADDKZLB
        '
        Me.ButtonItem_ADDKZLB.Name = "ButtonItem_ADDKZLB"
        Me.ButtonItem_ADDKZLB.Text = "开支类别"
        '
        'Bar_DaoHang
        '
        Me.Bar_DaoHang.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Bar_DaoHang.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_S, Me.ButtonItem_X, Me.ButtonItem_W, Me.ButtonItem_Y, Me.LabelX_DangQian, Me.ComboBoxEx_YeHao, Me.LabelX_ZongYeShu, Me.ComboBoxEx_MeiYe, Me.LabelX_count})
        Me.Bar_DaoHang.Location = New System.Drawing.Point(0, 535)
        Me.Bar_DaoHang.Name = "Bar_DaoHang"
        Me.Bar_DaoHang.Size = New System.Drawing.Size(1000, 28)
        Me.Bar_DaoHang.TabIndex = 3
        Me.Bar_DaoHang.Text = "分页"
        '
        'ButtonItem_S
        '
        Me.ButtonItem_S.Name = "ButtonItem_S"
        Me.ButtonItem_S.Text = "首页"
        '
        'ButtonItem_X
        '
        Me.ButtonItem_X.Name = "ButtonItem_X"
        Me.ButtonItem_X.Text = "上一页"
        '
        'ButtonItem_W
        '
        Me.ButtonItem_W.Name = "ButtonItem_W"
        Me.ButtonItem_W.Text = "下一页"
        '
        'ButtonItem_Y
        '
        Me.ButtonItem_Y.Name = "ButtonItem_Y"
        Me.ButtonItem_Y.Text = "尾页"
        '
        'LabelX_DangQian
        '
        Me.LabelX_DangQian.Name = "LabelX_DangQian"
        Me.LabelX_DangQian.Text = "第1页"
        '
        'ComboBoxEx_YeHao
        '
        Me.ComboBoxEx_YeHao.ComboWidth = 50
        Me.ComboBoxEx_YeHao.Name = "ComboBoxEx_YeHao"
        Me.ComboBoxEx_YeHao.Tooltip = "页号"
        '
        'LabelX_ZongYeShu
        '
        Me.LabelX_ZongYeShu.Name = "LabelX_ZongYeShu"
        Me.LabelX_ZongYeShu.Text = "共1页"
        '
        'ComboBoxEx_MeiYe
        '
        Me.ComboBoxEx_MeiYe.ComboWidth = 60
        Me.ComboBoxEx_MeiYe.Items.AddRange(New Object() {"20", "50", "100"})
        Me.ComboBoxEx_MeiYe.Name = "ComboBoxEx_MeiYe"
        Me.ComboBoxEx_MeiYe.Text = "20"
        Me.ComboBoxEx_MeiYe.Tooltip = "每页行数"
        '
        'LabelX_count
        '
        Me.LabelX_count.Name = "LabelX_count"
        Me.LabelX_count.Text = "0"
        Me.LabelX_count.Tooltip = "记录数"
        '
        'Form_KZZB
        '
        Me.ClientSize = New System.Drawing.Size(1000, 563)
        Me.Controls.Add(Me.DataGridViewQJZ1)
        Me.Controls.Add(Me.Bar2)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.Bar_DaoHang)
        Me.Name = "Form_KZZB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "开支账本"
        CType(Me.DataGridViewQJZ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridViewQJZ1 As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem2 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents ComboBoxExA As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents TextBoxX_Name As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_JR As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DateTimeInput_KZ As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents TextBoxX_BZ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItemA As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_ADDKZLB As DevComponents.DotNetBar.ButtonItem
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
    Friend WithEvents LabelItem10 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelX_count As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem12 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_ZJR As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents CheckBoxItemA As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItemB As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateA As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LeiBei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MingCheng As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JinEr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeiZhu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CZY As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DateB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Psbpy1 As psbpy.Psbpy
    Friend WithEvents users1 As psbpy.users
End Class
