' Stand-in for the PinYin library, which can't be had here: PYService is declared and never called.
Namespace PinYin
    Public Class PYService
    End Class
End Namespace
