''' <summary>
''' Exposes a grid row and a DataGridViewQJZ grid to code elsewhere in the assembly.
''' </summary>
Public Class Form_Email_FH
    Friend MyData As DataGridViewRow
    Friend DataGridViewX_QingDan As DataGridViewQJZ
End Class
