''' <summary>
''' Exercises the backup-settings dialog and the basic-data form as a user would, checking that
''' values closed with the close button reappear on reopening and, for backup settings, reach the
''' config file. OnDialog hooks Application.Idle before each click so that the test's code runs
''' inside the visible dialog. The last test checks when nine grids enable their edit and delete
''' buttons.
''' </summary>
Public Class SettingsFormsTests
    ''' <summary>Runs act on the dialog of type T once the next click has shown it.</summary>
    Private Shared Sub OnDialog(Of T As Form)(ByVal act As Action(Of T))
        ' Starts as Nothing so the lambda can name its own delegate when it unhooks itself.
        Dim h As EventHandler = Nothing
        h = Sub(s, e)
                ' Idle fires repeatedly, and until a visible form of type T is open the handler
                ' just returns and waits for the next one.
                Dim f = System.Linq.Enumerable.FirstOrDefault(System.Linq.Enumerable.OfType(Of T)(Application.OpenForms))
                If f Is Nothing OrElse Not f.Visible Then Return
                ' Unhooked before act so later idle events, such as those during a test's second
                ' dialog, cannot run act again.
                RemoveHandler Application.Idle, h
                act(f)
            End Sub
        AddHandler Application.Idle, h
    End Sub

    <Fact>
    Public Sub AutoDBShowsTheSettingsThatClosingSaved()
        TestData.Prepare()
        Dim main As New PSBmain
        main.Show()
        Dim caption As String = Nothing
        ' Registered before the click because caption is read as soon as PerformClick returns, by
        ' which time act has closed the dialog.
        OnDialog(Of AutoDB)(Sub(f)
                                f.CheckBoxX_QiYong.Checked = True
                                caption = f.CheckBoxX_QiYong.Text
                                f.TextBoxX_Path.Text = TestData.Folder
                                f.IntegerInput_ShuLiang.Value = 7
                                f.CheckBoxX_ShuLiang.Checked = True
                                ' The second round closes with Close() instead, so only what this
                                ' button stored can show up there.
                                f.ButtonX_Close.PerformClick()
                            End Sub)
        main.ButtonItem_SJ_SZ.PerformClick()
        Assert.Equal("启用定时自动备份", caption)
        Dim shown As Object() = Nothing
        OnDialog(Of AutoDB)(Sub(f)
                                shown = {f.CheckBoxX_QiYong.Checked, f.TextBoxX_Path.Text, f.IntegerInput_ShuLiang.Value, f.CheckBoxX_ShuLiang.Checked}
                                f.Close()
                            End Sub)
        main.ButtonItem_SJ_SZ.PerformClick()
        Assert.Equal(New Object() {True, TestData.Folder, 7, True}, shown)
        ' The 7 entered in IntegerInput_ShuLiang is expected back in ShuXing_LingCun_Date of the
        ' file that Prepare pointed configXML at.
        Dim saved As SheZhi = SheZhi.Serializer.Deserialize(New IO.StringReader(IO.File.ReadAllText(ShareClass.configXML)))
        Assert.Equal(7, saved.ShuXing_LingCun_Date)
        main.Close()
    End Sub

    <Fact>
    Public Sub BasicDataFormKeepsItsOptions()
        TestData.Prepare()
        Dim main As New PSBmain
        main.Show()
        OnDialog(Of BasicDataForm)(Sub(f)
                                       f.CheckBoxX_LS.Checked = True
                                       f.IntegerInput_C.Value = 3
                                       f.ButtonX_Close.PerformClick()
                                   End Sub)
        main.MenuIten_XiTong_YeWuZiLiao.PerformClick()
        Dim shown As Object() = Nothing
        OnDialog(Of BasicDataForm)(Sub(f)
                                       ' CheckBoxX_ZZ is never changed, so it is expected to come
                                       ' back unchecked.
                                       shown = {f.CheckBoxX_LS.Checked, f.IntegerInput_C.Value, f.CheckBoxX_ZZ.Checked}
                                       f.Close()
                                   End Sub)
        main.MenuIten_XiTong_YeWuZiLiao.PerformClick()
        Assert.Equal(New Object() {True, 3, False}, shown)
        main.Close()
    End Sub

    <Fact>
    Public Sub EditAndDeleteAreOnOnlyWhileARealRowIsCurrent()
        TestData.Prepare()
        Using f As New BasicDataForm
            f.Show()
            ' Each entry is a grid, its edit button and its delete button, held as Object, so the
            ' Enabled reads below are late-bound.
            For Each l In {New Object() {f.DataGridViewX_WuLiu, f.ButtonX_WuLiu_Edit, f.ButtonX_WuLiu_Del},
                           New Object() {f.DataGridViewX_CaiLiao, f.ButtonX_CaiLiao_Edit, f.ButtonX_CaiLiao_Del},
                           New Object() {f.DataGridViewX_Jiliang, f.ButtonX_JiLiang_Edit, f.ButtonX_JiLiang_Del},
                           New Object() {f.DataGridViewX_YeWu, f.ButtonX_YeWu_Edit, f.ButtonX_YeWu_Del},
                           New Object() {f.DataGridViewX_FuJia, f.ButtonX_FuJia_Edit, f.ButtonX_FuJia_Del},
                           New Object() {f.DataGridViewX_MianJi, f.ButtonX_MianJi_Edit, f.ButtonX_MianJi_Del},
                           New Object() {f.DataGridViewX_KaiDanBeiZhu, f.ButtonX_ChongZhi_Edit, f.ButtonX_ChongZhi_Del},
                           New Object() {f.DataGridViewX_ZZGG, f.ButtonX_ZhiZuoGuiGe_Edit, f.ButtonX_ZhiZuoGuiGe_Del},
                           New Object() {f.DataGridViewX_KJSJ, f.ButtonX_KJSJ_Edit, f.ButtonX_KJSJ_Del}}
                Dim grid As DataGridView = l(0)
                ' With no data rows yet, row 0 is the grid's placeholder new row.
                grid.CurrentCell = grid.Rows(0).Cells(1)
                Assert.False(l(1).Enabled Or l(2).Enabled, grid.Name + ": new row")
                grid.Rows.Add()
                ' Rows.Add inserts ahead of the placeholder and moves it to index 1, so row 0 is
                ' now a real row and is selected again.
                grid.CurrentCell = grid.Rows(0).Cells(1)
                Assert.True(l(1).Enabled And l(2).Enabled, grid.Name + ": real row")
                grid.CurrentCell = Nothing
                Assert.False(l(1).Enabled Or l(2).Enabled, grid.Name + ": no row")
            Next
        End Using
    End Sub
End Class
