''' <summary>
''' Lists a customer's write-off records and the settlement slips behind them.
''' </summary>
Public Class Form_HXJL
    Private CanClose As Boolean
    Private Sub ButtonItem_Del_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
    End Sub

End Class
