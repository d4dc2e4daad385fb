Partial Public Class Form_FSYJ

End Class
