Imports DevComponents.DotNetBar
Partial Public Class Form_SMTM2

End Class
