' Holds six DataTable fields per form, and its shared constructor calls psbillingX.Startup once
' before the class is first used.
Partial Public Class StandardPricingForm
    Dim Table1 As DataTable
    Dim Table2 As DataTable
    Dim Table3 As DataTable
    Dim Table4 As DataTable
    Dim Table5 As DataTable
    Dim Table6 As DataTable

    Shared Sub New()
        psbillingX.Startup()
    End Sub
End Class
