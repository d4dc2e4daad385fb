''' <summary>
''' Partial form whose shared constructor calls psbillingX.Startup before first use.
''' </summary>
Public Class Form_KD_ZheKou

    Shared Sub New()
        psbillingX.Startup()
    End Sub

End Class
