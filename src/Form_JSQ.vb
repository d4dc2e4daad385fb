Public Class Form_JSQ

    Dim Is_ResizeMessage As Boolean

    ''' <summary>
    ''' Runs once, before the first instance of this form is created.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

    Private Sub Form_JSQ_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Releases the form's controls even when it was shown with ShowDialog, which does not
        ' dispose on close.
        Me.Dispose()
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Call CalculateMianJi()
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub

End Class
