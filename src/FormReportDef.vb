Partial Public Class FormReportDef

End Class
