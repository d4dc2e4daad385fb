' Lists DingE records in a grid, filtered by one day or a date range and optionally by expense
' category, and adds, edits and deletes them through the EditDaiKuanDate dialog. Each filter or
' page-size change resets YeNumber to 1, calls Load_Data to reload every matching row into
' DataGridViewQJZ1, then calls Load_Yeshu to hide the rows outside the current page. Load_Data
' must run before Load_Yeshu, because paging works only on rows already in the grid. Add and
' delete shift the XuHao of other records so the numbering has no gaps or duplicates.
Imports psbpy
Imports DevComponents.DotNetBar.Controls
Imports System.Drawing.Printing
Partial Public Class Form_KZZB
    Dim SelectedRowsCount() As Integer
    ''' <summary>
    ''' True while an add is in progress and False during an edit; each button handler sets it
    ''' first.
    ''' </summary>
    Dim AddEdit As Boolean
    Friend BiaoName As String
    Friend BiaoNameCategory As String
    ''' <summary>
    ''' One-based page currently shown; reset to 1 whenever the filter or page size changes, and
    ''' kept within 1..ZongYeShu by the previous and next buttons.
    ''' </summary>
    Dim YeNumber As Integer

    ''' <summary>
    ''' A Shared constructor runs once, before the first instance is created, so psbillingX.Startup
    ''' is done before any form queries it.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

    ' Form Load Sub
    Private Sub Form_KZZB_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The range pickers default to the first and last day of the current month, worked out
        ' from the current time formatted as "yyyy/MM/dd HH:mm:ss".
        DateTimeInput01.Value = Psbpy1.FirstMonthDay(My.Computer.Clock.LocalTime.ToString("yyyy/MM/dd HH:mm:ss"))
        DateTimeInput02.Value = Psbpy1.LastMonthDay(My.Computer.Clock.LocalTime.ToString("yyyy/MM/dd HH:mm:ss"))
        DateTimeInput_KZ.Value = My.Computer.Clock.LocalTime.ToShortDateString
        ' Load_Data runs before Add_KZRY fills the category list, so the first query is built from
        ' whatever the check boxes and category box hold at that moment.
        Load_Data()
        ComboBoxItem_LB.Visible = False
        Add_KZRY()
        YeNumber = 1
    End Sub
    ' Load Data Sub
    Private Sub Load_Data()
        psbillingX.UsingLocalDingE = True
        Dim dd As ADODB.Recordset
        ' CheckBoxItemA chooses a date range over a single day, and CheckBoxItemB drops the
        ' category filter. For example, A checked and B unchecked gives category LIKE plus DateA
        ' between DateTimeInput01 and DateTimeInput02, ordered by date and then XuHao.
        If CheckBoxItemA.Checked = False AndAlso CheckBoxItemB.Checked = False Then
            ' The category text gets a leading % and its single quotes doubled, so a quote in a
            ' name stays inside the SQL string literal.
            psbillingX.SqlDingE = " DingE.LeiBei like '%" + Replace(ComboBoxItem_LB.Text, "'", "''") + "' and  DingE.DateA=datevalue('" + DateTimeInput_KZ.Text + "') order by DingE.XuHao asc"
        ElseIf CheckBoxItemA.Checked = True AndAlso CheckBoxItemB.Checked = False Then
            psbillingX.SqlDingE = " DingE.LeiBei like '%" + Replace(ComboBoxItem_LB.Text, "'", "''") + "' and DingE.DateA between datevalue('" + DateTimeInput01.Text + "') AND datevalue('" + DateTimeInput02.Text + "')  order by DingE.DateA asc,DingE.XuHao asc "
        ElseIf CheckBoxItemA.Checked = False AndAlso CheckBoxItemB.Checked = True Then
            psbillingX.SqlDingE = " DingE.DateA=datevalue('" + DateTimeInput_KZ.Text + "')  order by DingE.XuHao asc"
        ElseIf CheckBoxItemA.Checked = True AndAlso CheckBoxItemB.Checked = True Then
            psbillingX.SqlDingE = "  DingE.DateA between datevalue('" + DateTimeInput01.Text + "') AND datevalue('" + DateTimeInput02.Text + "')  order by DingE.DateA asc,DingE.LeiBei,DingE.XuHao asc"
        End If
        ' SqlDingE holds only a condition and an ORDER BY clause, not a full statement, and it is
        ' assigned before ReadData is called.
        dd = psbillingX.ReadData("DingE")
        Dim i As Integer = 1
        SelectedRowsCount = New Integer(dd.RecordCount - 1) {}
        With DataGridViewQJZ1
            .Rows.Clear()
            ' An empty result skips the loop and leaves the grid cleared. Fields are copied by
            ' position, field dc into column dc, so the grid's columns must follow DingE's field
            ' order: ID, XuHao, DateA, LeiBei, MingCheng, JinEr, BeiZhu and so on.
            Do While (dd.RecordCount > 0 AndAlso dd.EOF = False)
                .Rows.Add()
                For dc = 0 To .ColumnCount - 1
                    ' DateTime-typed cells get the short date string, and every other cell gets
                    ' the field converted with CStr.
                    If .Rows(i - 1).Cells(dc).ValueType.Name = "DateTime" Then
                        .Rows(i - 1).Cells(dc).Value = dd.Fields(dc).Value.ToShortDateString
                    Else
                        .Rows(i - 1).Cells(dc).Value = CStr(dd.Fields(dc).Value)
                    End If
                Next
                dd.MoveNext()
                i = i + 1
            Loop
            dd.Close()
        End With
        ' Column 0 holds the ID and is hidden; edit and delete read it back to find the record.
        ' Column 1 holds XuHao.
        DataGridViewQJZ1.Columns(0).Visible = False
        DataGridViewQJZ1.Columns(1).MinimumWidth = 60
        DataGridViewQJZ1.Columns(2).MinimumWidth = 130
        DataGridViewQJZ1.Columns(3).MinimumWidth = 60
        DataGridViewQJZ1.Columns(4).MinimumWidth = 200
        DataGridViewQJZ1.Columns(5).MinimumWidth = 150
        DataGridViewQJZ1.Columns(6).MinimumWidth = 150
        DataGridViewQJZ1.Columns(7).MinimumWidth = 90
        DataGridViewQJZ1.Columns(8).MinimumWidth = 90
        With DataGridViewQJZ1
            ' Sorting is off so the row order stays the query's order. The positioning after add,
            ' edit and delete treats the row index as XuHao - 1, and paging works by row index.
            .Columns(1).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(2).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(3).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(4).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(5).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(6).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(7).SortMode = DataGridViewColumnSortMode.NotSortable
            .Columns(8).SortMode = DataGridViewColumnSortMode.NotSortable
        End With
        users1.Users = users1.Newusers
        Psbpy1.AccessPowerReadafterLoading_Grid(DataGridViewQJZ1)
    End Sub
    ' 添加 开支类别
    Private Sub Add_KZRY()
        Dim dd As ADODB.Recordset
        ' Fills the category dropdown with "全部" (all), followed by every CangKu Name whose Catalog
        ' is '开支类别' (expense category), sorted by name. Unlike the rebuild in
        ' ComboBoxItem_LB_TextChanged, it does not skip a stored name equal to "全部".
        ComboBoxItem_LB.ComboBoxWidth = 50
        ' DBConnect is called before users1.ReadData.
        users1.DBConnect()
        dd = users1.ReadData("CangKu", "CangKu.Catalog='开支类别' order by CangKu.Name ")
        ComboBoxItem_LB.DisplayMember = "Name"
        ComboBoxItem_LB.ValueMember = "Name"
        With ComboBoxItem_LB
            .Items.Add("全部")
            Do While (dd.RecordCount > 0 AndAlso dd.EOF = False)
                .Items.Add(dd.Fields("Name").Value)
                dd.MoveNext()
            Loop
            dd.Close()
        End With
    End Sub
    ' 添加 日期下拉选项
    Private Sub ComboBoxItem_Date_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxItem_Date.TextChanged
        ' "按日查询" (by day) shows the single date picker and sets A off and B on, giving a one-day
        ' query with no category filter. "自定义查询" (custom) shows the range pickers with both boxes
        ' checked. Any other text hides all the pickers but leaves the check boxes as they were,
        ' so the query keeps the previous mode's flags.
        YeNumber = 1
        ComboBoxEx_YeHao.Items.Clear()
        If ComboBoxItem_Date.Text = "按日查询" Then
            DateTimeInput01.Visible = False
            DateTimeInput02.Visible = False
            DateTimeInput_KZ.Visible = True
            LabelItem2.Visible = True
            LabelItem3.Visible = False
            CheckBoxItemA.Checked = False
            CheckBoxItemB.Checked = True
            ComboBoxItem_LB.Visible = False
        ElseIf ComboBoxItem_Date.Text = "自定义查询" Then
            DateTimeInput02.Visible = True
            DateTimeInput01.Visible = True
            DateTimeInput_KZ.Visible = False
            LabelItem3.Visible = True
            LabelItem2.Visible = False
            CheckBoxItemA.Checked = True
            CheckBoxItemB.Checked = True
            ComboBoxItem_LB.Visible = True
        Else
            DateTimeInput01.Visible = False
            DateTimeInput02.Visible = False
            DateTimeInput_KZ.Visible = False
            LabelItem2.Visible = False
            LabelItem3.Visible = False
        End If
        ' After the reload, the page list is rebuilt as 1..ZongYeShu and page 1 is selected.
        ' LabelX_count shows the total across all pages, since RowCount also counts hidden rows.
        Load_Data()
        Load_Yeshu()
        For i = 1 To ZongYeShu
            ComboBoxEx_YeHao.Items.Add(i)
        Next
        ComboBoxEx_YeHao.Text = 1
        LabelX_count.Text = DataGridViewQJZ1.RowCount
    End Sub
    ' 添加类别复选框 的关联查询
    Private Sub CheckBoxItemB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxItemB.Click
        ' Acts only in custom mode; it resets to page 1, then reloads and repages.
        If ComboBoxItem_Date.Text = "自定义查询" Then
            If CheckBoxItemB.Checked = True Then
                ComboBoxItem_LB.Visible = True
            Else
                ComboBoxItem_LB.Visible = False
            End If
            YeNumber = 1
            Load_Data()
            Load_Yeshu()
        End If

    End Sub
    ' 添加开支类别下拉列表
    Private Sub ComboBoxItem_LB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxItem_LB.TextChanged
        ' The page always resets, but only custom mode rebuilds the list and reruns the query. In
        ' any other mode, the cleared page list stays empty.
        YeNumber = 1
        ComboBoxEx_YeHao.Items.Clear()
        If ComboBoxItem_Date.Text = "自定义查询" Then
            Dim LeiBei As String = ComboBoxItem_LB.Text
            ' The typed text is saved first because clearing the items also clears the text. It is
            ' restored once the list is rebuilt, with this handler off so the texts set here don't re-enter it.
            RemoveHandler ComboBoxItem_LB.TextChanged, AddressOf ComboBoxItem_LB_TextChanged
            ComboBoxItem_LB.Text = ""
            ComboBoxItem_LB.Items.Clear()
            ComboBoxItem_LB.Items.Add("全部")
            Dim dd As ADODB.Recordset
            dd = users1.ReadData("CangKu", "CangKu.Catalog='开支类别' order by CangKu.Name ")
            Do While (dd.RecordCount > 0 AndAlso dd.EOF = False)
                ' Skipping a stored "全部" keeps "全部" in the list just once.
                If CStr(dd.Fields("Name").Value) <> "全部" Then
                    ComboBoxItem_LB.Items.Add(dd.Fields("Name").Value)
                End If
                dd.MoveNext()
            Loop
            dd.Close()
            ComboBoxItem_LB.Text = LeiBei
            AddHandler ComboBoxItem_LB.TextChanged, AddressOf ComboBoxItem_LB_TextChanged
            Load_Data()
            Load_Yeshu()
            For i = 1 To ZongYeShu
                ComboBoxEx_YeHao.Items.Add(i)
            Next
        End If

    End Sub
    ' 添加时间选择器
    Private Sub DateTimeInput_KZ_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimeInput_KZ.ValueChanged
        ' Changing the single-day picker reloads the data, returns to page 1 and rebuilds the page
        ' list.
        YeNumber = 1
        ComboBoxEx_YeHao.Items.Clear()
        Load_Data()
        Load_Yeshu()
        For i = 1 To ZongYeShu
            ComboBoxEx_YeHao.Items.Add(i)
        Next
    End Sub
    ' 添加按钮事件
    Private Sub ButtonItem_ADD_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_ADD.Click
        ' The new entry takes the XuHao of the selected cell. That cell's own value is used when
        ' it is Int32-typed; otherwise column 1 of its row is used if the cell sits in column 1.
        ' In any other case, or with nothing selected, SelectedXuHao stays 0.
        AddEdit = True
        Dim selectedcellcount As Integer = DataGridViewQJZ1.SelectedCells.Count
        Dim SelectedXuHao As Integer = 0
        If selectedcellcount > 0 Then
            If DataGridViewQJZ1.SelectedCells(0).ValueType.Name = "Int32" Then
                SelectedXuHao = CInt(DataGridViewQJZ1.SelectedCells(0).Value)
            ElseIf DataGridViewQJZ1.SelectedCells.Item(0).ColumnIndex = 1 Then
                SelectedXuHao = CInt(DataGridViewQJZ1.Item(1, DataGridViewQJZ1.SelectedCells(0).RowIndex).Value)
            End If
        End If
        ' The dialog is set up before ShowDialog, and OkCancel is read after it closes.
        EditDaiKuanDate.LeibieAddEdit = "添加"
        EditDaiKuanDate.DENGKUANADDEDIT = "存入"
        EditDaiKuanDate.GetDateKUANADDEDIT = My.Computer.Clock.LocalTime.ToShortDateString
        EditDaiKuanDate.ComboBoxEx_LeiBie.Text = ComboBoxItem_LB.Text
        EditDaiKuanDate.ShowDialog()
        If EditDaiKuanDate.OkCancel = True Then
            Dim dd As DataTable
            ' The highest ID first: the new entry takes the next one, so no two entries share an ID.
            dd = psbillingX.ReadData_dt("DingE", "1=1", "ID desc")
            psbillingX.RowCount = 1
            ' The shift has to come before the insert, or the new record would be shifted too.
            ' Example: with 5 selected, XuHao 5, 6, 7 become 6, 7, 8, and the new record takes 5.
            psbillingX.ModifyData("UPDATE DingE SET XuHao=XuHao+1 WHERE XuHao>=" + CStr(SelectedXuHao))
            ' Every value is sent as a quoted string, and text fields have their quotes doubled.
            ' CZY is the current user, and DateB is today's date as yyyy-MM-dd.
            psbillingX.AddData("DingE", "ID,XuHao,DateA,LeiBei,MingCheng,JinEr,BeiZhu,CZY,DateB", "'" + If(dd.Rows.Count = 0, 0, dd.Rows(0)("ID") + 1).ToString + "','" + CStr(SelectedXuHao) + "','" + EditDaiKuanDate.GetDateKUANADDEDIT + "','" + Replace(EditDaiKuanDate.ComboBoxEx_LeiBie.Text, "'", "''") + "','" + Replace(EditDaiKuanDate.MingCheng, "'", "''") + "','" + Replace(CStr(EditDaiKuanDate.ProductAmount), "'", "''") + "','" + Replace(EditDaiKuanDate.TextBoxX_BeiZhu.Text, "'", "''") + "','" + users1.UserName + "','" + My.Computer.Clock.LocalTime.ToString("yyyy-MM-dd") + "'")
            Load_Data()
            LabelX_count.Text = DataGridViewQJZ1.RowCount
            ' After the reload, the grid scrolls to row SelectedXuHao - 1, so XuHao 5 lands on row
            ' index 4. An out-of-range index, such as -1 when SelectedXuHao is 0, is swallowed,
            ' and the grid is left where it was.
            Try
                DataGridViewQJZ1.PerformLayout()
                DataGridViewQJZ1.FirstDisplayedScrollingRowIndex = SelectedXuHao - 1
                DataGridViewQJZ1.ClearSelection()
                DataGridViewQJZ1.Rows(SelectedXuHao - 1).Selected = True
            Catch ex As ArgumentOutOfRangeException
            Catch
                MessageBox.Show("")
            End Try
        End If

    End Sub
    '修改按钮
    Private Sub ButtonItem_EDIT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_EDIT.Click
        ' Edit needs whole rows selected (SelectedRows), unlike add, which accepts any cell. The
        ' dialog is prefilled from the row of the first selected cell: column 2 is the date, 3 the
        ' category, 4 the name, 6 the remark and 0 the ID.
        AddEdit = False
        Dim selectedrowcount As Integer = DataGridViewQJZ1.SelectedRows.Count
        Dim SelectedXuHao As Integer = 0
        If selectedrowcount > 0 Then
            If DataGridViewQJZ1.SelectedCells(0).ValueType.Name = "Int32" Then
                SelectedXuHao = CInt(DataGridViewQJZ1.SelectedCells(0).Value)
            ElseIf DataGridViewQJZ1.SelectedCells.Item(0).ColumnIndex = 1 Then
                SelectedXuHao = CInt(DataGridViewQJZ1.Item(1, DataGridViewQJZ1.SelectedCells(0).RowIndex).Value)
            End If
            EditDaiKuanDate.LeibieAddEdit = "修改"
            EditDaiKuanDate.DENGKUANADDEDIT = "修改"
            EditDaiKuanDate.GetDateKUANADDEDIT = CStr(DataGridViewQJZ1.Item(2, DataGridViewQJZ1.SelectedCells(0).RowIndex).Value)
            EditDaiKuanDate.ComboBoxEx_LeiBie.Text = CStr(DataGridViewQJZ1.Item(3, DataGridViewQJZ1.SelectedCells(0).RowIndex).Value)
            EditDaiKuanDate.TextBoxX_BeiZhu.Text = CStr(DataGridViewQJZ1.Item(6, DataGridViewQJZ1.SelectedCells(0).RowIndex).Value)
            EditDaiKuanDate.TextBox1.Text = CStr(DataGridViewQJZ1.Item(0, DataGridViewQJZ1.SelectedCells(0).RowIndex).Value)
            EditDaiKuanDate.TextBox2.Text = CStr(DataGridViewQJZ1.Item(4, DataGridViewQJZ1.SelectedCells(0).RowIndex).Value)
            EditDaiKuanDate.ShowDialog()
            If EditDaiKuanDate.OkCancel = True Then
                Dim dd As ADODB.Recordset
                ' The record is found by the hidden ID in column 0. Its fields are overwritten in
                ' place and saved with Update, and XuHao is left alone so the order does not
                ' change.
                dd = psbillingX.ReadRecordset("select TOP 1 * from DingE WHERE ID =" + CStr(DataGridViewQJZ1.Item(0, DataGridViewQJZ1.SelectedCells(0).RowIndex).Value))
                ' CDate parses the dialog's date text back into a date for DateA.
                dd.Fields("DateA").Value = CDate(EditDaiKuanDate.GetDateKUANADDEDIT)
                dd.Fields("LeiBei").Value = EditDaiKuanDate.ComboBoxEx_LeiBie.Text
                dd.Fields("MingCheng").Value = EditDaiKuanDate.MingCheng
                dd.Fields("JinEr").Value = EditDaiKuanDate.ProductAmount
                dd.Fields("BeiZhu").Value = EditDaiKuanDate.TextBoxX_BeiZhu.Text
                dd.Fields("CZY").Value = users1.UserName
                dd.Fields("DateB").Value = My.Computer.Clock.LocalTime.ToString("yyyy-MM-dd")
                dd.Update()
                dd.Close()
                Load_Data()
                Try
                    DataGridViewQJZ1.PerformLayout()
                    DataGridViewQJZ1.FirstDisplayedScrollingRowIndex = SelectedXuHao - 1
                    DataGridViewQJZ1.ClearSelection()
                    DataGridViewQJZ1.Rows(SelectedXuHao - 1).Selected = True
                Catch ex As ArgumentOutOfRangeException
                Catch
                    MessageBox.Show("")
                End Try
            End If
        End If
    End Sub
    ' 删除按钮
    Private Sub ButtonItem_DEL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_DEL.Click
        ' At least one cell must be selected, and then whole rows must be selected as well. The
        ' confirmation asks about the number of selected rows.
        Dim count As Integer = DataGridViewQJZ1.SelectedCells.Count
        Dim SelectedXuHao As Integer = 0
        If count > 0 Then
            If DataGridViewQJZ1.SelectedCells(0).ValueType.Name = "Int32" Then
                SelectedXuHao = CInt(DataGridViewQJZ1.SelectedCells(0).Value)
            ElseIf DataGridViewQJZ1.SelectedCells.Item(0).ColumnIndex = 1 Then
                SelectedXuHao = CInt(DataGridViewQJZ1.Item(1, DataGridViewQJZ1.SelectedCells(0).RowIndex).Value)
            End If
            Dim selectedrowcount As Integer = DataGridViewQJZ1.SelectedRows.Count
            If selectedrowcount > 0 Then
                If MessageBox.Show("是否删除所选的" + selectedrowcount.ToString + "行记录?", "删除提示", MessageBoxButtons.OKCancel, MessageBoxIcon.Warning) = DialogResult.OK Then
                    ' Each selected row is deleted by ID and the numbers above it are renumbered, the
                    ' highest 序号 first so the 序号 of the rows still to delete stay as the grid shows them.
                    For Each row As DataGridViewRow In DataGridViewQJZ1.SelectedRows.Cast(Of DataGridViewRow).OrderByDescending(Function(r) CInt(r.Cells(1).Value))
                        psbillingX.RowCount = 1
                        psbillingX.ModifyData("DELETE  FROM DingE WHERE ID=" + row.Cells(0).Value.ToString())
                        psbillingX.ModifyData("UPDATE DingE SET XuHao=XuHao-1 WHERE XuHao>" + row.Cells(1).Value.ToString())
                    Next
                    Load_Data()
                    LabelX_count.Text = DataGridViewQJZ1.RowCount
                    Try
                        DataGridViewQJZ1.PerformLayout()
                        ' Scrolls to SelectedXuHao minus the number of deleted rows. For example,
                        ' 7 with two rows deleted gives row index 5; an out-of-range index is
                        ' ignored.
                        DataGridViewQJZ1.FirstDisplayedScrollingRowIndex = SelectedXuHao - selectedrowcount
                        DataGridViewQJZ1.ClearSelection()
                        DataGridViewQJZ1.Rows(SelectedXuHao - selectedrowcount).Selected = True
                    Catch ex As ArgumentOutOfRangeException
                    Catch
                        MessageBox.Show("")
                    End Try
                End If
            End If
        End If
    End Sub
    ' 添加刷新按钮
    Private Sub ButtonItem_ShuaXin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_ShuaXin.Click
        ' Load_Data re-adds every row as visible, so the paging is not applied again until a
        ' handler calls Load_Yeshu.
        Load_Data()
    End Sub
    '首页
    Private Sub ButtonItem_S_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_S.Click
        YeNumber = 1
        Load_Yeshu()
    End Sub
    ' 尾页
    Private Sub ButtonItem_Y_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_Y.Click
        ' Jumps to the last page by setting YeNumber to the current page count.
        YeNumber = ZongYeShu
        Load_Yeshu()
    End Sub
    '上一页
    Private Sub ButtonItem_X_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_X.Click
        ' Guards against going below page 1.
        If YeNumber > 1 Then
            YeNumber = YeNumber - 1
            Load_Yeshu()
        End If
    End Sub
    '下一页
    Private Sub ButtonItem_W_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_W.Click
        ' Guards against going past the last page.
        If YeNumber < ZongYeShu Then
            YeNumber = YeNumber + 1
            Load_Yeshu()
        End If
    End Sub
    '每页数量
    Private Sub ComboBoxEx_MeiYe_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBoxEx_MeiYe.TextChanged
        ' The page count changes with the page size, so the rows are reloaded and the paging
        ' starts again from page 1.
        YeNumber = 1
        Load_Data()
        Load_Yeshu()
    End Sub
    ' 开支类别
    Private Sub ButtonItem_ADDKZLB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_ADDKZLB.Click
        ' Opens the category dialog modally. The dropdown here is refilled only when
        ' ComboBoxItem_LB's text changes in custom mode.
        Form_KZLB.ShowDialog()
    End Sub
    ''' <summary>Pages of the listed rows, ComboBoxEx_MeiYe rows a page (the grid's own paging rule).</summary>
    Private ReadOnly Property ZongYeShu As Integer
        Get
            ' Every read sets PageSize from ComboBoxEx_MeiYe first. Val takes the leading number,
            ' so "20" gives 20 and non-numeric text gives 0.
            DataGridViewQJZ1.PageSize = CInt(Val(ComboBoxEx_MeiYe.Text))
            Return DataGridViewQJZ1.GetPageCount()
        End Get
    End Property
    ''' <summary>Shows only the rows of page YeNumber, and the page labels.</summary>
    Private Sub Load_Yeshu()
        ' ZongYeShu is read first so the current page size is in place before PageOf is used. Each
        ' row stays visible only if its page equals YeNumber, and the labels show "第n页" (page n)
        ' and "共m页" (m pages in all).
        Dim pages As Integer = ZongYeShu
        For Each row As DataGridViewRow In DataGridViewQJZ1.Rows
            row.Visible = DataGridViewQJZ1.PageOf(row.Index) = YeNumber
        Next
        LabelX_DangQian.Text = "第" & YeNumber & "页"
        LabelX_ZongYeShu.Text = "共" & pages & "页"
    End Sub
End Class
