' Runs a paged grid form. Loading positions the grid, passes three check items to rzdjz, logs the
' opening, and shows the container only when IsZTTZ is true. A double-click on the grid, and Enter
' in the amount box while the PL check item is on, both go through ButtonItem_EDIT's click, so
' editing has one entry point. Filter changes refresh the page labels from the grid.
Imports psbpy.ClsPSB
Imports psbpy.ClsDS

Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar.SuperGrid
Imports FastReport
Imports JRO


Public Class Form_DSK
    Dim SFTZ As Boolean
    Dim fristcs As Integer

    ''' <summary>
    ''' Runs once, before the first instance or shared member of the form is used.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

    Private Sub Form_DSK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Dim YHRZCount As Integer
            SetSuperTooltip(Bar_DaoHang)
            DataGridViewQJZ1.CurrentCellAddress = New System.Drawing.Point(DataGridViewQJZ1.Rows(0).Cells("XuHao").ColumnIndex, 0)

            Dim rr As CheckBoxItem() = {CheckBoxX_FenYe, CheckBoxItem_PL, CheckBoxItem_ZT}

            rzdjz(rr)
            psbpy.ClsJY.RZ(ShareClass.CuUser.Name1, YHRZCount, "审计数款>" & sender.name, psbpy.ClsJY.Tianjia, "", 3)

            ItemContainer1.Visible = psbpy.ClsJY.IsZTTZ
            ItemContainer1.Enabled = psbpy.ClsJY.IsZTTZ

            psbpy.ClsDS.OpreateDBBySql("drop table ##ppp")
        Catch ex As Exception
            psbpy.ClsPSB.WriteErr(ex.Message, ex.StackTrace)
        End Try
    End Sub

    Private Sub DataGridViewQJZ1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridViewQJZ1.CellDoubleClick
        Me.ButtonItem_EDIT.PerformClick()

    End Sub

    Private Sub Form_DSK_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        Dim str As String = Me.ComboBoxEx_YeHao.Text
        If str = "" Then Exit Sub

        ' fristcs stays 0 until an activation finds the page combo non-empty; every activation
        ' after that returns here.
        If fristcs = 1 Then
            Exit Sub
        End If

        fristcs = 1
    End Sub
#Region "填写金额"
    Public Sub Set_JE_Key(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs, ByVal total_je As TextBox)


        Dim flag As Boolean
        Dim boxText As String = CType(sender, TextBox).Text

        ' Backspace and Enter leave e.Handled false, so the text box still processes them
        ' normally.
        If e.KeyChar = Chr(8) Then  '退格
            flag = False
        ElseIf e.KeyChar = Chr(13) Then '回车
            flag = False

            '大按键时 的 回车
            If Me.CheckBoxItem_PL.Checked = True Then
                ButtonItem_EDIT.PerformClick()
            End If

        Else
            ' Cmpinput judges the key against the text typed so far; a False result sets Handled,
            ' so the character never reaches the box.
            flag = Cmpinput(e.KeyChar, boxText)

            If flag = False Then
                e.Handled = True
                Exit Sub
            End If
        End If


    End Sub

    Private Sub TextBoxX_JR_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBoxX_JR.KeyPress
        Set_JE_Key(sender, e, TextBoxX_JR)
    End Sub
#End Region
    Private Sub DataGridViewQJZ1_FilteringChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridViewQJZ1.FilteringChanged

        Me.LabelX_ZongYeShu.Text = "总页数：" & Me.DataGridViewQJZ1.GetPageCount
        Me.LabelX_DangQian.Text = "当前页："
        Me.LabelX_count.Text = "当前页累计：" & psbpy.ClsLicaiSK.Get_PageCountJE(DataGridViewQJZ1)

        Me.DataGridViewQJZ1.CurrentCellAddress = New System.Drawing.Point(0, 0)

        Me.Focus()

    End Sub

    Private Sub ButtonItem_ShuaXin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem_ShuaXin.Click

    End Sub


End Class
