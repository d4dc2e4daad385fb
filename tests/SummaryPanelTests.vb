''' <summary>
''' Checks that clicking both the menu item and the function-bar item leaves one panel docked to
''' fill its container, and that the row-header width grows with the row count.
''' </summary>
Public Class SummaryPanelTests
    <Fact>
    Public Sub SummaryPanelShowsFromItsItemsOnce()
        TestData.Prepare()
        Dim main As New PSBmain
        main.Show()
        main.MenuItem_TJ_XFHZ.PerformClick()
        main.GongNengBar_XFHZ.PerformClick()
        Application.DoEvents()
        ' Assert.Single fails if the second click added another panel.
        Dim panel = Assert.IsType(Of UserControl_XFHZ)(Assert.Single(main.PanelDockContainer_XFHZ.Controls.Cast(Of Control)()))
        Assert.True(panel.Visible)
        Assert.Equal(DockStyle.Fill, panel.Dock)
        Assert.True(panel.ButtonItem_print2.FontBold)
        Assert.Equal(Date.MinValue, panel.DateTimeInput1.Value)
        Assert.Equal(Date.MinValue, panel.DateTimeInput2.Value)
        Assert.True(panel.DataGridViewQJZ_TJ.Visible)
        main.Close()
    End Sub

    <Fact>
    Public Sub RowHeadersFitTheLargestRowNumber()
        TestData.Prepare()
        Dim grid As New DataGridViewQJZ
        grid.Columns.Add("A", "A")
        grid.RowCount = 9
        UserControl_XFHZ.MySetDataGridViewRowHeadersWidth(grid)
        Dim few = grid.RowHeadersWidth
        grid.RowCount = 100000
        UserControl_XFHZ.MySetDataGridViewRowHeadersWidth(grid)
        Assert.True(grid.RowHeadersWidth > few)
        ' At 100000 rows the header must be wider than the text "100000" measured in the grid's
        ' font, not only wider than it was at 9 rows.
        Assert.True(grid.RowHeadersWidth > TextRenderer.MeasureText("100000", grid.Font).Width)
    End Sub
End Class
