' Adds a private Boolean field, Edit_Dept, which starts as False.
Partial Public Class Form_YWY
    Dim Edit_Dept As Boolean
End Class
