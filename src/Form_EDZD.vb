' A form whose close button closes it; its shared constructor calls psbillingX.Startup once,
' before the class is first used.
Imports FastReport
Imports ShareClass
Imports DevComponents.DotNetBar

Public Class Form_EDZD

    Dim Print_YN As Boolean
    Friend LX As Byte
    Friend CuTableA As DataTable
    Friend CuTableB As DataTable
    Friend PrintYN1 As Boolean

    Private Sub ButtonItem_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Close.Click
        Me.Close()
    End Sub

    Shared Sub New()
        psbillingX.Startup()
    End Sub

    ''' <summary>
    ''' A value type, so assigning it to KHinfo copies all four fields.
    ''' </summary>
    Public Structure KHX
        Dim Name As String
        Dim ID As Integer
        Dim ZhangQi As String
        Dim Man As String
    End Structure

    Friend KHinfo As KHX
    Dim EmailFilePath As String

End Class
