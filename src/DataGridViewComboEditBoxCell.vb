''' <summary>
''' Combo box grid cell that adds only a public parameterless constructor to its base.
''' </summary>
Public Class DataGridViewComboEditBoxCell
    Inherits DataGridViewComboBoxCell

    Public Sub New()
    End Sub
End Class
