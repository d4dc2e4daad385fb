Partial Public Class UserControl_HX
    ''' <summary>
    ''' Class-level Dim fields are private to this class.
    ''' </summary>
    Dim KH As ShareClass.KH
    ''' <summary>
    ''' Starts False until assigned.
    ''' </summary>
    Dim bl As Boolean
    ''' <summary>
    ''' n and n2 both start at zero.
    ''' </summary>
    Dim n As Integer
    Dim n2 As Integer
End Class
