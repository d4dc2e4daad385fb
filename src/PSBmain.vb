Imports System.Data.OleDb
Imports PSBillingX.psbinterface
Partial Public Class PSBmain
    Inherits DevComponents.DotNetBar.Office2007Form
    Private blnIsOperate, blnHasModule, blnCopy As Boolean

    ''' <summary>
    ''' Runs once, before the first PSBmain instance or shared member is used.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

    Private Sub MenuIten_XiTong_Exit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuIten_XiTong_Exit.Click
        Me.Close()
    End Sub

    Private Sub MenuItem_YW_YWKD_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem_YW_YWKD.Click, GongNengBar_YeWuKaiDan.Click
        If PanelDockContainer_YWKD.Controls.Count = 0 Then PanelDockContainer_YWKD.Controls.Add(New UserControl_YWKD With {.Dock = DockStyle.Fill})
        PanelDockContainer_YWKD.Show()
        PanelDockContainer_YWKD.BringToFront()
    End Sub
End Class
