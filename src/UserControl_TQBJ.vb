' Holds a FastReport report, a DataSet and an XmlDocument as private state of a control, and
' defines a public Work structure that pairs a start and end date with byte and string fields.
Imports System.Windows.Forms
Imports System.Management
Imports DevComponents.DotNetBar
Imports DevComponents
Imports DevComponents.AdvTree
Imports FastReport
Imports FastReport.Utils
Imports FastReport.Barcode
Imports psbpy.DataBase

Public Class UserControl_TQBJ

    Private report As FastReport.Report
    Private ds As DataSet
    Private m_Xdoc As Xml.XmlDocument
    Private Ecri As Boolean

    Public Structure Work
        Public TJFS As Byte
        Public Sdate As Date
        Public Edate As Date
        Public ChaXinStr As String
        Public TJNR As Byte
    End Structure

End Class
