' Form class using DevComponents DotNetBar controls that holds a customer record of string fields,
' a byte setting, a grid reference and a close flag; its close button handler closes the form.
Imports DevComponents.DotNetBar
Public Class Form_HX_Email
    ''' <summary>
    ''' All eight members are strings, so every value held here stays as text.
    ''' </summary>
    Public Structure KHinfo
        Dim Name As String
        Dim ID As String
        Dim FZR As String
        Dim HXRQ As String
        Dim HXFS As String
        Dim HXQQK As String
        Dim HXJE As String
        Dim HXHQK As String
    End Structure
    Friend KeHu As KHinfo
    Friend LX As Byte
    ''' <summary>
    ''' Friend access lets other code in the same assembly assign this grid.
    ''' </summary>
    Friend DataGridX As DevComponents.DotNetBar.Controls.DataGridViewX
    Private CanClose As Boolean
    Private ModelName As String
    'for exiting
    Private Sub ButtonItem_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
End Class
