''' <summary>
''' An Office2007-style DotNetBar form that holds table, selection and KH fields, and calls
''' psbillingX.Startup once before the type is first used.
''' </summary>
Public Class Form_ChaZhaoKeHu
    Inherits DevComponents.DotNetBar.Office2007Form
    Dim Dt As DataTable
    Friend KHZL As ShareClass.KH
    Dim iSelectMK As Integer
    Dim iAryMK() As Integer
    Dim bKS As Boolean


    Dim OldTable As DataTable

    Shared Sub New()
        psbillingX.Startup()
    End Sub

End Class
