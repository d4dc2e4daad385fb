Imports System.IO

''' <summary>The order entry panel as PSBmain shows it, and the three jobs that its buttons open.</summary>
Public Class OrderEntryTests
    ''' <summary>
    ''' Assert.Single and Assert.IsType fail unless the order panel is the dock container's only
    ''' child.
    ''' </summary>
    Private Function ShowPanel() As UserControl_YWKD
        Dim main As New PSBmain
        main.Show()
        main.MenuItem_YW_YWKD.PerformClick()
        main.GongNengBar_YeWuKaiDan.PerformClick()
        Application.DoEvents()
        Assert.True(main.PanelDockContainer_YWKD.Visible)
        Return Assert.IsType(Of UserControl_YWKD)(Assert.Single(main.PanelDockContainer_YWKD.Controls))
    End Function

    <Fact>
    Public Sub ScanOpensTheBarcodeDialogAndOkClosesIt()
        TestData.Prepare()
        Dim panel = ShowPanel()
        Dim result As DialogResult
        ' BeginInvoke queues the delegate, and it runs only once the dialog opened by the click
        ' below is pumping messages. By then Form_SMTM can be found and confirmed.
        panel.BeginInvoke(Sub()
                              Dim dialog = CType(Application.OpenForms("Form_SMTM"), Form_SMTM)
                              dialog.ButtonX1.PerformClick()
                              result = dialog.DialogResult
                          End Sub)
        panel.ButtonItem_SMTM.PerformClick()
        ' The delegate set result before PerformClick returned.
        Assert.Equal(DialogResult.OK, result)
        Assert.Null(Application.OpenForms("Form_SMTM"))
        panel.FindForm().Close()
    End Sub

    <Fact>
    Public Sub OrderImportListsTheSalespeopleAndClosesWithoutACurrentRow()
        TestData.Prepare()
        psbillingX.ModifyData("DELETE FROM YWY")
        psbillingX.AddData("YWY", "Name", "'张三'")
        psbillingX.AddData("YWY", "Name", "'李四'")
        Dim panel = ShowPanel()
        Dim grid = panel.DataGridViewX_QingDan
        ' The import form opens only when the list has a current cell, as the second click shows.
        grid.CurrentCell = grid.Rows(0).Cells("QD_XuHao")
        panel.ButtonItem_SMTM2.PerformClick()
        Dim import = CType(Application.OpenForms("FormSMTM2"), FormSMTM2)
        ' The salespeople are listed in the order they were inserted into YWY.
        Assert.Equal(New Object() {"张三", "李四"}, New ArrayList(import.ComboBoxItem_YWLB.Items).ToArray())
        Assert.Equal("本日", import.ComboBoxItem_RiQi.Text.Trim())
        Assert.False(import.DataGridViewX_QingDan.Columns("QD_ID").Visible)
        import.Close()

        grid.CurrentCell = Nothing
        panel.ButtonItem_SMTM2.PerformClick()
        Assert.Null(Application.OpenForms("FormSMTM2"))
        panel.FindForm().Close()
    End Sub

    <Fact>
    Public Sub FolderBrowserListsTheSelectedFolderAndSortsByAColumnClick()
        TestData.Prepare()
        ' A uniquely named folder under the user profile can be reached from the tree's root.
        ' Nodes(folder) finds the child whose key is that full path.
        Dim folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.UserProfile), "psbtest-" + Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        For Each name In {"b.txt", "A.txt", "c.txt"}
            File.WriteAllText(Path.Combine(folder, name), name)
        Next
        Dim panel = ShowPanel()
        Try
            panel.ButtonItem_WJJ.PerformClick()
            Dim browser = CType(Application.OpenForms("Form_WJJ"), Form_WJJ)
            Dim root = browser.QjzTreeExplorerX.Nodes(0)
            root.Expand()
            browser.QjzTreeExplorerX.SelectedNode = root.Nodes(folder)
            Dim list = browser.QjzListViewX
            Dim clickColumn = Function(column As Integer) As String
                                  ' OnColumnClick is protected, so it is invoked by reflection,
                                  ' and the item texts are read back in their displayed order.
                                  GetType(ListView).GetMethod("OnColumnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(list, {New ColumnClickEventArgs(column)})
                                  Return String.Join(",", (From item As ListViewItem In list.Items Select item.Text))
                              End Function
            Assert.Equal(3, list.Items.Count)
            ' The first click sorts ascending, ignoring case, so A.txt comes before b.txt. A
            ' second click on the same column reverses the order.
            Assert.Equal("A.txt,b.txt,c.txt", clickColumn(0))
            Assert.Equal("c.txt,b.txt,A.txt", clickColumn(0))
            browser.Close()
        Finally
            ' The folder and the panel's form are removed even when an assertion fails.
            Directory.Delete(folder, True)
            panel.FindForm().Close()
        End Try
    End Sub

    <Fact>
    Public Sub CompareFollowsTheSortColumnAndOrder()
        TestData.Prepare()
        Dim x As New ListViewItem(New String() {"a", "2"}), y As New ListViewItem(New String() {"B", "1"})
        Dim sorter As New ListViewColumnSorter With {.SortColumn = 0, .order = SortOrder.Ascending}
        ' Column 0 compares "a" with "B" ignoring case, which gives a negative result. Column 1
        ' compares "2" with "1", which gives a positive one.
        Assert.True(sorter.Compare(x, y) < 0)
        sorter.SortColumn = 1
        Assert.True(sorter.Compare(x, y) > 0)
        sorter.order = SortOrder.Descending
        ' Descending order negates the result, and SortOrder.None makes every pair equal.
        Assert.True(sorter.Compare(x, y) < 0)
        sorter.order = SortOrder.None
        Assert.Equal(0, sorter.Compare(x, y))
    End Sub
End Class
