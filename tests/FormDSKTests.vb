''' <summary>
''' Each test drives Form_DSK and PSBmain on the UI thread after TestData.Prepare. The first test
''' opens the form from PSBmain's menu button and then checks two logs: the CaoZuoRiZhi
''' operation-log row and the err.log file. The other two call the form's controls directly: one
''' checks key filtering on the amount box, and one checks the page labels and the Get_PageCountJE
''' page totals.
''' </summary>
Public Class FormDSKTests
    <Fact>
    Public Sub ToolsMenuOpensTheAuditScreenWhichLogsTheVisitAndTheFailedDrop()
        TestData.Prepare()
        Dim main As New PSBmain
        main.Show()
        main.ButtonItem_GJ_DSK.PerformClick()
        Application.DoEvents()
        ' Single throws unless exactly one Form_DSK is open, so a second open screen also fails
        ' the test.
        Dim f = Application.OpenForms.OfType(Of Form_DSK).Single()
        Dim log = psbillingX.ReadData_dt("CaoZuoRiZhi", "NeiRong='审计数款>Form_DSK'", "ShiJian")
        Assert.Equal(ShareClass.CuUser.Name1, log.Rows(0)("CZY"))
        Assert.Equal(psbpy.ClsJY.Tianjia, log.Rows(0)("DongZuo"))
        ' The failed database operation is expected to leave the text OpreateDBBySql in err.log
        ' under TestData.Folder.
        Assert.Contains("OpreateDBBySql", IO.File.ReadAllText(IO.Path.Combine(TestData.Folder, "err.log")))
        f.Close()
        main.Close()
    End Sub

    <Fact>
    Public Sub AmountBoxTakesDigitsAndOneDecimalPointAndBackspace()
        TestData.Prepare()
        Dim box = New Form_DSK().TextBoxX_JR
        ' OnKeyPress is protected, so it is invoked by reflection, which runs the box's KeyPress
        ' handlers as if the key were typed.
        Dim onKeyPress = GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        Dim refused = ""
        For Each c In "12.5a.3" & Chr(8)
            Dim e As New KeyPressEventArgs(c)
            onKeyPress.Invoke(box, {e})
            ' Invoking OnKeyPress inserts no text, so each accepted character except backspace is
            ' appended by hand. Tracing "12.5a.3": the box refuses "a", refuses the second "."
            ' because it already holds one, and accepts the rest, giving "12.53".
            If e.Handled Then refused &= c Else If c <> Chr(8) Then box.AppendText(c)
        Next
        Assert.Equal("12.53", box.Text)
        Assert.Equal("a.", refused)
    End Sub

    <Fact>
    Public Sub PageLabelsCountPagesAndTotalTheCurrentPage()
        TestData.Prepare()
        Dim f As New Form_DSK
        f.Show()
        Dim grid = f.DataGridViewQJZ1
        grid.PageSize = 2
        Dim t As New DataTable
        t.Columns.Add("JinEr")
        For Each v In {"1.5", "2", "", "4", "8"}
            t.Rows.Add(v)
        Next
        grid.DataSource = t
        Application.DoEvents()
        Assert.Equal("总页数：3", f.LabelX_ZongYeShu.Text)
        Assert.Equal("当前页累计：3.5", f.LabelX_count.Text)
        ' Row 3 is on page 2 with the empty row 2, and the empty value adds nothing, so the total
        ' is 4. Row 4 is alone on page 3, so the total is 8.
        grid.CurrentCellAddress = New Drawing.Point(0, 3)
        Assert.Equal(4D, psbpy.ClsLicaiSK.Get_PageCountJE(grid))
        grid.CurrentCellAddress = New Drawing.Point(0, 4)
        Assert.Equal(8D, psbpy.ClsLicaiSK.Get_PageCountJE(grid))
        ' A page size of 0 puts everything on one page: 1.5+2+0+4+8 = 15.5.
        grid.PageSize = 0
        Assert.Equal(1, grid.GetPageCount())
        Assert.Equal(15.5D, psbpy.ClsLicaiSK.Get_PageCountJE(grid))
        f.Close()
    End Sub
End Class
