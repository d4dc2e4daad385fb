' Holds the form's Friend and private fields, and closes the form when the bar's close button is
' clicked.
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports System.Windows.Forms


Public Class Form_XS_Email
    Friend LX As Byte
    Friend KHMC As String
    Friend KHID As String
    Friend DateX As String
    Friend DataGridX As DataGridViewQJZ
    Dim FlagA As Boolean
    Dim StrA As String

#Region "BarA"
    Private Sub ButtonItem_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Close.Click
        ' Close disposes a form shown modelessly, but only hides one shown with ShowDialog.
        Me.Close()

    End Sub
#End Region

End Class
