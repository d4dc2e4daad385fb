' Declares part of a panel-derived control that keeps seven data tables, a current row, a size
' array, a thumbnail control, and a running amount and count.
Imports System.Data.OleDb
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D
Imports FastReport
Partial Public Class UserControl_KHGJ
    Inherits DevComponents.DotNetBar.PanelX
    ''' <summary>
    ''' Runs once, before the first instance or shared member is used.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub
    Private m_Flag As Boolean
    Private m_Table1 As DataTable
    Private m_Table2 As DataTable
    Private m_Table3 As DataTable
    Private m_Table4 As DataTable
    Private m_Table5 As DataTable
    Private m_Table6 As DataTable
    Private m_Table7 As DataTable
    Private m_CurrentRow As DataRow
    Private m_Sizes() As CC
    Private m_ThumbnailControl As UserControlSLT
    Private m_Amount As Double
    Private m_Count As Integer
    Public Structure CC
        Dim CD As Single
        Dim KD As Single
    End Structure
End Class
