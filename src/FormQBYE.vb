' Forces a full garbage collection once a background worker finishes running.
Imports DevComponents.DotNetBar
Partial Public Class FormQBYE
    Private Sub Worker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs)
        GC.Collect()
    End Sub
End Class
