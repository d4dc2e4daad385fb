' A user control holding paging fields, two data tables and an ID-name structure array, whose
' shared constructor calls psbillingX.Startup once before the class is first used.
Imports psbpy
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.SuperGrid
Imports DevComponents.AdvTree
Imports DevComponents.Editors
Imports DevComponents.DotNetBar
Imports System.Data.OleDb

Public Class UserControl_KHGL
    Dim Flag_YeHao As Boolean
    Dim YeShu_Current As Integer
    Dim YeHao_Current As String
    Dim DataTable_GJZ_QuanBu As DataTable
    Dim DataTable_KHGL As DataTable
    Public Structure WL
        Dim ID As Integer
        Dim Name As String
    End Structure
    Dim intWLLen() As Integer
    Dim WLSet() As WL

    ''' <summary>
    ''' Visual Basic runs a shared constructor once per application domain, before the first
    ''' instance is created, so Startup always completes before any control of this class is built.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub
End Class
