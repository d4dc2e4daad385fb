<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_KZLB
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
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridViewQJZ1 = New PSBillingTrial.DataGridViewQJZ()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EC_Name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        CType(Me.DataGridViewQJZ1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DataGridViewQJZ1
        '
        Me.DataGridViewQJZ1.AllowUserToAddRows = False
        Me.DataGridViewQJZ1.ColumnHeadersHeight = 29
        Me.DataGridViewQJZ1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.XuHao, Me.EC_Name})
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.Color.MediumSeaGreen
        Me.DataGridViewQJZ1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridViewQJZ1.EnableHeadersVisualStyles = False
        Me.DataGridViewQJZ1.Location = New System.Drawing.Point(17, 42)
        Me.DataGridViewQJZ1.Name = "DataGridViewQJZ1"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.MediumSeaGreen
        Me.DataGridViewQJZ1.RowsDefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewQJZ1.RowTemplate.Height = 25
        Me.DataGridViewQJZ1.Size = New System.Drawing.Size(273, 268)
        Me.DataGridViewQJZ1.TabIndex = 5
        '
        'ID
        '
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        Me.ID.Visible = False
        '
        'XuHao
        '
        Me.XuHao.HeaderText = "序号"
        Me.XuHao.Name = "XuHao"
        Me.XuHao.Width = 60
        '
        'EC_Name
        '
        Me.EC_Name.HeaderText = "扩充类名"
        Me.EC_Name.Name = "EC_Name"
        Me.EC_Name.Width = 184
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.Location = New System.Drawing.Point(17, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(102, 21)
        Me.LabelX1.TabIndex = 6
        Me.LabelX1.Text = "扩充类目编号："
        '
        'TextBoxX1
        '
        '
        '
        '
        Me.TextBoxX1.Border.Class = "TextBoxBorder"
        Me.TextBoxX1.Location = New System.Drawing.Point(121, 12)
        Me.TextBoxX1.Name = "TextBoxX1"
        Me.TextBoxX1.ReadOnly = True
        Me.TextBoxX1.Size = New System.Drawing.Size(169, 21)
        Me.TextBoxX1.TabIndex = 7
        '
        'ButtonX1
        '
        Me.ButtonX1.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010White
        Me.ButtonX1.Location = New System.Drawing.Point(300, 17)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(70, 23)
        Me.ButtonX1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.ButtonX1.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ButtonX1.SymbolSize = 8.0!
        Me.ButtonX1.TabIndex = 8
        Me.ButtonX1.Text = "新 增"
        '
        'ButtonX2
        '
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010White
        Me.ButtonX2.Location = New System.Drawing.Point(300, 68)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(70, 23)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.ButtonX2.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ButtonX2.SymbolSize = 8.0!
        Me.ButtonX2.TabIndex = 9
        Me.ButtonX2.Text = "编 辑"
        '
        'ButtonX3
        '
        Me.ButtonX3.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010White
        Me.ButtonX3.Location = New System.Drawing.Point(300, 122)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(70, 23)
        Me.ButtonX3.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.ButtonX3.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer), CType(CType(68, Byte), Integer))
        Me.ButtonX3.SymbolSize = 8.0!
        Me.ButtonX3.TabIndex = 10
        Me.ButtonX3.Text = "删 除"
        '
        'Form_KZLB
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.ClientSize = New System.Drawing.Size(389, 323)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.TextBoxX1)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.DataGridViewQJZ1)
        Me.Font = New System.Drawing.Font("微软雅黑", 10.0!)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Name = "Form_KZLB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "扩充类目"
        CType(Me.DataGridViewQJZ1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DataGridViewQJZ1 As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EC_Name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX1 As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
End Class
