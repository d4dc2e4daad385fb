''' <summary>
''' Holds a search DataTable, a ShareClass.KH and flags, and its shared constructor calls
''' psbillingX.Startup.
''' </summary>
Public Class Form_KeHuChongZhi

    Dim Dt_Search As DataTable
    Friend CUKeHu As ShareClass.KH
    Friend CZBool As Boolean

    Dim Is_Init As Boolean

    Shared Sub New()
        psbillingX.Startup()
    End Sub

End Class
