Imports System.Data.OleDb
Imports PSBillingX.psbinterface
Partial Public Class PSBmain
    Inherits DevComponents.DotNetBar.Office2007Form
    Private blnIsOperate, blnHasModule, blnCopy As Boolean

    ''' <summary>
    ''' Runs once, before the first PSBmain instance or shared member is used.
    ''' </summary>
    Shared Sub New()
        ' Because this runs in the shared constructor, an exception thrown here surfaces as a
        ' TypeInitializationException, and PSBmain cannot be used for the rest of the run.
        psbillingX.Startup()
    End Sub

    Private Sub MenuIten_XiTong_Exit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuIten_XiTong_Exit.Click
        Me.Close()
    End Sub

    Private Sub ButtonItem_GJ_CCJGJSQ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_GJ_CCJGJSQ.Click, ToolItem_CCJSQ.Click
        ' Each click builds a new modeless window owned by this form, so repeated clicks open
        ' separate copies; owned windows minimize and close with their owner.
        Call New Form_JSQ().Show(Me)
    End Sub

    Private Sub ButtonItem_GJ_TX_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_GJ_TX.Click, ToolItem_TiXing.Click
        Call New FormTiXing().Show(Me)
    End Sub

    Private Sub MenuItem_KH_KHCZ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem_KH_KHCZ.Click, GongNengBar_KeHuChongZhi.Click
        Call New Form_KeHuChongZhi().Show(Me)
    End Sub

    Private Sub MenuItem_TJ_XFHZ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem_TJ_XFHZ.Click, GongNengBar_XFHZ.Click
        ' The lambda defers building the view, so it is only created on the first show of this
        ' panel.
        ShowDocked(PanelDockContainer_XFHZ, Function() New UserControl_XFHZ)
    End Sub

    ''' <summary>Brings a docked panel to the front, putting its view in the first time.</summary>
    Private Sub ShowDocked(ByVal panel As Control, ByVal makeView As Func(Of Control))
        ' An empty panel is the only marker of a first show, so a panel that already holds any
        ' control never gets its view.
        If panel.Controls.Count = 0 Then
            Dim view As Control = makeView()
            ' Filling makes the view resize with its panel.
            view.Dock = DockStyle.Fill
            panel.Controls.Add(view)
        End If
        panel.Show()
        ' Needed when several docked panels share the same area, so this one ends up on top.
        panel.BringToFront()
    End Sub

    Private Sub ButtonItem_SJ_SZ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_SJ_SZ.Click
        ' ShowDialog does not dispose the form when it closes, so Using releases it afterwards.
        Using f As New AutoDB
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub MenuIten_XiTong_YeWuZiLiao_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuIten_XiTong_YeWuZiLiao.Click
        Using f As New BasicDataForm
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ButtonItem_GJ_DSK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_GJ_DSK.Click
        Form_DSK.Show()
    End Sub

    Private Sub MenuItem_YW_YWKD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem_YW_YWKD.Click, GongNengBar_YeWuKaiDan.Click
        ShowDocked(PanelDockContainer_YWKD, Function() New UserControl_YWKD)
    End Sub

    Private Sub ButtonItem_GJ_KZZB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_GJ_KZZB.Click, ToolItem_JiZhangBen.Click
        Form_KZZB.Show()
        ' Show alone may leave an already open window behind others; Activate gives it focus.
        Form_KZZB.Activate()
    End Sub
End Class
