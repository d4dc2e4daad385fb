<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form_KeHuChongZhi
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form_KeHuChongZhi))
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.components = New System.ComponentModel.Container()
        Me.BarA = New DevComponents.DotNetBar.Bar()
        Me.LabelItem_CX01 = New DevComponents.DotNetBar.LabelItem()
        Me.ComboBoxItem_CZFS = New DevComponents.DotNetBar.ComboBoxItem()
        Me.LabelItem_CX02 = New DevComponents.DotNetBar.LabelItem()
        Me.ControlContainerItem_GJZ = New DevComponents.DotNetBar.ControlContainerItem()
        Me.TextBoxX_GJZ = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX_name = New DevComponents.DotNetBar.LabelX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.LabelX_YuEr = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX_CZ = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX_CZ = New DevComponents.DotNetBar.ButtonX()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX_SM = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.DataGridViewX_JG = New PSBillingTrial.DataGridViewQJZ()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RibbonClientPanel_JS = New DevComponents.DotNetBar.Ribbon.RibbonClientPanel()
        Me.ButtonX_Help = New DevComponents.DotNetBar.ButtonX()
        CType(Me.BarA, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelEx1.SuspendLayout()
        CType(Me.DataGridViewX_JG, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarA
        '
        Me.BarA.BarType = DevComponents.DotNetBar.eBarType.MenuBar
        Me.BarA.Dock = System.Windows.Forms.DockStyle.None
        Me.BarA.FadeEffect = True
        Me.BarA.Font = New System.Drawing.Font("微软雅黑", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.BarA.ImageScalingSize = New System.Drawing.Size(16, 16)
        Me.BarA.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.LabelItem_CX01, Me.ComboBoxItem_CZFS, Me.LabelItem_CX02, Me.ControlContainerItem_GJZ})
        Me.BarA.Location = New System.Drawing.Point(-1, -1)
        Me.BarA.Name = "BarA"
        Me.BarA.Size = New System.Drawing.Size(638, 29)
        Me.BarA.Stretch = True
        Me.BarA.TabIndex = 4
        Me.BarA.Text = "Bar1"
        '
        'LabelItem_CX01
        '
        Me.LabelItem_CX01.Name = "LabelItem_CX01"
        Me.LabelItem_CX01.Text = "搜索"
        '
        'ComboBoxItem_CZFS
        '
        Me.ComboBoxItem_CZFS.ComboWidth = 100
        Me.ComboBoxItem_CZFS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBoxItem_CZFS.ItemHeight = 14
        Me.ComboBoxItem_CZFS.Name = "ComboBoxItem_CZFS"
        '
        'LabelItem_CX02
        '
        Me.LabelItem_CX02.Name = "LabelItem_CX02"
        Me.LabelItem_CX02.Text = "按:"
        '
        'ControlContainerItem_GJZ
        '
        Me.ControlContainerItem_GJZ.AllowItemResize = False
        Me.ControlContainerItem_GJZ.Control = Me.TextBoxX_GJZ
        Me.ControlContainerItem_GJZ.Name = "ControlContainerItem_GJZ"
        Me.ControlContainerItem_GJZ.Stretch = True
        '
        'TextBoxX_GJZ
        '
        '
        '
        '
        Me.TextBoxX_GJZ.Border.Class = "TextBoxBorder"
        Me.TextBoxX_GJZ.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.TextBoxX_GJZ.Location = New System.Drawing.Point(116, 3)
        Me.TextBoxX_GJZ.Name = "TextBoxX_GJZ"
        Me.TextBoxX_GJZ.Size = New System.Drawing.Size(240, 23)
        Me.TextBoxX_GJZ.TabIndex = 0
        '
        'LabelX1
        '
        '
        '
        '
        Me.LabelX1.BackgroundStyle.Class = ""
        Me.LabelX1.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelX1.Location = New System.Drawing.Point(3, 32)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(110, 23)
        Me.LabelX1.TabIndex = 6
        Me.LabelX1.Text = "当前客户 :"
        '
        'LabelX_name
        '
        '
        '
        '
        Me.LabelX_name.BackgroundStyle.Class = ""
        Me.LabelX_name.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelX_name.Location = New System.Drawing.Point(117, 32)
        Me.LabelX_name.Name = "LabelX_name"
        Me.LabelX_name.Size = New System.Drawing.Size(262, 26)
        Me.LabelX_name.TabIndex = 6
        '
        'LabelX3
        '
        '
        '
        '
        Me.LabelX3.BackgroundStyle.Class = ""
        Me.LabelX3.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelX3.Location = New System.Drawing.Point(3, 61)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(110, 23)
        Me.LabelX3.TabIndex = 6
        Me.LabelX3.Text = "余 额 :"
        '
        'LabelX_YuEr
        '
        '
        '
        '
        Me.LabelX_YuEr.BackgroundStyle.Class = ""
        Me.LabelX_YuEr.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelX_YuEr.Location = New System.Drawing.Point(117, 61)
        Me.LabelX_YuEr.Name = "LabelX_YuEr"
        Me.LabelX_YuEr.Size = New System.Drawing.Size(206, 26)
        Me.LabelX_YuEr.TabIndex = 6
        Me.LabelX_YuEr.Text = "0.00"
        '
        'LabelX5
        '
        '
        '
        '
        Me.LabelX5.BackgroundStyle.Class = ""
        Me.LabelX5.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelX5.Location = New System.Drawing.Point(329, 61)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(40, 23)
        Me.LabelX5.TabIndex = 6
        Me.LabelX5.Text = "金额:"
        '
        'TextBoxX_CZ
        '
        '
        '
        '
        Me.TextBoxX_CZ.Border.Class = "TextBoxBorder"
        Me.TextBoxX_CZ.Location = New System.Drawing.Point(372, 61)
        Me.TextBoxX_CZ.Name = "TextBoxX_CZ"
        Me.TextBoxX_CZ.Size = New System.Drawing.Size(130, 23)
        Me.TextBoxX_CZ.TabIndex = 7
        '
        'LabelX6
        '
        '
        '
        '
        Me.LabelX6.BackgroundStyle.Class = ""
        Me.LabelX6.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelX6.Location = New System.Drawing.Point(508, 61)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(40, 23)
        Me.LabelX6.TabIndex = 6
        Me.LabelX6.Text = "元"
        '
        'ButtonX_CZ
        '
        Me.ButtonX_CZ.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX_CZ.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonX_CZ.Location = New System.Drawing.Point(554, 61)
        Me.ButtonX_CZ.Name = "ButtonX_CZ"
        Me.ButtonX_CZ.Size = New System.Drawing.Size(77, 23)
        Me.ButtonX_CZ.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX_CZ.TabIndex = 8
        Me.ButtonX_CZ.Text = "充值"
        '
        'PanelEx1
        '
        Me.PanelEx1.CanvasColor = System.Drawing.SystemColors.Control
        Me.PanelEx1.Controls.Add(Me.LabelX2)
        Me.PanelEx1.Controls.Add(Me.ButtonX2)
        Me.PanelEx1.Controls.Add(Me.LabelX7)
        Me.PanelEx1.Controls.Add(Me.TextBoxX_SM)
        Me.PanelEx1.Controls.Add(Me.LabelX6)
        Me.PanelEx1.Controls.Add(Me.ButtonX_CZ)
        Me.PanelEx1.Controls.Add(Me.LabelX5)
        Me.PanelEx1.Controls.Add(Me.TextBoxX_CZ)
        Me.PanelEx1.Controls.Add(Me.LabelX3)
        Me.PanelEx1.Controls.Add(Me.LabelX_YuEr)
        Me.PanelEx1.Controls.Add(Me.LabelX_name)
        Me.PanelEx1.Controls.Add(Me.LabelX1)
        Me.PanelEx1.Location = New System.Drawing.Point(-1, 28)
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(638, 152)
        Me.PanelEx1.Style.Alignment = System.Drawing.StringAlignment.Center
        Me.PanelEx1.Style.BackColor1.Color = System.Drawing.Color.FromArgb(CType(CType(220, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(249, Byte), Integer))
        Me.PanelEx1.Style.BackColor2.Color = System.Drawing.Color.FromArgb(CType(CType(123, Byte), Integer), CType(CType(164, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PanelEx1.Style.Border = DevComponents.DotNetBar.eBorderType.SingleLine
        Me.PanelEx1.Style.BorderColor.Color = System.Drawing.Color.FromArgb(CType(CType(59, Byte), Integer), CType(CType(97, Byte), Integer), CType(CType(156, Byte), Integer))
        Me.PanelEx1.Style.ForeColor.Color = System.Drawing.Color.FromArgb(CType(CType(17, Byte), Integer), CType(CType(59, Byte), Integer), CType(CType(104, Byte), Integer))
        Me.PanelEx1.Style.GradientAngle = 90
        Me.PanelEx1.TabIndex = 10
        '
        'LabelX2
        '
        '
        '
        '
        Me.LabelX2.BackgroundStyle.Class = ""
        Me.LabelX2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelX2.Location = New System.Drawing.Point(-1, 101)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(110, 23)
        Me.LabelX2.TabIndex = 6
        Me.LabelX2.Text = "说 明 :"
        '
        'ButtonX2
        '
        Me.ButtonX2.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2007WithBackground
        Me.ButtonX2.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.ButtonX2.Location = New System.Drawing.Point(554, 99)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(77, 23)
        Me.ButtonX2.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.ButtonX2.TabIndex = 10
        Me.ButtonX2.Text = "清除"
        '
        'LabelX7
        '
        '
        '
        '
        Me.LabelX7.BackgroundStyle.Class = ""
        Me.LabelX7.Font = New System.Drawing.Font("微软雅黑", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LabelX7.Location = New System.Drawing.Point(284, 101)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(108, 23)
        Me.LabelX7.TabIndex = 6
        Me.LabelX7.Text = "说明信息:"
        '
        'TextBoxX_SM
        '
        '
        '
        '
        Me.TextBoxX_SM.Border.Class = "TextBoxBorder"
        Me.TextBoxX_SM.Location = New System.Drawing.Point(372, 99)
        Me.TextBoxX_SM.Name = "TextBoxX_SM"
        Me.TextBoxX_SM.Size = New System.Drawing.Size(176, 23)
        Me.TextBoxX_SM.TabIndex = 9
        Me.TextBoxX_SM.Tag = ""
        '
        'ToolTip1
        '
        '
        'DataGridViewX_JG
        '
        Me.DataGridViewX_JG.AllowUserToAddRows = False
        Me.DataGridViewX_JG.AllowUserToDeleteRows = False
        Me.DataGridViewX_JG.ColumnHeadersHeight = 29
        Me.DataGridViewX_JG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column5, Me.Column2, Me.Column4, Me.Column6, Me.Column3})
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle6.Font = New System.Drawing.Font("微软雅黑", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle6.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle6.SelectionBackColor = System.Drawing.Color.MediumSeaGreen
        DataGridViewCellStyle6.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle6.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX_JG.DefaultCellStyle = DataGridViewCellStyle6
        Me.DataGridViewX_JG.EnableHeadersVisualStyles = False
        Me.DataGridViewX_JG.Location = New System.Drawing.Point(10, 185)
        Me.DataGridViewX_JG.Name = "DataGridViewX_JG"
        Me.DataGridViewX_JG.ReadOnly = True
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.WhiteSmoke
        DataGridViewCellStyle7.Font = New System.Drawing.Font("微软雅黑", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.Color.MediumSeaGreen
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridViewX_JG.RowsDefaultCellStyle = DataGridViewCellStyle7
        Me.DataGridViewX_JG.RowTemplate.Height = 25
        Me.DataGridViewX_JG.Size = New System.Drawing.Size(620, 239)
        Me.DataGridViewX_JG.TabIndex = 12
        '
        'Column1
        '
        DataGridViewCellStyle8.ForeColor = System.Drawing.Color.Black
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column1.HeaderText = "序号"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 40
        '
        'Column5
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column5.HeaderText = "客户名称"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        '
        'Column2
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle10.ForeColor = System.Drawing.Color.Black
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column2.HeaderText = "充值金额"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column4
        '
        Me.Column4.HeaderText = "充值时间"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        '
        'Column6
        '
        Me.Column6.HeaderText = "操作员"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        '
        'Column3
        '
        Me.Column3.HeaderText = "说明"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        '
        'RibbonClientPanel_JS
        '
        Me.RibbonClientPanel_JS.AutoScroll = True
        Me.RibbonClientPanel_JS.CanvasColor = System.Drawing.Color.FromArgb(CType(CType(241, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(253, Byte), Integer))
        Me.RibbonClientPanel_JS.ColorSchemeStyle = DevComponents.DotNetBar.eDotNetBarStyle.Office2007
        Me.RibbonClientPanel_JS.Location = New System.Drawing.Point(6, 192)
        Me.RibbonClientPanel_JS.Name = "RibbonClientPanel_JS"
        Me.RibbonClientPanel_JS.Size = New System.Drawing.Size(622, 235)
        '
        '
        '
        Me.RibbonClientPanel_JS.Style.Class = ""
        Me.RibbonClientPanel_JS.Style.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonClientPanel_JS.Style.CornerTypeBottomRight = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonClientPanel_JS.Style.CornerTypeTopLeft = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonClientPanel_JS.Style.CornerTypeTopRight = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonClientPanel_JS.StyleMouseDown.Class = ""
        Me.RibbonClientPanel_JS.StyleMouseDown.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonClientPanel_JS.StyleMouseDown.CornerTypeBottomRight = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonClientPanel_JS.StyleMouseDown.CornerTypeTopLeft = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonClientPanel_JS.StyleMouseDown.CornerTypeTopRight = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonClientPanel_JS.StyleMouseOver.Class = ""
        Me.RibbonClientPanel_JS.StyleMouseOver.CornerTypeBottomLeft = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonClientPanel_JS.StyleMouseOver.CornerTypeBottomRight = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonClientPanel_JS.StyleMouseOver.CornerTypeTopLeft = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonClientPanel_JS.StyleMouseOver.CornerTypeTopRight = DevComponents.DotNetBar.eCornerType.Square
        Me.RibbonClientPanel_JS.TabIndex = 11
        '
        'ButtonX_Help
        '
        Me.ButtonX_Help.ColorTable = DevComponents.DotNetBar.eButtonColor.Office2010White
        Me.ButtonX_Help.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonX_Help.Location = New System.Drawing.Point(593, 3)
        Me.ButtonX_Help.Name = "ButtonX_Help"
        Me.ButtonX_Help.Size = New System.Drawing.Size(37, 25)
        Me.ButtonX_Help.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2003
        Me.ButtonX_Help.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(54, Byte), Integer), CType(CType(132, Byte), Integer), CType(CType(217, Byte), Integer))
        Me.ButtonX_Help.SymbolSize = 14.0!
        Me.ButtonX_Help.TabIndex = 79
        Me.ToolTip1.SetToolTip(Me.ButtonX_Help, "帮助")
        '
        'Form_KeHuChongZhi
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 14.0!)
        Me.ClientSize = New System.Drawing.Size(634, 430)
        Me.Controls.Add(Me.ButtonX_Help)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.DataGridViewX_JG)
        Me.Controls.Add(Me.RibbonClientPanel_JS)
        Me.Controls.Add(Me.BarA)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form_KeHuChongZhi"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = percolator.Dict("customerrecharge")
        CType(Me.BarA, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelEx1.ResumeLayout(False)
        CType(Me.DataGridViewX_JG, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarA As DevComponents.DotNetBar.Bar
    Friend WithEvents TextBoxX_GJZ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelItem_CX01 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ComboBoxItem_CZFS As DevComponents.DotNetBar.ComboBoxItem
    Friend WithEvents LabelItem_CX02 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem_GJZ As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX_name As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX_YuEr As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_CZ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonX_CZ As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_SM As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewX_JG As PSBillingTrial.DataGridViewQJZ
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RibbonClientPanel_JS As DevComponents.DotNetBar.Ribbon.RibbonClientPanel
    Friend WithEvents ButtonX_Help As DevComponents.DotNetBar.ButtonX
End Class
