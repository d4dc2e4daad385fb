' Form class on the DotNetBar Office2007Form base, holding one Date field.
Imports DevComponents.DotNetBar
Public Class LoginRiZhi
    Inherits Office2007Form
    ''' <summary>
    ''' Dim makes this field Private, and it stays Date.MinValue until assigned.
    ''' </summary>
    Dim DateNow As Date
End Class
