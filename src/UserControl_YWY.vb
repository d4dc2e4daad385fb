' Declares state for the partial UserControl_YWY class: a Work structure pairing start and end
' dates with a string, plus fields for a FastReport report, a DataSet, an XmlDocument, a Boolean
' flag and a date.
Imports DevComponents.DotNetBar
Imports System.Data
Imports DevComponents.DotNetBar.Metro
Imports System.Windows.Forms
Imports System.Xml
Imports PSBillingTrial.basicclass
Imports FastReport
Partial Public Class UserControl_YWY
    '############################################################################################
    Public Structure Work
        Dim Sdate As DateTime
        Dim Edate As DateTime
        Dim ChaXinStr As String
    End Structure
    Private m_Report As FastReport.Report  '报表1
    Private m_DataSet As DataSet

    Private m_XmlDoc As XmlDocument
    Private m_IsFirst As Boolean
    Private m_Date As DateTime
    '############################################################################################
End Class
