''' <summary>
''' Class whose only code runs psbillingX.Startup once, before first use.
''' </summary>
Public Class JMJieSuo

    Shared Sub New()
        psbillingX.Startup()
    End Sub

End Class
