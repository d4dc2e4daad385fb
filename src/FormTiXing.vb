' Form whose shared constructor runs psbillingX.Startup once before first use.
Imports System.Data.OleDb
Public Class FormTiXing
    Dim DaiBanTable As DataTable '待办信息
    Dim LastTime As Date

    Shared Sub New()
        psbillingX.Startup()
    End Sub
End Class
