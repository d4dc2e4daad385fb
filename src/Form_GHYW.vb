''' <summary>
''' Exposes a Boolean and an Integer to code elsewhere in the assembly.
''' </summary>
Public Class Form_GHYW

    '窗体全局变量
    Friend YW_KHLX As Boolean
    Friend SelRow As Integer

End Class
