''' <summary>
''' An Office2007-style DotNetBar form that calls psbillingX.Startup once before first use.
''' </summary>
Public Class Form_CZ_MiMa
    Inherits DevComponents.DotNetBar.Office2007Form

    Shared Sub New()
        psbillingX.Startup()
    End Sub

End Class
