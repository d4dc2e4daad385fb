' Keeps form state: a DataTable and a first-selection flag.
Imports System.Data
Imports Microsoft.VisualBasic
Partial Public Class Form_QuanXian

    Dim YHTable As DataTable
    Dim IsFirstSelect As Boolean

End Class
