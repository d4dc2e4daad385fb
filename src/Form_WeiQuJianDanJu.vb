' Holds form state in fields only: WQJTable, QJZT, SELRowData, and the private 客户ID and 选择过KH.
Option Explicit On


Imports System.Data.OleDb

Imports DevComponents.DotNetBar
Imports System.Windows.Forms

Partial Public Class Form_WeiQuJianDanJu
    Friend WQJTable As DataTable, QJZT As Byte
    Private 客户ID As Long
    Friend SELRowData As DataRow
    Private 选择过KH As Boolean

End Class
