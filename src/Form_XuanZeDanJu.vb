' Carries a DataTable and an ID for the form, and clears the table reference while the form
' closes.
Imports DevComponents.DotNetBar

Partial Public Class Form_XuanZeDanJu
    Friend DanJuTable As DataTable
    Friend ID As Long

    Private Sub Form_XuanZeDanJu_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Only this form's reference is cleared; the table itself is not disposed here.
        Me.DanJuTable = Nothing
    End Sub
End Class
