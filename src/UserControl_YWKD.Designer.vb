<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class UserControl_YWKD
    Inherits DevComponents.DotNetBar.PanelX

    'UserControl 重写 Dispose，以清理组件列表。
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

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DataGridViewX_QingDan = New PSBillingTrial.DataGridViewQJZ()
        Me.QD_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QD_XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XZ = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.SLT = New System.Windows.Forms.DataGridViewImageColumn()
        Me.QD_LeiBie = New PSBillingTrial.DataGridViewComboEditBoxColumn()
        Me.QD_MingCheng = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QD_GuiGe = New PSBillingTrial.DataGridViewComboEditBoxColumn()
        Me.QD_ChangDu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QD_KuanDu = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QD_ShuLiang = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QD_MianJi = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QD_DanWei = New PSBillingTrial.DataGridViewComboEditBoxColumn()
        Me.QD_FuJia = New PSBillingTrial.DataGridViewComboEditBoxColumn()
        Me.QD_CaiLiao = New PSBillingTrial.DataGridViewComboEditBoxColumn()
        Me.QD_DanJia = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QD_JinEr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CustomerName = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.QD_ShuoMing = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarCode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bar_YWQD = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem_SMTM = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_SMTM2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_WJJ = New DevComponents.DotNetBar.ButtonItem()
        CType(Me.DataGridViewX_QingDan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewX_QingDan
        '
        Me.DataGridViewX_QingDan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.QD_ID, Me.QD_XuHao, Me.XZ, Me.SLT, Me.QD_LeiBie, Me.QD_MingCheng, Me.QD_GuiGe, Me.QD_ChangDu, Me.QD_KuanDu, Me.QD_ShuLiang, Me.QD_MianJi, Me.QD_DanWei, Me.QD_FuJia, Me.QD_CaiLiao, Me.QD_DanJia, Me.QD_JinEr, Me.CustomerName, Me.QD_ShuoMing, Me.BarCode})
        Me.DataGridViewX_QingDan.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewX_QingDan.Location = New System.Drawing.Point(0, 25)
        Me.DataGridViewX_QingDan.Name = "DataGridViewX_QingDan"
        Me.DataGridViewX_QingDan.RowHeadersWidth = 30
        Me.DataGridViewX_QingDan.Size = New System.Drawing.Size(900, 475)
        Me.DataGridViewX_QingDan.TabIndex = 1
        '
        'QD_ID
        '
        Me.QD_ID.HeaderText = "清单ID"
        Me.QD_ID.Name = "QD_ID"
        Me.QD_ID.Visible = False
        '
        'QD_XuHao
        '
        Me.QD_XuHao.HeaderText = "序号"
        Me.QD_XuHao.Name = "QD_XuHao"
        '
        'XZ
        '
        Me.XZ.HeaderText = "选择"
        Me.XZ.Name = "XZ"
        '
        'SLT
        '
        Me.SLT.HeaderText = "缩略图"
        Me.SLT.Name = "SLT"
        '
        'QD_LeiBie
        '
        Me.QD_LeiBie.HeaderText = "类别"
        Me.QD_LeiBie.Name = "QD_LeiBie"
        '
        'QD_MingCheng
        '
        Me.QD_MingCheng.HeaderText = "名称"
        Me.QD_MingCheng.Name = "QD_MingCheng"
        '
        'QD_GuiGe
        '
        Me.QD_GuiGe.HeaderText = "规格"
        Me.QD_GuiGe.Name = "QD_GuiGe"
        '
        'QD_ChangDu
        '
        Me.QD_ChangDu.HeaderText = "长度"
        Me.QD_ChangDu.Name = "QD_ChangDu"
        '
        'QD_KuanDu
        '
        Me.QD_KuanDu.HeaderText = "宽度"
        Me.QD_KuanDu.Name = "QD_KuanDu"
        '
        'QD_ShuLiang
        '
        Me.QD_ShuLiang.HeaderText = "数量"
        Me.QD_ShuLiang.Name = "QD_ShuLiang"
        '
        'QD_MianJi
        '
        Me.QD_MianJi.HeaderText = "面积"
        Me.QD_MianJi.Name = "QD_MianJi"
        '
        'QD_DanWei
        '
        Me.QD_DanWei.HeaderText = "单位"
        Me.QD_DanWei.Name = "QD_DanWei"
        '
        'QD_FuJia
        '
        Me.QD_FuJia.HeaderText = "附加"
        Me.QD_FuJia.Name = "QD_FuJia"
        '
        'QD_CaiLiao
        '
        Me.QD_CaiLiao.HeaderText = "材料"
        Me.QD_CaiLiao.Name = "QD_CaiLiao"
        '
        'QD_DanJia
        '
        Me.QD_DanJia.HeaderText = "单价"
        Me.QD_DanJia.Name = "QD_DanJia"
        '
        'QD_JinEr
        '
        Me.QD_JinEr.HeaderText = "金额"
        Me.QD_JinEr.Name = "QD_JinEr"
        '
        'CustomerName
        '
        Me.CustomerName.HeaderText = "客户名称"
        Me.CustomerName.Name = "CustomerName"
        '
        'QD_ShuoMing
        '
        Me.QD_ShuoMing.HeaderText = "说明"
        Me.QD_ShuoMing.Name = "QD_ShuoMing"
        '
        'BarCode
        '
        Me.BarCode.HeaderText = "条码"
        Me.BarCode.Name = "BarCode"
        Me.BarCode.Visible = False
        '
        'Bar_YWQD
        '
        Me.Bar_YWQD.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar_YWQD.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_SMTM, Me.ButtonItem_SMTM2, Me.ButtonItem_WJJ})
        Me.Bar_YWQD.Location = New System.Drawing.Point(0, 0)
        Me.Bar_YWQD.Name = "Bar_YWQD"
        Me.Bar_YWQD.Size = New System.Drawing.Size(900, 25)
        Me.Bar_YWQD.TabIndex = 0
        Me.Bar_YWQD.TabStop = False
        Me.Bar_YWQD.Text = "业务清单"
        '
        'ButtonItem_SMTM
        '
        Me.ButtonItem_SMTM.Name = "ButtonItem_SMTM"
        Me.ButtonItem_SMTM.Text = "扫描"
        '
        'ButtonItem_SMTM2
        '
        Me.ButtonItem_SMTM2.Name = "ButtonItem_SMTM2"
        Me.ButtonItem_SMTM2.Text = "订单导入"
        '
        'ButtonItem_WJJ
        '
        Me.ButtonItem_WJJ.Name = "ButtonItem_WJJ"
        Me.ButtonItem_WJJ.Text = "文件夹"
        '
        'UserControl_YWKD
        '
        Me.Controls.Add(Me.DataGridViewX_QingDan)
        Me.Controls.Add(Me.Bar_YWQD)
        Me.Name = "UserControl_YWKD"
        Me.Size = New System.Drawing.Size(900, 500)
        CType(Me.DataGridViewX_QingDan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Bar_01 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_ZH01 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_ZH02 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar_02 As DevComponents.DotNetBar.Bar
    Friend WithEvents ComboItem7 As DevComponents.Editors.ComboItem
    Friend WithEvents DataGridViewX_QingDan As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents TextBoxX_SL As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents Bar_YWQD As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer_SL As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_SL As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents TextBoxX_CD As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_KD As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelItem_SL As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer_MJ As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ControlContainerItem_CD As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem17 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_GD As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem_cm1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_QD_Add As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_QD_Del As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Bar_YW As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItem_GuiGe As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_MianJi As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_ZhiZuo As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents PanelEx_Back As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TextBoxX_DanHao As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelItem19 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_cm2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_ChiCun As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_KHMC As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TextBoxX_KeHuMingCheng As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ControlContainerItem_KeHuMingCheng As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents CheckBoxItem_LianYing As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents LabelItem12 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents DateTimeInput_Time1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents DateTimeInput_Time2 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelItem13 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_Time As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TextBoxX_XianJinYS As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_XianJinSX As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem29 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ItemContainer3 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ControlContainerItem_Time2 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_KuaiJieBeiZhu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents TextBoxX_BeiZhu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ControlContainerItem_BeiZhu As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem_ZH03 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents PanelEx_YeWu As DevComponents.DotNetBar.PanelEx
    Friend WithEvents TextBoxX_XianJinYH As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ControlContainerItem_Time1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonX_Save As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem_QD_Canel As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_QCBW As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem11 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_YeWu As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents Bar_03 As DevComponents.DotNetBar.Bar
    Friend WithEvents ItemContainer_SK As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents CheckBoxItem_XianJinYH As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ButtonItem_XianJinYH_BFB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_SK00_1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_SK01_1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_SK01_2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_SK01_3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_SK02_1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_XianJinYS As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem_SK02_2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_SK03_1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_XianJinSX As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelItem_SK03_2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_SK04_1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_SK04_2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_SK04_3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem9 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_DanHao As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem_XianJinYH As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ControlContainerItem_Save As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_XuanZe As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_YuCunYH01 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_YuCunYH As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_YuCunYH02 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents Bar_04 As DevComponents.DotNetBar.Bar
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_JSFS As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_ZJE As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem14 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents DataGridViewX_YeWu As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents ButtonItem_Excel As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem6 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TextBoxItem_YWCZ As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ExpandableSplitter1 As DevComponents.DotNetBar.ExpandableSplitter
    Friend WithEvents ButtonItemRF As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CheckBoxItem_YQJ As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents LabelItem_WL As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_WL As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents CheckBoxItem_LingShou As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ButtonItemTJSM As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ButtonItem_BQ_Print As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_ZQK01 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_ZQK02 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem_ZQK03 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_QX1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_QX2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol01 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol02 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol03 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ButtonItem_SXZH As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_QD_Add01 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents ButtonItemQD As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemQD1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemQD2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemZJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemZJ0 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemZJ1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemZJ2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemZJ3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItemZJ4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DataGridViewImageColumn1 As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents Scol04 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol05 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol06 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol07 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol08 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol09 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol14 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Scol16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem7 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_WJJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_SMTM As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents QD_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XZ As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents SLT As System.Windows.Forms.DataGridViewImageColumn
    Friend WithEvents QD_LeiBie As PSBillingTrial.DataGridViewComboEditBoxColumn
    Friend WithEvents QD_MingCheng As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_GuiGe As PSBillingTrial.DataGridViewComboEditBoxColumn
    Friend WithEvents QD_ChangDu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_KuanDu As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_ShuLiang As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_MianJi As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_DanWei As PSBillingTrial.DataGridViewComboEditBoxColumn
    Friend WithEvents QD_FuJia As PSBillingTrial.DataGridViewComboEditBoxColumn
    Friend WithEvents QD_CaiLiao As PSBillingTrial.DataGridViewComboEditBoxColumn
    Friend WithEvents QD_DanJia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_JinEr As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CustomerName As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents QD_ShuoMing As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BarCode As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelItem_HJ As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_SMTM1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_SMTM2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LeiBie As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MingCheng As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents GuiGe As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FuJia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaiLiao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DanWei As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DanJia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DanDuDingJia As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BeiZhu As System.Windows.Forms.DataGridViewTextBoxColumn

End Class
