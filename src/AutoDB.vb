' Form for the backup settings. On load it fills four controls from ZD's properties. On every
' close it copies the control values back and calls ZD.Save, so the edits are stored however the
' form is closed.
Imports psbillingX

Public Class AutoDB
    Dim IsChanged As Boolean

    ''' <summary>
    ''' Runs psbillingX.Startup once, before the class is first used.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

    Private Sub LinkLabel_WJJ_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel_WJJ.LinkClicked
        ' Only an OK result replaces the path; cancelling keeps the text already in the box.
        If Me.FolderBrowserDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            Me.TextBoxX_Path.Text = Me.FolderBrowserDialog1.SelectedPath
        End If
    End Sub

    Private Sub CheckBoxX_ShuLiang_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX_ShuLiang.CheckedChanged
        Me.CheckBoxX_ShuLiang.Text = IIf(Me.CheckBoxX_ShuLiang.Checked, "自动删除最后", "自动删除最后")
    End Sub

    Private Sub IntegerInput_ShuLiang_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles IntegerInput_ShuLiang.ValueChanged
    End Sub

    Private Sub TextBoxX_Path_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBoxX_Path.TextChanged
    End Sub

    Private Sub CheckBoxX_QiYong_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBoxX_QiYong.CheckedChanged
        Me.CheckBoxX_QiYong.Text = IIf(Me.CheckBoxX_QiYong.Checked, "启用定时自动备份", "禁用定时自动备份")
    End Sub

    Private Sub AutoDB_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.CheckBoxX_QiYong.Checked = ZD.ShuXing_DingShiBF
        Me.TextBoxX_Path.Text = ZD.ShuXing_Lujing
        Me.IntegerInput_ShuLiang.Value = ZD.ShuXing_LingCun_Date
        Me.CheckBoxX_ShuLiang.Checked = ZD.ShuXing_IsLingCun_Date
    End Sub

    Private Sub AutoDB_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Sets OK on every close, so a caller using ShowDialog sees OK even when the window's
        ' close box was used.
        DialogResult = DialogResult.OK
        ZD.ShuXing_DingShiBF = Me.CheckBoxX_QiYong.Checked
        ZD.ShuXing_Lujing = Me.TextBoxX_Path.Text
        ZD.ShuXing_LingCun_Date = Me.IntegerInput_ShuLiang.Value
        ZD.ShuXing_IsLingCun_Date = Me.CheckBoxX_ShuLiang.Checked
        ' Runs after all four values are copied, so the save includes the current control state.
        ZD.Save()
    End Sub

    Private Sub ButtonX_Close_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX_Close.Click
        ' Closing raises FormClosing, which stores and saves the settings.
        Me.Close()
    End Sub

End Class
