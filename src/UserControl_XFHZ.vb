' Each time the control becomes visible, it sets both date pickers to defaultDate, makes the print
' button bold and sizes the summary grid's row headers to fit its row count; it also holds report,
' dataset and XML fields.
Imports System.Data.SqlClient
Imports System.Management.ManagementObjectSearcher
Imports System.Management.ManagementObjectCollection
Partial Public Class UserControl_XFHZ


    Dim report As FastReport.Report  '报表公共变量
    '声明数据集
    Dim dataSet As DataSet
    Dim xmlDocument As Xml.XmlDocument
    Dim queryFlag As Boolean
    Dim defaultDate As DateTime

    Shared Sub New()
        psbillingX.Startup()
    End Sub

    Private Sub InitializeView()
        Me.ButtonItem_print2.FontBold = True
        DateTimeInput1.Value = defaultDate
        DateTimeInput2.Value = defaultDate
        MySetDataGridViewRowHeadersWidth(Me.DataGridViewQJZ_TJ) '设置行头自动适应宽度
    End Sub

    Private Sub UserControl_XFHZ_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles Me.VisibleChanged
        ' This runs on every show, so the dates are reset each time; hiding the control does
        ' nothing.
        If Me.Visible Then InitializeView()
    End Sub

    ''' <summary>Sets the row-header width to fit the widest row number, the grid's row count.</summary>
    Friend Shared Sub MySetDataGridViewRowHeadersWidth(ByVal grid As DataGridView)
        ' For 150 rows it measures the text "150" and adds 24 pixels of padding.
        grid.RowHeadersWidth = TextRenderer.MeasureText(grid.RowCount.ToString(), grid.Font).Width + 24
    End Sub
    Public Structure Work
        Dim Sdate As Date
        Dim Edate As Date
        Dim ChaXinStr As String
    End Structure


End Class
