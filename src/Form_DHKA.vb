''' <summary>
''' An Office2007-style DotNetBar form whose Friend id is set to 1 by ButtonX1_Click, with
''' psbillingX.Startup run once per type.
''' </summary>
Public Class Form_DHKA
    Inherits DevComponents.DotNetBar.Office2007Form
    Friend id As Integer
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        id = 1
    End Sub

    Shared Sub New()
        psbillingX.Startup()
    End Sub
End Class
