<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormSMTM2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormSMTM2))
        Me.DataGridViewX_QingDan = New DataGridViewQJZ
        Me.Bar1 = New DevComponents.DotNetBar.Bar
        Me.LabelItem1 = New DevComponents.DotNetBar.LabelItem
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX
        Me.QD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.XuanZe = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.DateX = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_LeiXing = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_MingCheng = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_GuiGe = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_ChangDu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_KuanDu = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_ShuLiang = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_MianJi = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_DanWei = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_FuJia = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_CaiLiao = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_DanJia = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_JinEr = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.QD_ShuoMing = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.C_operator = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Bar2 = New DevComponents.DotNetBar.Bar
        Me.TextBoxX_YWMC = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX_GKXM = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.TextBoxX_SM = New DevComponents.DotNetBar.Controls.TextBoxX
        Me.LabelItem3 = New DevComponents.DotNetBar.LabelItem
        Me.ComboBoxItem_YWLB = New DevComponents.DotNetBar.ComboBoxItem
        Me.LabelItem4 = New DevComponents.DotNetBar.LabelItem
        Me.ControlContainerItem1 = New DevComponents.DotNetBar.ControlContainerItem
        Me.LabelItem5 = New DevComponents.DotNetBar.LabelItem
        Me.ControlContainerItem2 = New DevComponents.DotNetBar.ControlContainerItem
        Me.LabelItem6 = New DevComponents.DotNetBar.LabelItem
        Me.ControlContainerItem3 = New DevComponents.DotNetBar.ControlContainerItem
        Me.LabelItem7 = New DevComponents.DotNetBar.LabelItem
        Me.ComboBoxItem_RiQi = New DevComponents.DotNetBar.ComboBoxItem
        Me.ItemContainer_Date = New DevComponents.DotNetBar.ItemContainer
        Me.LabelItem8 = New DevComponents.DotNetBar.LabelItem
        Me.ControlContainerItem_date1 = New DevComponents.DotNetBar.ControlContainerItem
        Me.LabelItem9 = New DevComponents.DotNetBar.LabelItem
        Me.ControlContainerItem_date2 = New DevComponents.DotNetBar.ControlContainerItem
        Me.DateTimeInput_01 = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.DateTimeInput_02 = New DevComponents.Editors.DateTimeAdv.DateTimeInput
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem
        Me.ItemContainer1 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer2 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer3 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer4 = New DevComponents.DotNetBar.ItemContainer
        Me.ItemContainer5 = New DevComponents.DotNetBar.ItemContainer
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewX_QingDan
        '
        Me.DataGridViewX_QingDan.AllowUserToAddRows = False
        Me.DataGridViewX_QingDan.AllowUserToResizeRows = False
        Me.DataGridViewX_QingDan.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.[Single]
        Me.DataGridViewX_QingDan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewX_QingDan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.QD_ID, Me.QD_XuHao, Me.XuanZe, Me.DateX, Me.CustomerName, Me.QD_LeiXing, Me.QD_MingCheng, Me.QD_GuiGe, Me.QD_ChangDu, Me.QD_KuanDu, Me.QD_ShuLiang, Me.QD_MianJi, Me.QD_DanWei, Me.QD_FuJia, Me.QD_CaiLiao, Me.QD_DanJia, Me.QD_JinEr, Me.QD_ShuoMing, Me.BarCode, Me.C_operator})
        Me.DataGridViewX_QingDan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewX_QingDan.Location = New System.Drawing.Point(0, 0)
        Me.DataGridViewX_QingDan.Name = "DataGridViewX_QingDan"
        Me.DataGridViewX_QingDan.RowHeadersWidth = 30
        Me.DataGridViewX_QingDan.Size = New System.Drawing.Size(1044, 716)
        Me.DataGridViewX_QingDan.TabIndex = 0
        '
        'Bar1
        '
        Me.Bar1.AccessibleDescription = "DotNetBar Bar (Bar1)"
        Me.Bar1.AccessibleName = "DotNetBar Bar"
        Me.Bar1.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuBar
        Me.Bar1.CanCustomize = False
        Me.Bar1.CanHide = True
        Me.Bar1.CanUndock = False
        Me.Bar1.CanDockBottom = False
        Me.Bar1.CanDockLeft = False
        Me.Bar1.CanDockRight = False
        Me.Bar1.CanDockTop = False
        Me.Bar1.DockLine = 1
        Me.Bar1.DockOffset = 334
        Me.Bar1.DockSide = DevComponents.DotNetBar.eDockSide.Top
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.HideWhenInactive = True
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem1})
        Me.Bar1.LayoutOrientation = DevComponents.DotNetBar.eOrientation.Vertical
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(8, 716)
        Me.Bar1.Stretch = True
        Me.Bar1.TabIndex = 3
        Me.Bar1.TabStop = False
        Me.Bar1.Text = "KDZ Stop Warning"
        '
        'LabelItem1
        '
        Me.LabelItem1.Name = "LabelItem1"
        Me.LabelItem1.Text = "LabelItem1"
        '
        'PanelEx1
        '
        Me.PanelEx1.Size = New System.Drawing.Size(0, 0)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.LightSteelBlue
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.Color = System.Drawing.Color.DarkBlue
        Me.PanelEx1.Style.ForeColor.Color = System.Drawing.Color.Black
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 0
        '
        'ButtonX2
        '
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX2.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ButtonX2.FocusCuesEnabled = False
        Me.ButtonX2.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(0, 0)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX2.SymbolColor = System.Drawing.Color.CornflowerBlue
        Me.ButtonX2.TabIndex = 1
        '
        'ButtonX1
        '
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Flat
        Me.ButtonX1.FocusCuesEnabled = False
        Me.ButtonX1.Location = New System.Drawing.Point(0, 0)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(0, 0)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.StyleManagerControlled
        Me.ButtonX1.SymbolColor = System.Drawing.Color.CornflowerBlue
        Me.ButtonX1.TabIndex = 0
        '
        'QD_ID
        '
        Me.QD_ID.DataPropertyName = "QD_ID"
        Me.QD_ID.HeaderText = "清单ID"
        Me.QD_ID.Name = "QD_ID"
        Me.QD_ID.ReadOnly = True
        Me.QD_ID.Visible = False
        '
        'QD_XuHao
        '
        Me.QD_XuHao.DataPropertyName = "QD_XuHao"
        Me.QD_XuHao.HeaderText = "序号"
        Me.QD_XuHao.Name = "QD_XuHao"
        Me.QD_XuHao.ReadOnly = True
        '
        'XuanZe
        '
        Me.XuanZe.DataPropertyName = "XuanZe"
        Me.XuanZe.FalseValue = "False"
        Me.XuanZe.HeaderText = "选择"
        Me.XuanZe.Name = "XuanZe"
        Me.XuanZe.TrueValue = "True"
        '
        'DateX
        '
        Me.DateX.DataPropertyName = "DateX"
        Me.DateX.HeaderText = "日期"
        Me.DateX.Name = "DateX"
        Me.DateX.ReadOnly = True
        '
        'CustomerName
        '
        Me.CustomerName.DataPropertyName = "CustomerName"
        Me.CustomerName.HeaderText = "公司名称"
        Me.CustomerName.Name = "CustomerName"
        Me.CustomerName.ReadOnly = True
        '
        'QD_LeiXing
        '
        Me.QD_LeiXing.DataPropertyName = "QD_LeiXing"
        Me.QD_LeiXing.HeaderText = "类型"
        Me.QD_LeiXing.Name = "QD_LeiXing"
        Me.QD_LeiXing.ReadOnly = True
        '
        'QD_MingCheng
        '
        Me.QD_MingCheng.DataPropertyName = "QD_MingCheng"
        Me.QD_MingCheng.HeaderText = "名称"
        Me.QD_MingCheng.Name = "QD_MingCheng"
        Me.QD_MingCheng.ReadOnly = True
        '
        'QD_GuiGe
        '
        Me.QD_GuiGe.DataPropertyName = "QD_GuiGe"
        Me.QD_GuiGe.HeaderText = "规格"
        Me.QD_GuiGe.Name = "QD_GuiGe"
        Me.QD_GuiGe.ReadOnly = True
        '
        'QD_ChangDu
        '
        Me.QD_ChangDu.DataPropertyName = "QD_ChangDu"
        Me.QD_ChangDu.HeaderText = "长度"
        Me.QD_ChangDu.Name = "QD_ChangDu"
        Me.QD_ChangDu.ReadOnly = True
        '
        'QD_KuanDu
        '
        Me.QD_KuanDu.DataPropertyName = "QD_KuanDu"
        Me.QD_KuanDu.HeaderText = "宽度"
        Me.QD_KuanDu.Name = "QD_KuanDu"
        Me.QD_KuanDu.ReadOnly = True
        '
        'QD_ShuLiang
        '
        Me.QD_ShuLiang.DataPropertyName = "QD_ShuLiang"
        Me.QD_ShuLiang.HeaderText = "数量"
        Me.QD_ShuLiang.Name = "QD_ShuLiang"
        Me.QD_ShuLiang.ReadOnly = True
        '
        'QD_MianJi
        '
        Me.QD_MianJi.DataPropertyName = "QD_MianJi"
        Me.QD_MianJi.HeaderText = "面积"
        Me.QD_MianJi.Name = "QD_MianJi"
        Me.QD_MianJi.ReadOnly = True
        '
        'QD_DanWei
        '
        Me.QD_DanWei.DataPropertyName = "QD_DanWei"
        Me.QD_DanWei.HeaderText = "单位"
        Me.QD_DanWei.Name = "QD_DanWei"
        Me.QD_DanWei.ReadOnly = True
        '
        'QD_FuJia
        '
        Me.QD_FuJia.DataPropertyName = "QD_FuJia"
        Me.QD_FuJia.HeaderText = "辅料"
        Me.QD_FuJia.Name = "QD_FuJia"
        Me.QD_FuJia.ReadOnly = True
        '
        'QD_CaiLiao
        '
        Me.QD_CaiLiao.DataPropertyName = "QD_CaiLiao"
        Me.QD_CaiLiao.HeaderText = "材料"
        Me.QD_CaiLiao.Name = "QD_CaiLiao"
        Me.QD_CaiLiao.ReadOnly = True
        '
        'QD_DanJia
        '
        Me.QD_DanJia.DataPropertyName = "QD_DanJia"
        Me.QD_DanJia.HeaderText = "单价"
        Me.QD_DanJia.Name = "QD_DanJia"
        Me.QD_DanJia.ReadOnly = True
        '
        'QD_JinEr
        '
        Me.QD_JinEr.DataPropertyName = "QD_JinEr"
        Me.QD_JinEr.HeaderText = "金额"
        Me.QD_JinEr.Name = "QD_JinEr"
        Me.QD_JinEr.ReadOnly = True
        '
        'QD_ShuoMing
        '
        Me.QD_ShuoMing.DataPropertyName = "QD_ShuoMing"
        Me.QD_ShuoMing.HeaderText = "说明"
        Me.QD_ShuoMing.Name = "QD_ShuoMing"
        Me.QD_ShuoMing.ReadOnly = True
        '
        'BarCode
        '
        Me.BarCode.DataPropertyName = "BarCode"
        Me.BarCode.HeaderText = "BarCode"
        Me.BarCode.Name = "BarCode"
        Me.BarCode.ReadOnly = True
        Me.BarCode.Visible = False
        '
        'C_operator
        '
        Me.C_operator.DataPropertyName = "C_operator"
        Me.C_operator.HeaderText = "C_operator"
        Me.C_operator.Name = "C_operator"
        Me.C_operator.ReadOnly = True
        Me.C_operator.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.C_operator.Visible = False
        '
        'Bar2
        '
        Me.Bar2.AccessibleDescription = "DotNetBar Bar (Bar2)"
        Me.Bar2.AccessibleName = "DotNetBar Bar"
        Me.Bar2.AccessibleRole = System.Windows.Forms.AccessibleRole.MenuBar
        Me.Bar2.CanMultiSelectItems = True
        Me.Bar2.ColorScheme.DockSiteBackColor1 = System.Drawing.Color.White
        Me.Bar2.ColorScheme.DockSiteBackColor2 = System.Drawing.Color.White
        Me.Bar2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem3, Me.ComboBoxItem_YWLB, Me.LabelItem4, Me.ControlContainerItem1, Me.LabelItem5, Me.ControlContainerItem2, Me.LabelItem6, Me.ControlContainerItem3, Me.LabelItem7, Me.ComboBoxItem_RiQi, Me.ItemContainer_Date, Me.LabelItem8, Me.ControlContainerItem_date1, Me.LabelItem9, Me.ControlContainerItem_date2})
        Me.Bar2.Location = New System.Drawing.Point(8, 0)
        Me.Bar2.Name = "Bar2"
        Me.Bar2.PaddingLeft = 5
        Me.Bar2.PaddingRight = 8
        Me.Bar2.Size = New System.Drawing.Size(1036, 26)
        Me.Bar2.Stretch = True
        Me.Bar2.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.Bar2.TabIndex = 4
        Me.Bar2.TabStop = False
        Me.Bar2.Text = "Bar2"
        '
        'TextBoxX_YWMC
        '
        '
        '
        '
        Me.TextBoxX_YWMC.Border.Class = "TextBoxBorder"
        Me.TextBoxX_YWMC.Location = New System.Drawing.Point(94, 3)
        Me.TextBoxX_YWMC.Name = "TextBoxX_YWMC"
        Me.TextBoxX_YWMC.Size = New System.Drawing.Size(121, 18)
        Me.TextBoxX_YWMC.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.TextBoxX_YWMC.TabIndex = 1
        '
        'TextBoxX_GKXM
        '
        '
        '
        '
        Me.TextBoxX_GKXM.Border.Class = "TextBoxBorder"
        Me.TextBoxX_GKXM.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.TextBoxX_GKXM.TabIndex = 1
        '
        'TextBoxX_SM
        '
        '
        '
        '
        Me.TextBoxX_SM.Border.Class = "TextBoxBorder"
        Me.TextBoxX_SM.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.TextBoxX_SM.TabIndex = 1
        '
        'LabelItem3
        '
        Me.LabelItem3.Name = "LabelItem3"
        Me.LabelItem3.Text = "查找业务员："
        '
        'ComboBoxItem_YWLB
        '
        Me.ComboBoxItem_YWLB.ComboWidth = 100
        Me.ComboBoxItem_YWLB.DropDownWidth = 120
        Me.ComboBoxItem_YWLB.ItemHeight = 14
        Me.ComboBoxItem_YWLB.Name = "ComboBoxItem_YWLB"
        '
        'LabelItem4
        '
        Me.LabelItem4.Name = "LabelItem4"
        Me.LabelItem4.Style = DevComponents.DotNetBar.eDotNetBarStyle.OfficeXP
        Me.LabelItem4.Text = " 按"
        '
        'ControlContainerItem1
        '
        Me.ControlContainerItem1.AllowItemResize = False
        Me.ControlContainerItem1.Control = Me.TextBoxX_GKXM
        Me.ControlContainerItem1.Name = "ControlContainerItem1"
        '
        'LabelItem5
        '
        Me.LabelItem5.Name = "LabelItem5"
        Me.LabelItem5.Text = " 找"
        '
        'ControlContainerItem2
        '
        Me.ControlContainerItem2.AllowItemResize = False
        Me.ControlContainerItem2.Control = Me.TextBoxX_SM
        Me.ControlContainerItem2.Name = "ControlContainerItem2"
        '
        'LabelItem6
        '
        Me.LabelItem6.Name = "LabelItem6"
        Me.LabelItem6.Text = " 的订单"
        '
        'ControlContainerItem3
        '
        Me.ControlContainerItem3.AllowItemResize = False
        Me.ControlContainerItem3.Control = Me.TextBoxX_YWMC
        Me.ControlContainerItem3.Name = "ControlContainerItem3"
        '
        'LabelItem7
        '
        Me.LabelItem7.Name = "LabelItem7"
        Me.LabelItem7.Text = "，日期类型："
        '
        'ComboBoxItem_RiQi
        '
        Me.ComboBoxItem_RiQi.ComboWidth = 90
        Me.ComboBoxItem_RiQi.DropDownWidth = 100
        Me.ComboBoxItem_RiQi.ItemHeight = 14
        Me.ComboBoxItem_RiQi.Items.AddRange(New Object() {"  本日  ", "  本周  ", "  本月  ", "  本年  ", "  日期段 ", "  所有  "})
        Me.ComboBoxItem_RiQi.Name = "ComboBoxItem_RiQi"
        '
        'ItemContainer_Date
        '
        Me.ItemContainer_Date.Name = "ItemContainer_Date"
        '
        'LabelItem8
        '
        Me.LabelItem8.Name = "LabelItem8"
        Me.LabelItem8.Text = "，日期从："
        '
        'ControlContainerItem_date1
        '
        Me.ControlContainerItem_date1.Control = Me.DateTimeInput_01
        Me.ControlContainerItem_date1.Name = "ControlContainerItem_date1"
        Me.ControlContainerItem_date1.Text = "ControlContainerItem1"
        '
        'LabelItem9
        '
        Me.LabelItem9.Name = "LabelItem9"
        Me.LabelItem9.Text = "  到："
        '
        'ControlContainerItem_date2
        '
        Me.ControlContainerItem_date2.Control = Me.DateTimeInput_02
        Me.ControlContainerItem_date2.Name = "ControlContainerItem_date2"
        '
        'DateTimeInput_01
        '
        '
        '
        '
        Me.DateTimeInput_01.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInput_01.ButtonDropDown.Visible = True
        Me.DateTimeInput_01.IsPopupCalendarOpen = False
        Me.DateTimeInput_01.Location = New System.Drawing.Point(83, 3)
        '
        '
        '
        Me.DateTimeInput_01.MonthCalendar.BackgroundStyle.Class = ""
        Me.DateTimeInput_01.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInput_01.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInput_01.Name = "DateTimeInput_01"
        Me.DateTimeInput_01.Size = New System.Drawing.Size(105, 20)
        Me.DateTimeInput_01.TabIndex = 10
        '
        'DateTimeInput_02
        '
        '
        '
        '
        Me.DateTimeInput_02.BackgroundStyle.Class = "DateTimeInputBackground"
        Me.DateTimeInput_02.ButtonDropDown.Visible = True
        Me.DateTimeInput_02.IsPopupCalendarOpen = False
        Me.DateTimeInput_02.Location = New System.Drawing.Point(219, 3)
        '
        '
        '
        Me.DateTimeInput_02.MonthCalendar.BackgroundStyle.Class = ""
        Me.DateTimeInput_02.MonthCalendar.CalendarDimensions = New System.Drawing.Size(1, 1)
        Me.DateTimeInput_02.MonthCalendar.TodayButtonVisible = True
        Me.DateTimeInput_02.Name = "DateTimeInput_02"
        Me.DateTimeInput_02.Size = New System.Drawing.Size(105, 20)
        Me.DateTimeInput_02.TabIndex = 0
        '
        'ButtonItem1
        '
        Me.ButtonItem1.BeginGroup = True
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.SubItemsExpandWidth = 17
        Me.ButtonItem1.Text = "筛选"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Image = Global.PSBillingTrial.My.Resources.Resources.K_save
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.SubItemsExpandWidth = 17
        '
        'ItemContainer1
        '
        Me.ItemContainer1.Name = "ItemContainer1"
        '
        'ItemContainer2
        '
        Me.ItemContainer2.Name = "ItemContainer2"
        '
        'ItemContainer3
        '
        Me.ItemContainer3.Name = "ItemContainer3"
        '
        'ItemContainer4
        '
        Me.ItemContainer4.Name = "ItemContainer4"
        '
        'ItemContainer5
        '
        Me.ItemContainer5.Name = "ItemContainer5"
        '
        'FormSMTM2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1044, 716)
        Me.Controls.Add(Me.Bar2)
        Me.Controls.Add(Me.Bar1)
        Me.Controls.Add(Me.DataGridViewX_QingDan)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FormSMTM2"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "订单导入"
        CType(Me.Bar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewX_QingDan As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents QD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XuanZe As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents DateX As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_LeiXing As System.Windows.Forms.DataGridViewTextBoxColumn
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
    Friend WithEvents QD_ShuoMing As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents C_operator As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents TextBoxX_YWMC As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_GKXM As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_SM As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_YWLB As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem2 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem6 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem3 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem7 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_RiQi As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents ItemContainer_Date As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem8 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_date1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem9 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_date2 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents DateTimeInput_01 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents DateTimeInput_02 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer3 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer5 As DevComponents.DotNetBar.ItemContainer
End Class
