''' <summary>
''' Partial form whose shared constructor calls psbillingX.Startup before first use.
''' </summary>
Public Class Form_KZLB

    Dim Is_Init As Boolean

    Shared Sub New()
        psbillingX.Startup()
    End Sub

End Class
