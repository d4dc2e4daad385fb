Partial Public Class FormAbout

End Class
