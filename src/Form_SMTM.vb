' Closes the dialog with an OK result when ButtonX1 is clicked; the friend fields are for other
' code to set.
Option Explicit On

Imports System.Windows.Forms
Partial Public Class Form_SMTM
    Friend DataGridX As DataGridViewQJZ, KHname As String, KHID As Long

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        CloseForm()
    End Sub

    Private Sub CloseForm()
        ' Setting this before Close lets a ShowDialog caller read OK.
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

End Class
