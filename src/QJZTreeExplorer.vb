Imports DevComponents.DotNetBar

''' <summary>
''' TreeView subclass, so node storage and drawing come from the Windows Forms base.
''' </summary>
Public Class QJZTreeExplorer
    Inherits System.Windows.Forms.TreeView

End Class
