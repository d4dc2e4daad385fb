Partial Public Class UserControlSLT

End Class
