<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class EditDaiKuanDate
    Inherits DevComponents.DotNetBar.Office2007Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.DateTimeInput1 = New DevComponents.Editors.DateTimeAdv.DateTimeInput()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.ComboBoxEx_LeiBie = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.TextBox2 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX_JinE = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX_BeiZhu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.TextBox1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_OK = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_Cancel = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(12, 15)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(60, 21)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "日期："
        '
        'DateTimeInput1
        '
        Me.DateTimeInput1.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimeInput1.Location = New System.Drawing.Point(78, 12)
        Me.DateTimeInput1.Name = "DateTimeInput1"
        Me.DateTimeInput1.Size = New System.Drawing.Size(200, 23)
        Me.DateTimeInput1.TabIndex = 1
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(12, 47)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(60, 21)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "类别："
        '
        'ComboBoxEx_LeiBie
        '
        Me.ComboBoxEx_LeiBie.Location = New System.Drawing.Point(78, 44)
        Me.ComboBoxEx_LeiBie.Name = "ComboBoxEx_LeiBie"
        Me.ComboBoxEx_LeiBie.Size = New System.Drawing.Size(200, 23)
        Me.ComboBoxEx_LeiBie.TabIndex = 3
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(12, 79)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(60, 21)
        Me.LabelX3.TabIndex = 4
        Me.LabelX3.Text = "名称："
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(78, 76)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(200, 23)
        Me.TextBox2.TabIndex = 5
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(12, 111)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(60, 21)
        Me.LabelX4.TabIndex = 6
        Me.LabelX4.Text = "金额："
        '
        'TextBoxX_JinE
        '
        Me.TextBoxX_JinE.Location = New System.Drawing.Point(78, 108)
        Me.TextBoxX_JinE.Name = "TextBoxX_JinE"
        Me.TextBoxX_JinE.Size = New System.Drawing.Size(200, 23)
        Me.TextBoxX_JinE.TabIndex = 7
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(12, 143)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(60, 21)
        Me.LabelX5.TabIndex = 8
        Me.LabelX5.Text = "备注："
        '
        'TextBoxX_BeiZhu
        '
        Me.TextBoxX_BeiZhu.Location = New System.Drawing.Point(78, 140)
        Me.TextBoxX_BeiZhu.Name = "TextBoxX_BeiZhu"
        Me.TextBoxX_BeiZhu.Size = New System.Drawing.Size(200, 23)
        Me.TextBoxX_BeiZhu.TabIndex = 9
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(12, 176)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(40, 23)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.Visible = False
        '
        'ButtonX_OK
        '
        Me.ButtonX_OK.Location = New System.Drawing.Point(116, 176)
        Me.ButtonX_OK.Name = "ButtonX_OK"
        Me.ButtonX_OK.Size = New System.Drawing.Size(75, 25)
        Me.ButtonX_OK.TabIndex = 11
        Me.ButtonX_OK.Text = "确定"
        '
        'ButtonX_Cancel
        '
        Me.ButtonX_Cancel.Location = New System.Drawing.Point(203, 176)
        Me.ButtonX_Cancel.Name = "ButtonX_Cancel"
        Me.ButtonX_Cancel.Size = New System.Drawing.Size(75, 25)
        Me.ButtonX_Cancel.TabIndex = 12
        Me.ButtonX_Cancel.Text = "取消"
        '
        'EditDaiKuanDate
        '
        Me.AcceptButton = Me.ButtonX_OK
        Me.CancelButton = Me.ButtonX_Cancel
        Me.ClientSize = New System.Drawing.Size(294, 214)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.DateTimeInput1)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.ComboBoxEx_LeiBie)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.TextBoxX_JinE)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.TextBoxX_BeiZhu)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.ButtonX_OK)
        Me.Controls.Add(Me.ButtonX_Cancel)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "EditDaiKuanDate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "开支"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DateTimeInput1 As DevComponents.Editors.DateTimeAdv.DateTimeInput
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ComboBoxEx_LeiBie As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBox2 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_JinE As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_BeiZhu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBox1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX_OK As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Cancel As DevComponents.DotNetBar.ButtonX
End Class
