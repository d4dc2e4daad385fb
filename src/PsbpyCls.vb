Namespace Global.psbpy

    ''' <summary>Helpers that screens share: tooltips, logged check items, the amount rule, the error log.</summary>
    Public Class ClsPSB

        ''' <summary>Gives each item of the bar that has no tooltip its own text as tooltip.</summary>
        Public Shared Sub SetSuperTooltip(ByVal bar As DevComponents.DotNetBar.Bar)
            For Each item In bar.Items
                If String.IsNullOrEmpty(item.Tooltip) Then item.Tooltip = item.Text
            Next
        End Sub

        ''' <summary>Writes each change of the check items into the operation log.</summary>
        Public Shared Sub rzdjz(ByVal items As DevComponents.DotNetBar.CheckBoxItem())
            For Each item In items
                AddHandler item.CheckedChanged, Sub(s, e) ClsJY.RZ(PSBillingTrial.ShareClass.CuUser.Name1, 0, item.Text, If(item.Checked, "勾选", "取消勾选"), "", 0)
            Next
        End Sub

        ''' <summary>Whether the key may go into an amount that now reads text: digits, and one decimal point.</summary>
        Public Shared Function Cmpinput(ByVal key As Char, ByVal text As String) As Boolean
            Return Char.IsDigit(key) OrElse (key = "."c AndAlso Not text.Contains("."))
        End Function

        ''' <summary>Appends the error, with the time, to err.log beside the data file.</summary>
        Public Shared Sub WriteErr(ByVal message As String, ByVal stackTrace As String)
            Dim file = IO.Path.Combine(IO.Path.GetDirectoryName(PSBillingTrial.ShareClass.DBfileName), "err.log")
            IO.File.AppendAllText(file, Now.ToString("yyyy-MM-dd HH:mm:ss") + " " + message + vbCrLf + stackTrace + vbCrLf)
        End Sub
    End Class

    Public Class ClsDS
        ''' <summary>Runs the SQL on the data file.</summary>
        Public Shared Sub OpreateDBBySql(ByVal sql As String)
            PSBillingTrial.psbillingX.ModifyData(sql)
        End Sub
    End Class

    ''' <summary>The operation log (table CaoZuoRiZhi).</summary>
    Public Class ClsJY
        ''' <summary>The action "add".</summary>
        Public Const Tianjia As String = "添加"

        ''' <summary>Writes a row into the operation log and counts it in count.</summary>
        Public Shared Sub RZ(ByVal user As String, ByRef count As Integer, ByVal text As String, ByVal action As String, ByVal extra As String, ByVal kind As Integer)
            PSBillingTrial.psbillingX.ModifyData("INSERT INTO CaoZuoRiZhi (CZY, NeiRong, DongZuo, BeiZhu, LeiXing, ShiJian) VALUES (?, ?, ?, ?, ?, ?)", user, text, action, extra, kind, Now)
            count += 1
        End Sub

        ''' <summary>Whether the current user may change an entry's status (状态).</summary>
        Public Shared ReadOnly Property IsZTTZ As Boolean
            Get
                Return PSBillingTrial.ShareClass.CuUser.ItemDSK
            End Get
        End Property
    End Class

    Public Class ClsLicaiSK
        ''' <summary>The sum of the 金额 column (JinEr) over the rows of the page that holds the current row.</summary>
        Public Shared Function Get_PageCountJE(ByVal grid As PSBillingTrial.DataGridViewQJZ) As Decimal
            Dim page = grid.PageOf(Math.Max(grid.CurrentCellAddress.Y, 0))
            Dim rows = grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow AndAlso grid.PageOf(r.Index) = page)
            Dim sum As Decimal
            For Each r In rows
                Dim v = r.Cells("JinEr").Value
                If IsNumeric(v) Then sum += CDec(v)
            Next
            Return sum
        End Function
    End Class

End Namespace
