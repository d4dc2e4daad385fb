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

    Private Sub ButtonItem_GJ_KZZB_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_GJ_KZZB.Click, ToolItem_JiZhangBen.Click
        Form_KZZB.Show()
        Form_KZZB.Activate()
    End Sub
End Class
