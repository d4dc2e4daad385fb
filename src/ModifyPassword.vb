' Form class deriving from DotNetBar's Office2007Form, declaring no members of its own here.
Imports DevComponents.DotNetBar
Public Class ModifyPassword
    Inherits Office2007Form

End Class
