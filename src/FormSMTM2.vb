' Scanning form that is opened through PB_Scan with a caller's grid: it keeps that grid in
' DataGridX, shows itself, then fills its lists through Bind_Unit, and closes if any step throws.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Imports FastReport
Public Class FormSMTM2
    '订单扫描
    Dim G_DataFile_MDB As String = ""
    Friend KHID As Long '当前客户编号
    Friend KHMC As String '当前客户名称
    Friend DataGridX As DataGridViewQJZ
    Dim StateFlag As Boolean

    ''' <summary>
    ''' Runs psbillingX.Startup once, before the first instance or shared member of this form is
    ''' used.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

    Friend Sub PB_Scan(ByVal DGX_QD As DataGridViewQJZ)
        Try
            DataGridX = DGX_QD
            Me.Show()
            Bind_Unit(DGX_QD.CurrentRow.Index)
        Catch ex As Exception
            Me.Close()
        End Try
    End Sub

#Region "订单导入"

    Private Sub Bind_Unit(ByVal Index As Integer)
        Try
            ' Cleared first so that calling this again does not add the names twice.
            ComboBoxItem_YWLB.Items.Clear() '先清除
            '如果要绑定一个变量的情况：
            ComboBoxItem_RiQi.SelectedIndex = 0
            ComboBoxItem_YWLB.Items.AddRange(psbillingX.GetYWYName)

            Me.Tag = 1
            Me.Cursor = Cursors.Arrow
        Catch ex As Exception
            psbpy.ClsPSB.WriteErr(ex.Message, ex.StackTrace)
        End Try
    End Sub


    Private Sub JT_AdvancedSearch(ByVal Index As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim Left_ID As Integer = DataGridX.Rows(0).Cells(0).Value

            Me.Cursor = Cursors.Arrow
        Catch ex As Exception
        Finally
            Me.Cursor = Cursors.Arrow
        End Try
    End Sub
#End Region

End Class
