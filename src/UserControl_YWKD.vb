''' <summary>
''' Keeps customer, staff, scheduling, delivery, logistics and packaging tables plus focus-timing
''' state, and its toolbar handlers each pass the list grid DataGridViewX_QingDan to another form or
''' form method.
''' </summary>
Public Class UserControl_YWKD


    Private dtKeHu As DataTable   '客户信息
    Private dtRenYuan As DataTable '人员信息
    Private dtPaiDan As DataTable   '排单信息
    Private dtJiaoHuoFangShi As DataTable    '交货方式
    Private dtWuLiu As DataTable '物流信息
    Private dtBaoCai As DataTable  '包材信息
    Private dtBuFenBaoZhuang As DataTable '部分包装信息

    Private keHu As ShareClass.KH   '客户结构体（将客户信息赋值给该对象）
    Public Structure CC
        Dim CD As Single
        Dim KD As Single
    End Structure
    Private chiCunArray() As CC   '存放长宽的数组

    Private timeLostFocusTime As Date '时间框上次失去焦点时间
    Private timeLostFocusFlag As Boolean  '时间框失去焦点标识，防止了焦点连续触发，主要解决焦点从时间跳到文本框中失焦自动过去，引起鼠标连续点击事件
    Private sltControl As UserControlSLT    '缩略图用户控件


    Private dataValid As Boolean = False ' 数据是否合法
    Private lastDateTime As DateTime

    Private Sub ButtonItem_SMTM_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_SMTM.Click
        ' ShowDialog(Me) blocks until the dialog closes, and Using then disposes it.
        Using f As New Form_SMTM
            f.DataGridX = DataGridViewX_QingDan
            f.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ButtonItem_SMTM2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_SMTM2.Click
        ' Only PB_Scan is called here, with the grid; this handler never shows the form.
        Dim f As New FormSMTM2
        f.PB_Scan(DataGridViewX_QingDan)
    End Sub

    Private Sub ButtonItem_WJJ_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem_WJJ.Click
        Dim f As New Form_WJJ
        f.DataGridX = DataGridViewX_QingDan
        ' Show is modeless and not inside Using, so the window stays open and keeps its grid
        ' reference after this handler returns.
        f.Show()
    End Sub
End Class
