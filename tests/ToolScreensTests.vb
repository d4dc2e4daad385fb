''' <summary>
''' Opens the calculator, reminder and recharge screens from the main window and checks the
''' calculator's area and total for pixel input, metre input and bad input. Opened clicks an item
''' and returns the matching owned form. Calculate fills the seven inputs in a fixed order and then
''' presses the calculate button.
''' </summary>
Public Class ToolScreensTests
    Private Shared Function Opened(Of T As Form)(ByVal main As PSBmain, ByVal item As DevComponents.DotNetBar.ButtonItem) As T
        item.PerformClick()
        Application.DoEvents()
        ' Single throws unless exactly one owned form of type T is open.
        Return main.OwnedForms.OfType(Of T)().Single()
    End Function

    Private Shared Sub Calculate(ByVal f As Form_JSQ, ByVal ParamArray values() As String)
        Dim boxes = {f.TextBox_PxW, f.TextBox_PxH, f.TextBox_Dpi, f.TextBox_PrintW, f.TextBox_PrintH, f.TextBox_ShuLiang, f.TextBox_DanJia}
        For i = 0 To boxes.Length - 1
            boxes(i).Text = values(i)
        Next
        f.ButtonX1.PerformClick()
    End Sub

    <Fact>
    Public Sub CalculatorFromToolsMenuWorksOutSizeAreaAndTotal()
        TestData.Prepare()
        Dim main As New PSBmain
        main.Show()
        Dim f = Opened(Of Form_JSQ)(main, main.ButtonItem_GJ_CCJGJSQ)
        ' Pixels win over metres here: 3000 px / 300 dpi = 10 in = 0.254 m, and 2000 / 300 ≈
        ' 0.1693 m, so the area is about 0.043 m², and 0.043 × 2 × 50 gives 4.30.
        Calculate(f, "3000", "2000", "300", "", "", "2", "50")
        Assert.Equal({"0.254", "0.1693", "0.043", "4.30"}, {f.TextBox_PrintW.Text, f.TextBox_PrintH.Text, f.TextBox_MianJi.Text, f.TextBox_ZJE.Text})
        f.ButtonX2.PerformClick()
        Assert.True(f.IsDisposed)
        main.Close()
    End Sub

    <Theory>
    <InlineData("", "", "", "1.2", "0.8", "3", "40", "0.96", "115.20")>
    <InlineData("3000", "2000", "", "1.2", "0.8", "3", "40", "", "")>
    <InlineData("3000", "2000", "abc", "", "", "3", "40", "", "")>
    <InlineData("", "", "", "x", "0.8", "3", "40", "", "")>
    <InlineData("", "", "", "1.2", "0.8", "", "40", "0.96", "")>
    Public Sub CalculatorUsesMetresWithoutPixelsAndLeavesBadFieldsUnanswered(pxW$, pxH$, dpi$, w$, h$, sl$, dj$, area$, total$)
        TestData.Prepare()
        Dim f As New Form_JSQ
        f.Show()
        Calculate(f, pxW, pxH, dpi, w, h, sl, dj)
        Assert.Equal({area, total}, {f.TextBox_MianJi.Text, f.TextBox_ZJE.Text})
        Assert.True(f.Visible)
        f.Close()
    End Sub

    <Fact>
    Public Sub ReminderAndRechargeScreensOpenWithTheirPlaceholderPictures()
        TestData.Prepare()
        Dim main As New PSBmain
        main.Show()
        Dim tx = Opened(Of FormTiXing)(main, main.ButtonItem_GJ_TX)
        Assert.True(tx.ListViewEx1.Visible)
        Assert.Equal(New Drawing.Size(1, 1), tx.ButtonItem1.Image.Size)
        Dim cz = Opened(Of Form_KeHuChongZhi)(main, main.MenuItem_KH_KHCZ)
        Assert.True(cz.DataGridViewX_JG.Visible)
        Assert.Equal(New Drawing.Size(1, 1), cz.Icon.Size)
        main.Close()
    End Sub
End Class
