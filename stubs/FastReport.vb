' Stand-in for the FastReport reporting library, which can't be had here: only the types that the
' project's files declare. Nothing in the code prints, so nothing more.
Namespace FastReport
    Public Class Report
        Inherits System.ComponentModel.Component
    End Class
End Namespace
Namespace FastReport.Preview
    Public Class PreviewControl
        Inherits System.Windows.Forms.UserControl
    End Class
End Namespace
Namespace FastReport.Design.StandardDesigner
    Public Class DesignerControl
        Inherits System.Windows.Forms.UserControl
    End Class
End Namespace
