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

    Private Sub MenuItem_TJ_XFHZ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles MenuItem_TJ_XFHZ.Click, GongNengBar_XFHZ.Click
        If PanelDockContainer_XFHZ.Controls.Count = 0 Then PanelDockContainer_XFHZ.Controls.Add(New UserControl_XFHZ With {.Dock = DockStyle.Fill})
        PanelDockContainer_XFHZ.Show()
        PanelDockContainer_XFHZ.BringToFront()
    End Sub
End Class
