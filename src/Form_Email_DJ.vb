' Another form closed by its close button, whose shared constructor likewise calls
' psbillingX.Startup once before the class is first used.
Imports FastReport
Imports ShareClass
Imports DevComponents.DotNetBar
Imports System.Data.OleDb

Public Class Form_Email_DJ

    Friend LX As Byte

    Private Sub ButtonItem_Close_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Close.Click
        Me.Close()
    End Sub

    Shared Sub New()
        psbillingX.Startup()
    End Sub

    Dim OK As Boolean
    ''' <summary>
    ''' ShareClass.KHX is a separate type from the KHX nested in Form_EDZD.
    ''' </summary>
    Friend KHinfo As ShareClass.KHX

    Dim TableA As DataTable
    Dim TableB As DataTable
    Friend JKZT As String
    Friend ZQK As String
    Friend ZHYE As String
    Friend ZHFS As String

    Dim EmailFilePath As String

End Class
