Public Class Form_HeXiao
    ''' <summary>
    ''' Assigning a DataTable here shares the reference, so edits reach the caller's table.
    ''' </summary>
    Friend CuTableA As DataTable '源
    Friend CuTableB As DataTable '目标

End Class
