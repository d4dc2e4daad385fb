''' <summary>The expense ledger, opened from the main window's 工具 menu as a user would.</summary>
Public Class LedgerTests
    Implements IDisposable
    ''' <summary>
    ''' The timer ticks on the UI thread every 30 ms. It keeps ticking inside a modal dialog's
    ''' message loop, so it can answer a dialog while PerformClick is still blocked on it.
    ''' </summary>
    Private WithEvents Answer As New Timer With {.Interval = 30}
    ''' <summary>
    ''' Answer_Tick types these into the next entry dialog. Add sets them before each click, and
    ''' editing reuses whatever is left in them.
    ''' </summary>
    Private category, entryName, amount, day As String
    Private main As PSBmain
    ''' <summary>
    ''' Holds the last dialog answered, so a test can inspect its category list after it has closed.
    ''' </summary>
    Private dialog As EditDaiKuanDate

    ' Answers the dialogs that the ledger opens: fills and confirms the entry dialog, confirms message boxes.
    Private Sub Answer_Tick(ByVal sender As Object, ByVal e As EventArgs) Handles Answer.Tick
        ' The visible forms are copied first because confirming a dialog closes it, which changes
        ' OpenForms while it is being enumerated.
        Dim open As New List(Of Form)
        For Each f As Form In Application.OpenForms
            If f.Visible Then open.Add(f)
        Next
        For Each f In open
            Dim d = TryCast(f, EditDaiKuanDate)
            If d IsNot Nothing Then
                dialog = d
                ' When day is Nothing, the dialog keeps its own default date.
                If day IsNot Nothing Then d.GetDateKUANADDEDIT = day
                d.ComboBoxEx_LeiBie.Text = category
                d.TextBox2.Text = entryName
                d.TextBoxX_JinE.Text = amount
                d.ButtonX_OK.PerformClick()
            ElseIf f.GetType.Name = "MessageBoxForm" Then
                CType(f.AcceptButton, Button).PerformClick()
            End If
        Next
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Stops the timer so it cannot answer dialogs opened by later tests.
        Answer.Dispose()
    End Sub

    Private Function OpenLedger() As Form_KZZB
        TestData.Prepare()
        ' Emptying DingE lets the 序号 numbering start from an empty ledger.
        psbillingX.ModifyData("DELETE FROM DingE")
        ' The timer starts before the menu click, so a dialog raised while the ledger opens is
        ' answered too.
        Answer.Start()
        main = New PSBmain
        main.Show()
        main.ButtonItem_GJ_KZZB.PerformClick()
        Application.DoEvents()
        For Each f As Form In Application.OpenForms
            If TypeOf f Is Form_KZZB Then Return f
        Next
        Return Nothing
    End Function

    ''' <summary>Adds an entry through the dialog, at the 序号 of the given row (none: nothing selected).</summary>
    Private Sub Add(ByVal ledger As Form_KZZB, ByVal atRow As Integer, ByVal cat As String, ByVal name As String, Optional ByVal onDay As String = Nothing)
        ledger.DataGridViewQJZ1.ClearSelection()
        ' Column 1 holds the 序号, as Shown reads it. With atRow at -1, nothing is current.
        If atRow >= 0 Then ledger.DataGridViewQJZ1.CurrentCell = ledger.DataGridViewQJZ1(1, atRow)
        category = cat : entryName = name : amount = "5" : day = onDay
        ledger.ButtonItem_ADD.PerformClick()
    End Sub

    Private Sub SelectRow(ByVal ledger As Form_KZZB, ByVal row As Integer)
        ledger.DataGridViewQJZ1.ClearSelection()
        ledger.DataGridViewQJZ1.Rows(row).Selected = True
    End Sub

    ''' <summary>序号:名称 of the rows shown.</summary>
    Private Function Shown(ByVal ledger As Form_KZZB) As String
        Dim s As New List(Of String)
        For Each r As DataGridViewRow In ledger.DataGridViewQJZ1.Rows
            ' Rows filtered out or on another page are hidden, so they are left out.
            If r.Visible Then s.Add(r.Cells(1).Value & ":" & r.Cells(4).Value)
        Next
        Return String.Join(" ", s)
    End Function

    <Fact>
    Public Sub AddEditAndDeleteKeepEachEntryApartAndRenumber()
        Dim ledger = OpenLedger()
        Add(ledger, -1, "办公", "paper")
        Add(ledger, 0, "办公", "ink")
        ' Adding at 序号 1 while entries at 0 and 1 exist gives the new entry an ID of its own.
        Add(ledger, 1, "餐饮", "lunch")
        Assert.Equal("0:ink 1:lunch 2:paper", Shown(ledger))
        SelectRow(ledger, 1)
        ' Deleting lunch renumbers paper from 2 down to 1.
        ledger.ButtonItem_DEL.PerformClick()
        Assert.Equal("0:ink 1:paper", Shown(ledger))
        SelectRow(ledger, 1)
        entryName = "paper A4" : amount = "9"
        ledger.ButtonItem_EDIT.PerformClick()
        Assert.Equal("0:ink 1:paper A4", Shown(ledger))
        Dim row = ledger.DataGridViewQJZ1.Rows(1)
        ' Cells 5, 7 and 8 hold the amount, the current user's name and today's date after the
        ' edit.
        Assert.Equal("9", row.Cells(5).Value)
        Assert.Equal(ShareClass.CuUser.Name1, row.Cells(7).Value)
        Assert.Equal(Today.ToShortDateString, row.Cells(8).Value)
        ' With nothing selected, an entry goes in at 序号 0, so the order becomes 0:y 1:x 2:ink
        ' 3:paper A4.
        Add(ledger, -1, "办公", "x")
        Add(ledger, -1, "办公", "y")
        ' Deleting several rows at once, the lower chosen last, leaves the 序号 of the rest contiguous.
        SelectRow(ledger, 2)
        ledger.DataGridViewQJZ1.Rows(0).Selected = True
        ' Removing ink and y leaves x and paper A4, renumbered 0 and 1.
        ledger.ButtonItem_DEL.PerformClick()
        Assert.Equal("0:x 1:paper A4", Shown(ledger))
        ledger.Close()
        main.Close()
    End Sub

    <Fact>
    Public Sub DayRangeCategoryAndPagesSelectTheRows()
        TestData.Prepare()
        psbillingX.ModifyData("DELETE FROM CangKu")
        ' Only these two 开支类别 categories exist, so both the ledger's category box and the entry
        ' dialog can list 餐饮.
        psbillingX.ModifyData("INSERT INTO CangKu (Catalog, Name) VALUES ('开支类别', '办公'), ('开支类别', '餐饮')")
        Dim ledger = OpenLedger()
        Assert.True(ledger.ComboBoxItem_LB.Items.Contains("餐饮"))
        Add(ledger, -1, "办公", "a")
        Add(ledger, -1, "餐饮", "b")
        ' Entry c is dated yesterday, so the default view hides it and shows only "1:b 2:a".
        Add(ledger, -1, "办公", "c", Today.AddDays(-1).ToShortDateString)
        Assert.True(dialog.ComboBoxEx_LeiBie.Items.Contains("餐饮"))
        Assert.Equal("1:b 2:a", Shown(ledger))
        ledger.ComboBoxItem_Date.Text = "自定义查询"
        ledger.DateTimeInput01.Value = Today.AddDays(-1)
        ledger.DateTimeInput02.Value = Today
        ledger.ButtonItem_ShuaXin.PerformClick()
        Assert.Equal("0:c 2:a 1:b", Shown(ledger))
        ledger.ComboBoxItem_LB.Text = "餐饮"
        ' With CheckBoxItemB unchecked and clicked, only the 餐饮 row b stays visible.
        ledger.CheckBoxItemB.Checked = False
        ledger.CheckBoxItemB.PerformClick()
        Assert.Equal("1:b", Shown(ledger))
        ledger.CheckBoxItemB.Checked = True
        ledger.CheckBoxItemB.PerformClick()
        ' Three rows at two per page make two pages: c and a on page 1, b on page 2. W and Y move
        ' to page 2, and S returns to page 1.
        ledger.ComboBoxEx_MeiYe.Text = "2"
        Assert.Equal("0:c 2:a", Shown(ledger))
        Assert.Equal("共2页", ledger.LabelX_ZongYeShu.Text)
        ledger.ButtonItem_W.PerformClick()
        Assert.Equal("1:b", Shown(ledger))
        ledger.ButtonItem_S.PerformClick()
        Assert.Equal("0:c 2:a", Shown(ledger))
        ledger.ButtonItem_Y.PerformClick()
        Assert.Equal("1:b", Shown(ledger))
        ledger.Close()
        main.Close()
    End Sub
End Class
