' Form class built on the DotNetBar Office2007Form window; it declares no members here.
Imports DevComponents.DotNetBar
Imports FastReport
Public Class LoginForm
    Inherits Office2007Form

End Class
