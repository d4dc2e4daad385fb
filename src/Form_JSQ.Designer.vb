<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_JSQ
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    ' 可以使用 Windows 窗体设计器修改它。
    ' 不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.TextBox_PxW = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBox_PxH = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBox_Dpi = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBox_PrintW = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBox_PrintH = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBox_MianJi = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBox_ShuLiang = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBox_DanJia = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBox_ZJE = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX13 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX14 = New DevComponents.DotNetBar.LabelX()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.Location = New System.Drawing.Point(7, 11)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(85, 20)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "像素宽度(像素)"
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.Location = New System.Drawing.Point(7, 37)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(85, 20)
        Me.LabelX2.TabIndex = 0
        Me.LabelX2.Text = "像素高度(像素)"
        '
        'TextBox_PxW
        '
        Me.TextBox_PxW.Location = New System.Drawing.Point(108, 9)
        Me.TextBox_PxW.Name = "TextBox_PxW"
        Me.TextBox_PxW.Size = New System.Drawing.Size(98, 21)
        Me.TextBox_PxW.TabIndex = 1
        '
        'TextBox_PxH
        '
        Me.TextBox_PxH.Location = New System.Drawing.Point(108, 36)
        Me.TextBox_PxH.Name = "TextBox_PxH"
        Me.TextBox_PxH.Size = New System.Drawing.Size(98, 21)
        Me.TextBox_PxH.TabIndex = 1
        '
        'TextBox_Dpi
        '
        Me.TextBox_Dpi.Location = New System.Drawing.Point(108, 63)
        Me.TextBox_Dpi.Name = "TextBox_Dpi"
        Me.TextBox_Dpi.Size = New System.Drawing.Size(98, 21)
        Me.TextBox_Dpi.TabIndex = 3
        '
        'TextBox_PrintW
        '
        Me.TextBox_PrintW.Location = New System.Drawing.Point(108, 144)
        Me.TextBox_PrintW.Name = "TextBox_PrintW"
        Me.TextBox_PrintW.Size = New System.Drawing.Size(98, 21)
        Me.TextBox_PrintW.TabIndex = 5
        '
        'TextBox_PrintH
        '
        Me.TextBox_PrintH.Location = New System.Drawing.Point(108, 171)
        Me.TextBox_PrintH.Name = "TextBox_PrintH"
        Me.TextBox_PrintH.Size = New System.Drawing.Size(98, 21)
        Me.TextBox_PrintH.TabIndex = 6
        '
        'TextBox_MianJi
        '
        Me.TextBox_MianJi.Location = New System.Drawing.Point(108, 197)
        Me.TextBox_MianJi.Name = "TextBox_MianJi"
        Me.TextBox_MianJi.Size = New System.Drawing.Size(98, 21)
        Me.TextBox_MianJi.TabIndex = 7
        '
        'TextBox_ShuLiang
        '
        Me.TextBox_ShuLiang.Location = New System.Drawing.Point(108, 224)
        Me.TextBox_ShuLiang.Name = "TextBox_ShuLiang"
        Me.TextBox_ShuLiang.Size = New System.Drawing.Size(98, 21)
        Me.TextBox_ShuLiang.TabIndex = 8
        '
        'TextBox_DanJia
        '
        Me.TextBox_DanJia.Location = New System.Drawing.Point(108, 251)
        Me.TextBox_DanJia.Name = "TextBox_DanJia"
        Me.TextBox_DanJia.Size = New System.Drawing.Size(98, 21)
        Me.TextBox_DanJia.TabIndex = 9
        '
        'TextBox_ZJE
        '
        Me.TextBox_ZJE.Location = New System.Drawing.Point(108, 279)
        Me.TextBox_ZJE.Name = "TextBox_ZJE"
        Me.TextBox_ZJE.Size = New System.Drawing.Size(98, 21)
        Me.TextBox_ZJE.TabIndex = 10
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.Location = New System.Drawing.Point(7, 65)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(85, 20)
        Me.LabelX3.TabIndex = 0
        Me.LabelX3.Text = "分辨率(DPI)"
        '
        'LabelX4
        '
        '
        '
        '
        Me.LabelX4.BackgroundStyle.Class = ""
        Me.LabelX4.Location = New System.Drawing.Point(7, 92)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(95, 20)
        Me.LabelX4.TabIndex = 0
        Me.LabelX4.Text = "标准像素大小(m)"
        '
        'LabelX5
        '
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.Location = New System.Drawing.Point(7, 146)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(85, 20)
        Me.LabelX5.TabIndex = 0
        Me.LabelX5.Text = "素材宽度(m)"
        '
        'LabelX6
        '
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.Location = New System.Drawing.Point(7, 173)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(85, 20)
        Me.LabelX6.TabIndex = 0
        Me.LabelX6.Text = "素材高度(m)"
        '
        'LabelX7
        '
        '
        '
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.Location = New System.Drawing.Point(7, 199)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(85, 20)
        Me.LabelX7.TabIndex = 0
        Me.LabelX7.Text = "面积(㎡)"
        '
        'LabelX8
        '
        '
        '
        '
        Me.LabelX8.BackgroundStyle.Class = ""
        Me.LabelX8.Location = New System.Drawing.Point(7, 226)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(85, 20)
        Me.LabelX8.TabIndex = 0
        Me.LabelX8.Text = "数量(份)"
        '
        'LabelX9
        '
        '
        '
        '
        Me.LabelX9.BackgroundStyle.Class = ""
        Me.LabelX9.Location = New System.Drawing.Point(7, 253)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(85, 20)
        Me.LabelX9.TabIndex = 0
        Me.LabelX9.Text = "单价"
        '
        'LabelX10
        '
        '
        '
        '
        Me.LabelX10.BackgroundStyle.Class = ""
        Me.LabelX10.Location = New System.Drawing.Point(7, 281)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(85, 20)
        Me.LabelX10.TabIndex = 0
        Me.LabelX10.Text = "总金额"
        '
        'LabelX11
        '
        '
        '
        '
        Me.LabelX11.BackgroundStyle.Class = ""
        Me.LabelX11.Location = New System.Drawing.Point(8, 119)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(240, 20)
        Me.LabelX11.TabIndex = 0
        Me.LabelX11.Text = "== 素材 ==================================="
        '
        'LabelX12
        '
        '
        '
        '
        Me.LabelX12.BackgroundStyle.Class = ""
        Me.LabelX12.Location = New System.Drawing.Point(7, 313)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(85, 20)
        Me.LabelX12.TabIndex = 0
        Me.LabelX12.Text = "计算公式:"
        '
        'LabelX13
        '
        '
        '
        '
        Me.LabelX13.BackgroundStyle.Class = ""
        Me.LabelX13.Location = New System.Drawing.Point(8, 40)
        Me.LabelX13.Name = "LabelX13"
        Me.LabelX13.Size = New System.Drawing.Size(240, 20)
        Me.LabelX13.TabIndex = 0
        Me.LabelX13.Text = "== 基本 ==================================="
        '
        'ButtonX1
        '
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010White
        Me.ButtonX1.Location = New System.Drawing.Point(7, 372)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(244, 25)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.ButtonX1.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ButtonX1.SymbolSize = 8.0!
        Me.ButtonX1.TabIndex = 11
        Me.ButtonX1.Text = "计 算"
        '
        'ButtonX2
        '
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010White
        Me.ButtonX2.Location = New System.Drawing.Point(152, 332)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(99, 25)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.ButtonX2.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ButtonX2.SymbolSize = 8.0!
        Me.ButtonX2.TabIndex = 11
        Me.ButtonX2.Text = "关 闭"
        '
        'LabelX14
        '
        Me.LabelX14.ForeColor = System.Drawing.Color.DarkGreen
        Me.LabelX14.Location = New System.Drawing.Point(7, 313)
        Me.LabelX14.Name = "LabelX14"
        Me.LabelX14.Size = New System.Drawing.Size(214, 59)
        Me.LabelX14.TabIndex = 12
        Me.LabelX14.Text = "面积 = 素材宽度(m) * 素材高度(m)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "总金额 = 面积 * 数量 * 单价" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "总金额 = 素材宽度(m)" & _
            " * 素材高度(m) * 数量 * 单价"
        '
        'Form_JSQ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.ClientSize = New System.Drawing.Size(263, 411)
        Me.Controls.Add(Me.LabelX14)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.LabelX13)
        Me.Controls.Add(Me.LabelX12)
        Me.Controls.Add(Me.LabelX11)
        Me.Controls.Add(Me.LabelX10)
        Me.Controls.Add(Me.LabelX9)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.LabelX7)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.TextBox_ZJE)
        Me.Controls.Add(Me.TextBox_DanJia)
        Me.Controls.Add(Me.TextBox_ShuLiang)
        Me.Controls.Add(Me.TextBox_MianJi)
        Me.Controls.Add(Me.TextBox_PrintH)
        Me.Controls.Add(Me.TextBox_PrintW)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.TextBox_Dpi)
        Me.Controls.Add(Me.TextBox_PxH)
        Me.Controls.Add(Me.TextBox_PxW)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.LabelX1)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form_JSQ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = percolator.Dict("countcalculator")
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBox_PxW As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBox_PxH As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBox_Dpi As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBox_PrintW As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBox_PrintH As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBox_MianJi As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBox_ShuLiang As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBox_DanJia As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBox_ZJE As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX13 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX14 As DevComponents.DotNetBar.LabelX
End Class
