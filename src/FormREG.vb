Partial Public Class FormREG

End Class
