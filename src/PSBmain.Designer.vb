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
