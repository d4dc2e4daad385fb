' Holds report, dataset, XML and date-range query fields, and calls psbillingX.Startup once before
' the class is first used.
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls

Partial Public Class UserControl_YYTJ


    Private report1 As FastReport.Report
    Dim ds1 As DataSet
    Dim xDocument As System.Xml.XmlDocument
    Public Structure Work
        Dim TJFS As Byte
        Dim Sdate As Date
        Dim Edate As Date
        Dim ChaXinStr As String
    End Structure
    Private TongJi_XiTong As Long
    Dim MonFlag As Boolean
    Dim DW As Date

    ''' <summary>
    ''' The runtime runs this once, before the first instance is created or any shared member is
    ''' accessed.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

End Class
