' Form class inheriting DotNetBar's Office2007Form window, adding no members in this declaration.
Imports DevComponents.DotNetBar
Public Class SHOPinfoForm
    Inherits Office2007Form

End Class
