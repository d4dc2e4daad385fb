Imports PSBillingX._Call
Imports System.Management

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PSBmain
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form 重写 Dispose，以清理组件列表。
    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuBar = New DevComponents.DotNetBar.Bar()
        Me.ToolBar = New DevComponents.DotNetBar.Bar()
        Me.GongNengBar = New DevComponents.DotNetBar.Bar()
        Me.StatusBar = New DevComponents.DotNetBar.Bar()
        Me.MainBarDockSite = New DevComponents.DotNetBar.DockSite()
        Me.PanelDockContainer_YWKD = New DevComponents.DotNetBar.PanelDockContainer()
        Me.PanelDockContainer_XFHZ = New DevComponents.DotNetBar.PanelDockContainer()
        Me.MenuItem_XiTong = New DevComponents.DotNetBar.ButtonItem()
        Me.MenuIten_XiTong_YeWuZiLiao = New DevComponents.DotNetBar.ButtonItem()
        Me.MenuIten_XiTong_Exit = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_YW = New DevComponents.DotNetBar.ButtonItem()
        Me.MenuItem_YW_YWKD = New DevComponents.DotNetBar.ButtonItem()
        Me.MenuItem_KH = New DevComponents.DotNetBar.ButtonItem()
        Me.MenuItem_KH_KHCZ = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_TJ = New DevComponents.DotNetBar.ButtonItem()
        Me.MenuItem_TJ_XFHZ = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_GJ = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_GJ_KZZB = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_GJ_CCJGJSQ = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_GJ_TX = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_GJ_DSK = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_SJ = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem_SJ_SZ = New DevComponents.DotNetBar.ButtonItem()
        Me.ToolItem_JiZhangBen = New DevComponents.DotNetBar.ButtonItem()
        Me.ToolItem_CCJSQ = New DevComponents.DotNetBar.ButtonItem()
        Me.ToolItem_TiXing = New DevComponents.DotNetBar.ButtonItem()
        Me.GongNengBar_YeWuKaiDan = New DevComponents.DotNetBar.ButtonItem()
        Me.GongNengBar_KeHuChongZhi = New DevComponents.DotNetBar.ButtonItem()
        Me.GongNengBar_XFHZ = New DevComponents.DotNetBar.ButtonItem()
        Me.LabelItem_LoginName = New DevComponents.DotNetBar.LabelItem()
        Me.LabelItem_Date = New DevComponents.DotNetBar.LabelItem()
        Me.MainBarDockSite.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuBar
        '
        Me.MenuBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.MenuBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.MenuItem_XiTong, Me.ButtonItem_YW, Me.MenuItem_KH, Me.ButtonItem_TJ, Me.ButtonItem_GJ, Me.ButtonItem_SJ})
        Me.MenuBar.Name = "MenuBar"
        Me.MenuBar.BarType = DevComponents.DotNetBar.eBarType.MenuBar
        Me.MenuBar.TabStop = False
        '
        'MenuItem_XiTong
        '
        Me.MenuItem_XiTong.Name = "MenuItem_XiTong"
        Me.MenuItem_XiTong.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.MenuIten_XiTong_YeWuZiLiao, Me.MenuIten_XiTong_Exit})
        Me.MenuItem_XiTong.Text = "系统"
        '
        'MenuIten_XiTong_YeWuZiLiao
        '
        Me.MenuIten_XiTong_YeWuZiLiao.Name = "MenuIten_XiTong_YeWuZiLiao"
        Me.MenuIten_XiTong_YeWuZiLiao.Text = "业务资料"
        '
        'MenuIten_XiTong_Exit
        '
        Me.MenuIten_XiTong_Exit.Name = "MenuIten_XiTong_Exit"
        Me.MenuIten_XiTong_Exit.Text = "退出"
        '
        'ButtonItem_YW
        '
        Me.ButtonItem_YW.Name = "ButtonItem_YW"
        Me.ButtonItem_YW.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.MenuItem_YW_YWKD})
        Me.ButtonItem_YW.Text = "业务"
        '
        'MenuItem_YW_YWKD
        '
        Me.MenuItem_YW_YWKD.Name = "MenuItem_YW_YWKD"
        Me.MenuItem_YW_YWKD.Text = "业务开单"
        '
        'MenuItem_KH
        '
        Me.MenuItem_KH.Name = "MenuItem_KH"
        Me.MenuItem_KH.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.MenuItem_KH_KHCZ})
        Me.MenuItem_KH.Text = "客户"
        '
        'MenuItem_KH_KHCZ
        '
        Me.MenuItem_KH_KHCZ.Name = "MenuItem_KH_KHCZ"
        Me.MenuItem_KH_KHCZ.Text = "客户充值"
        '
        'ButtonItem_TJ
        '
        Me.ButtonItem_TJ.Name = "ButtonItem_TJ"
        Me.ButtonItem_TJ.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.MenuItem_TJ_XFHZ})
        Me.ButtonItem_TJ.Text = "统计"
        '
        'MenuItem_TJ_XFHZ
        '
        Me.MenuItem_TJ_XFHZ.Name = "MenuItem_TJ_XFHZ"
        Me.MenuItem_TJ_XFHZ.Text = "消费汇总"
        '
        'ButtonItem_GJ
        '
        Me.ButtonItem_GJ.Name = "ButtonItem_GJ"
        Me.ButtonItem_GJ.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_GJ_KZZB, Me.ButtonItem_GJ_CCJGJSQ, Me.ButtonItem_GJ_TX, Me.ButtonItem_GJ_DSK})
        Me.ButtonItem_GJ.Text = "工具"
        '
        'ButtonItem_GJ_KZZB
        '
        Me.ButtonItem_GJ_KZZB.Name = "ButtonItem_GJ_KZZB"
        Me.ButtonItem_GJ_KZZB.Text = "开支账本"
        '
        'ButtonItem_GJ_CCJGJSQ
        '
        Me.ButtonItem_GJ_CCJGJSQ.Name = "ButtonItem_GJ_CCJGJSQ"
        Me.ButtonItem_GJ_CCJGJSQ.Text = "尺寸价格计算器"
        '
        'ButtonItem_GJ_TX
        '
        Me.ButtonItem_GJ_TX.Name = "ButtonItem_GJ_TX"
        Me.ButtonItem_GJ_TX.Text = "提醒"
        '
        'ButtonItem_GJ_DSK
        '
        Me.ButtonItem_GJ_DSK.Name = "ButtonItem_GJ_DSK"
        Me.ButtonItem_GJ_DSK.Text = "审计数款"
        '
        'ButtonItem_SJ
        '
        Me.ButtonItem_SJ.Name = "ButtonItem_SJ"
        Me.ButtonItem_SJ.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_SJ_SZ})
        Me.ButtonItem_SJ.Text = "数据"
        '
        'ButtonItem_SJ_SZ
        '
        Me.ButtonItem_SJ_SZ.Name = "ButtonItem_SJ_SZ"
        Me.ButtonItem_SJ_SZ.Text = "设置"
        '
        'ToolBar
        '
        Me.ToolBar.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ToolItem_JiZhangBen, Me.ToolItem_CCJSQ, Me.ToolItem_TiXing})
        Me.ToolBar.Name = "ToolBar"
        Me.ToolBar.TabStop = False
        '
        'ToolItem_JiZhangBen
        '
        Me.ToolItem_JiZhangBen.Name = "ToolItem_JiZhangBen"
        Me.ToolItem_JiZhangBen.Text = "记账本"
        '
        'ToolItem_CCJSQ
        '
        Me.ToolItem_CCJSQ.Name = "ToolItem_CCJSQ"
        Me.ToolItem_CCJSQ.Text = "尺寸计算"
        '
        'ToolItem_TiXing
        '
        Me.ToolItem_TiXing.Name = "ToolItem_TiXing"
        Me.ToolItem_TiXing.Text = "提醒"
        '
        'GongNengBar
        '
        Me.GongNengBar.Dock = System.Windows.Forms.DockStyle.Left
        Me.GongNengBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.GongNengBar_YeWuKaiDan, Me.GongNengBar_KeHuChongZhi, Me.GongNengBar_XFHZ})
        Me.GongNengBar.Name = "GongNengBar"
        Me.GongNengBar.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.GongNengBar.TabStop = False
        '
        'GongNengBar_YeWuKaiDan
        '
        Me.GongNengBar_YeWuKaiDan.Name = "GongNengBar_YeWuKaiDan"
        Me.GongNengBar_YeWuKaiDan.Text = "业务开单"
        '
        'GongNengBar_KeHuChongZhi
        '
        Me.GongNengBar_KeHuChongZhi.Name = "GongNengBar_KeHuChongZhi"
        Me.GongNengBar_KeHuChongZhi.Text = "客户充值"
        '
        'GongNengBar_XFHZ
        '
        Me.GongNengBar_XFHZ.Name = "GongNengBar_XFHZ"
        Me.GongNengBar_XFHZ.Text = "消费汇总"
        '
        'StatusBar
        '
        Me.StatusBar.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.StatusBar.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem_LoginName, Me.LabelItem_Date})
        Me.StatusBar.Name = "StatusBar"
        Me.StatusBar.BarType = DevComponents.DotNetBar.eBarType.StatusBar
        Me.StatusBar.TabStop = False
        '
        'LabelItem_LoginName
        '
        Me.LabelItem_LoginName.Name = "LabelItem_LoginName"
        Me.LabelItem_LoginName.Text = "操作员"
        '
        'LabelItem_Date
        '
        Me.LabelItem_Date.Name = "LabelItem_Date"
        Me.LabelItem_Date.Text = "日期"
        '
        'MainBarDockSite
        '
        Me.MainBarDockSite.Controls.Add(Me.PanelDockContainer_YWKD)
        Me.MainBarDockSite.Controls.Add(Me.PanelDockContainer_XFHZ)
        Me.MainBarDockSite.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MainBarDockSite.Name = "MainBarDockSite"
        Me.MainBarDockSite.TabIndex = 0
        '
        'PanelDockContainer_YWKD
        '
        Me.PanelDockContainer_YWKD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDockContainer_YWKD.Name = "PanelDockContainer_YWKD"
        Me.PanelDockContainer_YWKD.Visible = False
        '
        'PanelDockContainer_XFHZ
        '
        Me.PanelDockContainer_XFHZ.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PanelDockContainer_XFHZ.Name = "PanelDockContainer_XFHZ"
        Me.PanelDockContainer_XFHZ.Visible = False
        '
        'PSBmain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 650)
        Me.Controls.Add(Me.MainBarDockSite)
        Me.Controls.Add(Me.GongNengBar)
        Me.Controls.Add(Me.ToolBar)
        Me.Controls.Add(Me.MenuBar)
        Me.Controls.Add(Me.StatusBar)
        Me.Name = "PSBmain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "印刷业务开单"
        Me.MainBarDockSite.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents StatusBar As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_LoginName As DevComponents.DotNetBar.LabelItem
    Friend WithEvents DotNetBarManager1 As DevComponents.DotNetBar.DotNetBarManager
    Friend WithEvents DockSite4 As DevComponents.DotNetBar.DockSite
    Friend WithEvents MainBarDockSite As DevComponents.DotNetBar.DockSite
    Friend WithEvents MainBar As DevComponents.DotNetBar.Bar
    Friend WithEvents MainPanelDockContainer_DaoHang As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents MainDockContainerItem_DaoHang As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents DockSite1 As DevComponents.DotNetBar.DockSite
    Friend WithEvents GongNengBar As DevComponents.DotNetBar.Bar
    Friend WithEvents GongNengPanelDockContainer As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents GongNengDockContainerItem As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents DockSite2 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite3 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite5 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite6 As DevComponents.DotNetBar.DockSite
    Friend WithEvents DockSite7 As DevComponents.DotNetBar.DockSite
    Friend WithEvents MenuBar As DevComponents.DotNetBar.Bar
    Friend WithEvents ToolBar As DevComponents.DotNetBar.Bar
    Friend WithEvents ToolItem_DL As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents DockSite8 As DevComponents.DotNetBar.DockSite
    Friend WithEvents MenuIten_XiTong_QuanXianSheZhi As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_ShiTu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GongNengExplorerBar As DevComponents.DotNetBar.ExplorerBar
    Friend WithEvents ExplorerBarGroupItem1 As DevComponents.DotNetBar.ExplorerBarGroupItem
    Friend WithEvents GongNengBar_KeHuGuanLi As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GongNengBar_KeHuChongZhi As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ExplorerBarGroupItem2 As DevComponents.DotNetBar.ExplorerBarGroupItem
    Friend WithEvents GongNengBar_YeWuKaiDan As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ExplorerBarGroupItem3 As DevComponents.DotNetBar.ExplorerBarGroupItem
    Friend WithEvents MenuItem_ShiTu_GongJuLan As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_ShiTu_GongNeng As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDockContainer_KHGL As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_KeHuGuanLi As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents MenuItem_ShiTu_DaoHang As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuIten_XiTong_SHOPinfo As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_QJZ As DevComponents.DotNetBar.LabelItem
    Friend WithEvents MenuIten_XiTong_JieMian As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuIten_XiTong_Exit As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuIten_XiTong_JieMian2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuIten_XiTong_MiMa As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuIten_XiTong_YeWuZiLiao As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuIten_XiTong_DingJia As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_XiTong As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GongNengBar_XiaoFeiJiLu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GongNengBar_DJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_KH As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_SJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_BZ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_KH_KHGL As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_YW_YWKD As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDockContainer_YWKD As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_YeWuKaiDan As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents MenuItem_KH_XFJL As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDockContainer_XFJL As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_XiaoFeiJiLu As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents MenuItem_KH_KHCZ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDockContainer_DJ As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_DJ As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents MenuItem_YW_TJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GongNengBar_KeHuQuJian As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GongNengBar_GJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GongNengBar_TJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GongNengBar_FH As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_JSDDingYi As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_SKDDingYi As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_YW As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_YW_KHQJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDockContainer_KHQJ As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_QJ As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents MenuItem_YW_GJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDockContainer_GJ As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_GJ As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents PanelDockContainer_TJ As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_TJ As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents PanelDockContainer_FH As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_FH As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents MenuItem_YW_FH As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_YW_HX As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDockContainer_HX As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_HX As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents GongNengBar_HX As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_YW_DJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_TJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_SJ_BF As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_SJ_HY As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_SJ_YS As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_SJ_SZ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents MenuIten_XiTong_DengLu As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolItem_DH As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolItem_KJGN As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolItem_JSQ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolItem_ZY As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolItem_HELP As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_Date As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LinkLabel_KHGL As System.Windows.Forms.LinkLabel
    Friend WithEvents LabelX_DH01 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LinkLabel_DJGL As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_LYFH As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_KHTJ As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_KHGJ As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_KHQJ As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_YWKD As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_QKHX As System.Windows.Forms.LinkLabel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents ReflectionLabel_BQXX As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents ButtonItem_BZ_Help As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_BZ_ZC As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_BZ_GX As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_BZ_ZY As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_BZ_GY As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolItem_TC As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem_ZT As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem_GJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_GJ_JSQ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_XiTong_RZ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_ShiTu_SD As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GongNengBar_YYTJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_TJ_YYTJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDockContainer_YYTJ As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_YYTJ As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents PanelDockContainer_TQBJ As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_TQBJ As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents GongNengBar_TQBJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_TJ_TQBJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GongNengBar_XFHZ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_TJ_XFHZ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDockContainer_XFHZ As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_XFHZ As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents ButtonItem_GJ_CCJGJSQ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolItem_CCJSQ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_SJ_WZ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_BZ_XZDJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_BQDingYi01 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_PrintSet As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_Buy As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_DZD As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents MenuIten_XiTong_YwWuYuan As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDockContainer_YWY As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_YWY As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents MenuItem_TJ_YWY As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GongNengBar_YWY As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents ButtonItem_GJ_KZZB As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuIten_XiTong_SheZhi As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_GJ_TX As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_GJ_DSK As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolItem_TiXing As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_DZDJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_DZDZD As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDockContainer_XS As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_XS As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents GongNengBar_XS As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_TJ_XS As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_YWQD As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_DZQD As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ToolItem_JiZhangBen As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_HXD As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem_DZHXD As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_YW_LJDJ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MenuItem_YW_DJCX As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GongNengBar_LaiJianDengJi As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GongNengBar_DengJiChaXun As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PanelDockContainer_DengJiChaXun As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents PanelDockContainer_LaiJianDengJi As DevComponents.DotNetBar.PanelDockContainer
    Friend WithEvents DockContainerItem_LaiJianDengJi As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents DockContainerItem_DengJiChaXun As DevComponents.DotNetBar.DockContainerItem
    Friend WithEvents ButtonItem_DJBQ As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LinkLabel_DJCX As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkLabel_LJDJ As System.Windows.Forms.LinkLabel
End Class
