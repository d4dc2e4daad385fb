' A DataGridViewComboBoxColumn subclass that adds no members of its own.
Imports System.Windows.Forms
Public Class DataGridViewComboEditBoxColumn
    Inherits DataGridViewComboBoxColumn

End Class
