''' <summary>
''' Turns pixel dimensions and DPI, or typed print dimensions in metres, into an area and a total
''' price. ButtonX1 runs the calculation, ButtonX2 closes the form, and closing disposes it.
''' </summary>
Public Class Form_JSQ

    Dim Is_ResizeMessage As Boolean

    Shared Sub New()
        psbillingX.Startup()
    End Sub

    Private Sub Form_JSQ_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Me.Dispose()
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Call CalculateMianJi()
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 像素尺寸(像素 / DPI 英寸, 1 英寸 = 0.0254 m)或直接输入的素材宽高(m), 按 LabelX14 的公式算出面积和总金额。
    ''' 空白或非数字的输入不出结果。
    ''' </summary>
    Private Sub CalculateMianJi()
        Dim pxW, pxH, dpi, w, h, sl, dj As Double
        ' Both results are cleared before any parsing, so an early return leaves them blank
        ' instead of stale.
        TextBox_MianJi.Text = ""
        TextBox_ZJE.Text = ""
        ' Pixel mode wins if either pixel box has text. For example, 3000 px at 300 DPI gives 10
        ' in × 0.0254 = 0.254 m.
        If TextBox_PxW.Text.Trim <> "" OrElse TextBox_PxH.Text.Trim <> "" Then
            If Not (Double.TryParse(TextBox_PxW.Text, pxW) AndAlso Double.TryParse(TextBox_PxH.Text, pxH) AndAlso Double.TryParse(TextBox_Dpi.Text, dpi) AndAlso dpi > 0) Then Return
            w = pxW / dpi * 0.0254
            h = pxH / dpi * 0.0254
            TextBox_PrintW.Text = Math.Round(w, 4)
            TextBox_PrintH.Text = Math.Round(h, 4)
        ElseIf Not (Double.TryParse(TextBox_PrintW.Text, w) AndAlso Double.TryParse(TextBox_PrintH.Text, h)) Then
            Return
        End If
        TextBox_MianJi.Text = Math.Round(w * h, 3)
        ' The total uses the unrounded w * h, so it can differ slightly from the shown area ×
        ' quantity × price.
        If Double.TryParse(TextBox_ShuLiang.Text, sl) AndAlso Double.TryParse(TextBox_DanJia.Text, dj) Then TextBox_ZJE.Text = (w * h * sl * dj).ToString("0.00")
    End Sub

End Class
