<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BasicDataForm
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

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New DevComponents.DotNetBar.TabControl()
        Me.TabControlPanel1 = New DevComponents.DotNetBar.TabControlPanel()
        Me.DataGridViewX_YeWu = New DataGridViewQJZ()
        Me.YeWu_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.YeWu_XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.B_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxX_YeWu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_YeWu_ADD = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_YeWu_Edit = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_YeWu_Del = New DevComponents.DotNetBar.ButtonX()
        Me.TabItem_YW = New DevComponents.DotNetBar.TabItem()
        Me.TabControlPanel3 = New DevComponents.DotNetBar.TabControlPanel()
        Me.DataGridViewX_CaiLiao = New DataGridViewQJZ()
        Me.CaiLiao_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CaiLiao_XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MT_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxX_CaiLiao = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_CaiLiao_Add = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_CaiLiao_Edit = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_CaiLiao_Del = New DevComponents.DotNetBar.ButtonX()
        Me.TabItem_CL = New DevComponents.DotNetBar.TabItem()
        Me.TabControlPanel4 = New DevComponents.DotNetBar.TabControlPanel()
        Me.DataGridViewX_Jiliang = New DataGridViewQJZ()
        Me.JiLiang_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.JiLiang_XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MU_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxX_JiLiang = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_JiLiang_Add = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_JiLiang_Edit = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_JiLiang_Del = New DevComponents.DotNetBar.ButtonX()
        Me.TabItem_JL = New DevComponents.DotNetBar.TabItem()
        Me.TabControlPanel5 = New DevComponents.DotNetBar.TabControlPanel()
        Me.DataGridViewX_MianJi = New DataGridViewQJZ()
        Me.MianJi_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MianJi_XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AU_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AU_CD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AU_KD = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxX_MingCheng = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_MianJi_Add = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_MianJi_Edit = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_MianJi_Del = New DevComponents.DotNetBar.ButtonX()
        Me.TabItem_MJ = New DevComponents.DotNetBar.TabItem()
        Me.TabControlPanel2 = New DevComponents.DotNetBar.TabControlPanel()
        Me.DataGridViewX_FuJia = New DataGridViewQJZ()
        Me.FuJia_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FuJia_XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AT_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxX_FuJia = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_FuJia_Add = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_FuJia_Edit = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_FuJia_Del = New DevComponents.DotNetBar.ButtonX()
        Me.TabItem_JG = New DevComponents.DotNetBar.TabItem()
        Me.TabControlPanel6 = New DevComponents.DotNetBar.TabControlPanel()
        Me.DataGridViewX_WuLiu = New DataGridViewQJZ()
        Me.WuLiu_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.WuLiu_XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LM_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxX_WuLiu = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_WuLiu_Add = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_WuLiu_Edit = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_WuLiu_Del = New DevComponents.DotNetBar.ButtonX()
        Me.TabItem_WL = New DevComponents.DotNetBar.TabItem()
        Me.TabControlPanel7 = New DevComponents.DotNetBar.TabControlPanel()
        Me.DataGridViewX_KaiDanBeiZhu = New DataGridViewQJZ()
        Me.CZ_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.CZ_XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.RR_Remarks = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxX_ChongZhi = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_ChongZhi_Add = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_ChongZhi_Edit = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_ChongZhi_Del = New DevComponents.DotNetBar.ButtonX()
        Me.TabItem_BZ = New DevComponents.DotNetBar.TabItem()
        Me.TabControlPanel9 = New DevComponents.DotNetBar.TabControlPanel()
        Me.DataGridViewX_ZZGG = New DataGridViewQJZ()
        Me.ZZGG_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZZGG_XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Sf_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxX_ZhiZuoGuiGe = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_ZhiZuoGuiGe_Add = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_ZhiZuoGuiGe_Edit = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_ZhiZuoGuiGe_Del = New DevComponents.DotNetBar.ButtonX()
        Me.TabItem_ZZGG = New DevComponents.DotNetBar.TabItem()
        Me.TabControlPanel10 = New DevComponents.DotNetBar.TabControlPanel()
        Me.DataGridViewX_KJSJ = New DataGridViewQJZ()
        Me.SJ_ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ_XuHao = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ_name = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ_Day = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ_Hour = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SJ_Minute = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextBoxX_KJSJ = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.ButtonX_KJSJ_Add = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_KJSJ_Edit = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX_KJSJ_Del = New DevComponents.DotNetBar.ButtonX()
        Me.CheckBoxX_ZZ = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.IntegerInput_A = New DevComponents.Editors.IntegerInput()
        Me.CheckBoxX_SM = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.IntegerInput_B = New DevComponents.Editors.IntegerInput()
        Me.CheckBoxX_LS = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.IntegerInput_C = New DevComponents.Editors.IntegerInput()
        Me.TabItem_QT = New DevComponents.DotNetBar.TabItem()
        Me.ButtonX_Close = New DevComponents.DotNetBar.ButtonX()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabControlPanel1)
        Me.TabControl1.Controls.Add(Me.TabControlPanel3)
        Me.TabControl1.Controls.Add(Me.TabControlPanel4)
        Me.TabControl1.Controls.Add(Me.TabControlPanel5)
        Me.TabControl1.Controls.Add(Me.TabControlPanel2)
        Me.TabControl1.Controls.Add(Me.TabControlPanel6)
        Me.TabControl1.Controls.Add(Me.TabControlPanel7)
        Me.TabControl1.Controls.Add(Me.TabControlPanel9)
        Me.TabControl1.Controls.Add(Me.TabControlPanel10)
        Me.TabControl1.Location = New System.Drawing.Point(12, 12)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.Size = New System.Drawing.Size(616, 380)
        Me.TabControl1.TabIndex = 0
        Me.TabControl1.Tabs.Add(Me.TabItem_YW)
        Me.TabControl1.Tabs.Add(Me.TabItem_CL)
        Me.TabControl1.Tabs.Add(Me.TabItem_JL)
        Me.TabControl1.Tabs.Add(Me.TabItem_MJ)
        Me.TabControl1.Tabs.Add(Me.TabItem_JG)
        Me.TabControl1.Tabs.Add(Me.TabItem_WL)
        Me.TabControl1.Tabs.Add(Me.TabItem_BZ)
        Me.TabControl1.Tabs.Add(Me.TabItem_ZZGG)
        Me.TabControl1.Tabs.Add(Me.TabItem_QT)
        '
        'TabControlPanel1
        '
        Me.TabControlPanel1.Controls.Add(Me.DataGridViewX_YeWu)
        Me.TabControlPanel1.Controls.Add(Me.TextBoxX_YeWu)
        Me.TabControlPanel1.Controls.Add(Me.ButtonX_YeWu_ADD)
        Me.TabControlPanel1.Controls.Add(Me.ButtonX_YeWu_Edit)
        Me.TabControlPanel1.Controls.Add(Me.ButtonX_YeWu_Del)
        Me.TabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel1.Name = "TabControlPanel1"
        Me.TabControlPanel1.TabIndex = 1
        Me.TabControlPanel1.TabItem = Me.TabItem_YW
        '
        'DataGridViewX_YeWu
        '
        Me.DataGridViewX_YeWu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.YeWu_ID, Me.YeWu_XuHao, Me.B_name})
        Me.DataGridViewX_YeWu.Location = New System.Drawing.Point(10, 10)
        Me.DataGridViewX_YeWu.Name = "DataGridViewX_YeWu"
        Me.DataGridViewX_YeWu.Size = New System.Drawing.Size(380, 320)
        Me.DataGridViewX_YeWu.TabIndex = 0
        '
        'YeWu_ID
        '
        Me.YeWu_ID.HeaderText = "ID"
        Me.YeWu_ID.Name = "YeWu_ID"
        Me.YeWu_ID.Visible = False
        '
        'YeWu_XuHao
        '
        Me.YeWu_XuHao.HeaderText = "序号"
        Me.YeWu_XuHao.Name = "YeWu_XuHao"
        '
        'B_name
        '
        Me.B_name.HeaderText = "业务名称"
        Me.B_name.Name = "B_name"
        '
        'TextBoxX_YeWu
        '
        Me.TextBoxX_YeWu.Location = New System.Drawing.Point(400, 10)
        Me.TextBoxX_YeWu.Name = "TextBoxX_YeWu"
        Me.TextBoxX_YeWu.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxX_YeWu.TabIndex = 1
        '
        'ButtonX_YeWu_ADD
        '
        Me.ButtonX_YeWu_ADD.Location = New System.Drawing.Point(400, 45)
        Me.ButtonX_YeWu_ADD.Name = "ButtonX_YeWu_ADD"
        Me.ButtonX_YeWu_ADD.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_YeWu_ADD.TabIndex = 2
        Me.ButtonX_YeWu_ADD.Text = "添加"
        '
        'ButtonX_YeWu_Edit
        '
        Me.ButtonX_YeWu_Edit.Location = New System.Drawing.Point(400, 80)
        Me.ButtonX_YeWu_Edit.Name = "ButtonX_YeWu_Edit"
        Me.ButtonX_YeWu_Edit.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_YeWu_Edit.TabIndex = 3
        Me.ButtonX_YeWu_Edit.Text = "修改"
        Me.ButtonX_YeWu_Edit.Enabled = False
        '
        'ButtonX_YeWu_Del
        '
        Me.ButtonX_YeWu_Del.Location = New System.Drawing.Point(400, 115)
        Me.ButtonX_YeWu_Del.Name = "ButtonX_YeWu_Del"
        Me.ButtonX_YeWu_Del.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_YeWu_Del.TabIndex = 4
        Me.ButtonX_YeWu_Del.Text = "删除"
        Me.ButtonX_YeWu_Del.Enabled = False
        '
        'TabItem_YW
        '
        Me.TabItem_YW.AttachedControl = Me.TabControlPanel1
        Me.TabItem_YW.Name = "TabItem_YW"
        Me.TabItem_YW.Text = "业务类别"
        '
        'TabControlPanel3
        '
        Me.TabControlPanel3.Controls.Add(Me.DataGridViewX_CaiLiao)
        Me.TabControlPanel3.Controls.Add(Me.TextBoxX_CaiLiao)
        Me.TabControlPanel3.Controls.Add(Me.ButtonX_CaiLiao_Add)
        Me.TabControlPanel3.Controls.Add(Me.ButtonX_CaiLiao_Edit)
        Me.TabControlPanel3.Controls.Add(Me.ButtonX_CaiLiao_Del)
        Me.TabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel3.Name = "TabControlPanel3"
        Me.TabControlPanel3.TabIndex = 2
        Me.TabControlPanel3.TabItem = Me.TabItem_CL
        '
        'DataGridViewX_CaiLiao
        '
        Me.DataGridViewX_CaiLiao.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CaiLiao_ID, Me.CaiLiao_XuHao, Me.MT_name})
        Me.DataGridViewX_CaiLiao.Location = New System.Drawing.Point(10, 10)
        Me.DataGridViewX_CaiLiao.Name = "DataGridViewX_CaiLiao"
        Me.DataGridViewX_CaiLiao.Size = New System.Drawing.Size(380, 320)
        Me.DataGridViewX_CaiLiao.TabIndex = 0
        '
        'CaiLiao_ID
        '
        Me.CaiLiao_ID.HeaderText = "ID"
        Me.CaiLiao_ID.Name = "CaiLiao_ID"
        Me.CaiLiao_ID.Visible = False
        '
        'CaiLiao_XuHao
        '
        Me.CaiLiao_XuHao.HeaderText = "序号"
        Me.CaiLiao_XuHao.Name = "CaiLiao_XuHao"
        '
        'MT_name
        '
        Me.MT_name.HeaderText = "材料名称"
        Me.MT_name.Name = "MT_name"
        '
        'TextBoxX_CaiLiao
        '
        Me.TextBoxX_CaiLiao.Location = New System.Drawing.Point(400, 10)
        Me.TextBoxX_CaiLiao.Name = "TextBoxX_CaiLiao"
        Me.TextBoxX_CaiLiao.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxX_CaiLiao.TabIndex = 1
        '
        'ButtonX_CaiLiao_Add
        '
        Me.ButtonX_CaiLiao_Add.Location = New System.Drawing.Point(400, 45)
        Me.ButtonX_CaiLiao_Add.Name = "ButtonX_CaiLiao_Add"
        Me.ButtonX_CaiLiao_Add.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_CaiLiao_Add.TabIndex = 2
        Me.ButtonX_CaiLiao_Add.Text = "添加"
        '
        'ButtonX_CaiLiao_Edit
        '
        Me.ButtonX_CaiLiao_Edit.Location = New System.Drawing.Point(400, 80)
        Me.ButtonX_CaiLiao_Edit.Name = "ButtonX_CaiLiao_Edit"
        Me.ButtonX_CaiLiao_Edit.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_CaiLiao_Edit.TabIndex = 3
        Me.ButtonX_CaiLiao_Edit.Text = "修改"
        Me.ButtonX_CaiLiao_Edit.Enabled = False
        '
        'ButtonX_CaiLiao_Del
        '
        Me.ButtonX_CaiLiao_Del.Location = New System.Drawing.Point(400, 115)
        Me.ButtonX_CaiLiao_Del.Name = "ButtonX_CaiLiao_Del"
        Me.ButtonX_CaiLiao_Del.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_CaiLiao_Del.TabIndex = 4
        Me.ButtonX_CaiLiao_Del.Text = "删除"
        Me.ButtonX_CaiLiao_Del.Enabled = False
        '
        'TabItem_CL
        '
        Me.TabItem_CL.AttachedControl = Me.TabControlPanel3
        Me.TabItem_CL.Name = "TabItem_CL"
        Me.TabItem_CL.Text = "材料"
        '
        'TabControlPanel4
        '
        Me.TabControlPanel4.Controls.Add(Me.DataGridViewX_Jiliang)
        Me.TabControlPanel4.Controls.Add(Me.TextBoxX_JiLiang)
        Me.TabControlPanel4.Controls.Add(Me.ButtonX_JiLiang_Add)
        Me.TabControlPanel4.Controls.Add(Me.ButtonX_JiLiang_Edit)
        Me.TabControlPanel4.Controls.Add(Me.ButtonX_JiLiang_Del)
        Me.TabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel4.Name = "TabControlPanel4"
        Me.TabControlPanel4.TabIndex = 3
        Me.TabControlPanel4.TabItem = Me.TabItem_JL
        '
        'DataGridViewX_Jiliang
        '
        Me.DataGridViewX_Jiliang.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.JiLiang_ID, Me.JiLiang_XuHao, Me.MU_name})
        Me.DataGridViewX_Jiliang.Location = New System.Drawing.Point(10, 10)
        Me.DataGridViewX_Jiliang.Name = "DataGridViewX_Jiliang"
        Me.DataGridViewX_Jiliang.Size = New System.Drawing.Size(380, 320)
        Me.DataGridViewX_Jiliang.TabIndex = 0
        '
        'JiLiang_ID
        '
        Me.JiLiang_ID.HeaderText = "ID"
        Me.JiLiang_ID.Name = "JiLiang_ID"
        Me.JiLiang_ID.Visible = False
        '
        'JiLiang_XuHao
        '
        Me.JiLiang_XuHao.HeaderText = "序号"
        Me.JiLiang_XuHao.Name = "JiLiang_XuHao"
        '
        'MU_name
        '
        Me.MU_name.HeaderText = "单位名称"
        Me.MU_name.Name = "MU_name"
        '
        'TextBoxX_JiLiang
        '
        Me.TextBoxX_JiLiang.Location = New System.Drawing.Point(400, 10)
        Me.TextBoxX_JiLiang.Name = "TextBoxX_JiLiang"
        Me.TextBoxX_JiLiang.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxX_JiLiang.TabIndex = 1
        '
        'ButtonX_JiLiang_Add
        '
        Me.ButtonX_JiLiang_Add.Location = New System.Drawing.Point(400, 45)
        Me.ButtonX_JiLiang_Add.Name = "ButtonX_JiLiang_Add"
        Me.ButtonX_JiLiang_Add.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_JiLiang_Add.TabIndex = 2
        Me.ButtonX_JiLiang_Add.Text = "添加"
        '
        'ButtonX_JiLiang_Edit
        '
        Me.ButtonX_JiLiang_Edit.Location = New System.Drawing.Point(400, 80)
        Me.ButtonX_JiLiang_Edit.Name = "ButtonX_JiLiang_Edit"
        Me.ButtonX_JiLiang_Edit.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_JiLiang_Edit.TabIndex = 3
        Me.ButtonX_JiLiang_Edit.Text = "修改"
        Me.ButtonX_JiLiang_Edit.Enabled = False
        '
        'ButtonX_JiLiang_Del
        '
        Me.ButtonX_JiLiang_Del.Location = New System.Drawing.Point(400, 115)
        Me.ButtonX_JiLiang_Del.Name = "ButtonX_JiLiang_Del"
        Me.ButtonX_JiLiang_Del.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_JiLiang_Del.TabIndex = 4
        Me.ButtonX_JiLiang_Del.Text = "删除"
        Me.ButtonX_JiLiang_Del.Enabled = False
        '
        'TabItem_JL
        '
        Me.TabItem_JL.AttachedControl = Me.TabControlPanel4
        Me.TabItem_JL.Name = "TabItem_JL"
        Me.TabItem_JL.Text = "计量单位"
        '
        'TabControlPanel5
        '
        Me.TabControlPanel5.Controls.Add(Me.DataGridViewX_MianJi)
        Me.TabControlPanel5.Controls.Add(Me.TextBoxX_MingCheng)
        Me.TabControlPanel5.Controls.Add(Me.ButtonX_MianJi_Add)
        Me.TabControlPanel5.Controls.Add(Me.ButtonX_MianJi_Edit)
        Me.TabControlPanel5.Controls.Add(Me.ButtonX_MianJi_Del)
        Me.TabControlPanel5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel5.Name = "TabControlPanel5"
        Me.TabControlPanel5.TabIndex = 4
        Me.TabControlPanel5.TabItem = Me.TabItem_MJ
        '
        'DataGridViewX_MianJi
        '
        Me.DataGridViewX_MianJi.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.MianJi_ID, Me.MianJi_XuHao, Me.AU_name, Me.AU_CD, Me.AU_KD})
        Me.DataGridViewX_MianJi.Location = New System.Drawing.Point(10, 10)
        Me.DataGridViewX_MianJi.Name = "DataGridViewX_MianJi"
        Me.DataGridViewX_MianJi.Size = New System.Drawing.Size(380, 320)
        Me.DataGridViewX_MianJi.TabIndex = 0
        '
        'MianJi_ID
        '
        Me.MianJi_ID.HeaderText = "ID"
        Me.MianJi_ID.Name = "MianJi_ID"
        Me.MianJi_ID.Visible = False
        '
        'MianJi_XuHao
        '
        Me.MianJi_XuHao.HeaderText = "序号"
        Me.MianJi_XuHao.Name = "MianJi_XuHao"
        '
        'AU_name
        '
        Me.AU_name.HeaderText = "名称"
        Me.AU_name.Name = "AU_name"
        '
        'AU_CD
        '
        Me.AU_CD.HeaderText = "长度"
        Me.AU_CD.Name = "AU_CD"
        '
        'AU_KD
        '
        Me.AU_KD.HeaderText = "宽度"
        Me.AU_KD.Name = "AU_KD"
        '
        'TextBoxX_MingCheng
        '
        Me.TextBoxX_MingCheng.Location = New System.Drawing.Point(400, 10)
        Me.TextBoxX_MingCheng.Name = "TextBoxX_MingCheng"
        Me.TextBoxX_MingCheng.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxX_MingCheng.TabIndex = 1
        '
        'ButtonX_MianJi_Add
        '
        Me.ButtonX_MianJi_Add.Location = New System.Drawing.Point(400, 45)
        Me.ButtonX_MianJi_Add.Name = "ButtonX_MianJi_Add"
        Me.ButtonX_MianJi_Add.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_MianJi_Add.TabIndex = 2
        Me.ButtonX_MianJi_Add.Text = "添加"
        '
        'ButtonX_MianJi_Edit
        '
        Me.ButtonX_MianJi_Edit.Location = New System.Drawing.Point(400, 80)
        Me.ButtonX_MianJi_Edit.Name = "ButtonX_MianJi_Edit"
        Me.ButtonX_MianJi_Edit.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_MianJi_Edit.TabIndex = 3
        Me.ButtonX_MianJi_Edit.Text = "修改"
        Me.ButtonX_MianJi_Edit.Enabled = False
        '
        'ButtonX_MianJi_Del
        '
        Me.ButtonX_MianJi_Del.Location = New System.Drawing.Point(400, 115)
        Me.ButtonX_MianJi_Del.Name = "ButtonX_MianJi_Del"
        Me.ButtonX_MianJi_Del.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_MianJi_Del.TabIndex = 4
        Me.ButtonX_MianJi_Del.Text = "删除"
        Me.ButtonX_MianJi_Del.Enabled = False
        '
        'TabItem_MJ
        '
        Me.TabItem_MJ.AttachedControl = Me.TabControlPanel5
        Me.TabItem_MJ.Name = "TabItem_MJ"
        Me.TabItem_MJ.Text = "常用尺寸"
        '
        'TabControlPanel2
        '
        Me.TabControlPanel2.Controls.Add(Me.DataGridViewX_FuJia)
        Me.TabControlPanel2.Controls.Add(Me.TextBoxX_FuJia)
        Me.TabControlPanel2.Controls.Add(Me.ButtonX_FuJia_Add)
        Me.TabControlPanel2.Controls.Add(Me.ButtonX_FuJia_Edit)
        Me.TabControlPanel2.Controls.Add(Me.ButtonX_FuJia_Del)
        Me.TabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel2.Name = "TabControlPanel2"
        Me.TabControlPanel2.TabIndex = 5
        Me.TabControlPanel2.TabItem = Me.TabItem_JG
        '
        'DataGridViewX_FuJia
        '
        Me.DataGridViewX_FuJia.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.FuJia_ID, Me.FuJia_XuHao, Me.AT_name})
        Me.DataGridViewX_FuJia.Location = New System.Drawing.Point(10, 10)
        Me.DataGridViewX_FuJia.Name = "DataGridViewX_FuJia"
        Me.DataGridViewX_FuJia.Size = New System.Drawing.Size(380, 320)
        Me.DataGridViewX_FuJia.TabIndex = 0
        '
        'FuJia_ID
        '
        Me.FuJia_ID.HeaderText = "ID"
        Me.FuJia_ID.Name = "FuJia_ID"
        Me.FuJia_ID.Visible = False
        '
        'FuJia_XuHao
        '
        Me.FuJia_XuHao.HeaderText = "序号"
        Me.FuJia_XuHao.Name = "FuJia_XuHao"
        '
        'AT_name
        '
        Me.AT_name.HeaderText = "加工名称"
        Me.AT_name.Name = "AT_name"
        '
        'TextBoxX_FuJia
        '
        Me.TextBoxX_FuJia.Location = New System.Drawing.Point(400, 10)
        Me.TextBoxX_FuJia.Name = "TextBoxX_FuJia"
        Me.TextBoxX_FuJia.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxX_FuJia.TabIndex = 1
        '
        'ButtonX_FuJia_Add
        '
        Me.ButtonX_FuJia_Add.Location = New System.Drawing.Point(400, 45)
        Me.ButtonX_FuJia_Add.Name = "ButtonX_FuJia_Add"
        Me.ButtonX_FuJia_Add.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_FuJia_Add.TabIndex = 2
        Me.ButtonX_FuJia_Add.Text = "添加"
        '
        'ButtonX_FuJia_Edit
        '
        Me.ButtonX_FuJia_Edit.Location = New System.Drawing.Point(400, 80)
        Me.ButtonX_FuJia_Edit.Name = "ButtonX_FuJia_Edit"
        Me.ButtonX_FuJia_Edit.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_FuJia_Edit.TabIndex = 3
        Me.ButtonX_FuJia_Edit.Text = "修改"
        Me.ButtonX_FuJia_Edit.Enabled = False
        '
        'ButtonX_FuJia_Del
        '
        Me.ButtonX_FuJia_Del.Location = New System.Drawing.Point(400, 115)
        Me.ButtonX_FuJia_Del.Name = "ButtonX_FuJia_Del"
        Me.ButtonX_FuJia_Del.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_FuJia_Del.TabIndex = 4
        Me.ButtonX_FuJia_Del.Text = "删除"
        Me.ButtonX_FuJia_Del.Enabled = False
        '
        'TabItem_JG
        '
        Me.TabItem_JG.AttachedControl = Me.TabControlPanel2
        Me.TabItem_JG.Name = "TabItem_JG"
        Me.TabItem_JG.Text = "附加加工"
        '
        'TabControlPanel6
        '
        Me.TabControlPanel6.Controls.Add(Me.DataGridViewX_WuLiu)
        Me.TabControlPanel6.Controls.Add(Me.TextBoxX_WuLiu)
        Me.TabControlPanel6.Controls.Add(Me.ButtonX_WuLiu_Add)
        Me.TabControlPanel6.Controls.Add(Me.ButtonX_WuLiu_Edit)
        Me.TabControlPanel6.Controls.Add(Me.ButtonX_WuLiu_Del)
        Me.TabControlPanel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel6.Name = "TabControlPanel6"
        Me.TabControlPanel6.TabIndex = 6
        Me.TabControlPanel6.TabItem = Me.TabItem_WL
        '
        'DataGridViewX_WuLiu
        '
        Me.DataGridViewX_WuLiu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.WuLiu_ID, Me.WuLiu_XuHao, Me.LM_name})
        Me.DataGridViewX_WuLiu.Location = New System.Drawing.Point(10, 10)
        Me.DataGridViewX_WuLiu.Name = "DataGridViewX_WuLiu"
        Me.DataGridViewX_WuLiu.Size = New System.Drawing.Size(380, 320)
        Me.DataGridViewX_WuLiu.TabIndex = 0
        '
        'WuLiu_ID
        '
        Me.WuLiu_ID.HeaderText = "ID"
        Me.WuLiu_ID.Name = "WuLiu_ID"
        Me.WuLiu_ID.Visible = False
        '
        'WuLiu_XuHao
        '
        Me.WuLiu_XuHao.HeaderText = "序号"
        Me.WuLiu_XuHao.Name = "WuLiu_XuHao"
        '
        'LM_name
        '
        Me.LM_name.HeaderText = "物流名称"
        Me.LM_name.Name = "LM_name"
        '
        'TextBoxX_WuLiu
        '
        Me.TextBoxX_WuLiu.Location = New System.Drawing.Point(400, 10)
        Me.TextBoxX_WuLiu.Name = "TextBoxX_WuLiu"
        Me.TextBoxX_WuLiu.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxX_WuLiu.TabIndex = 1
        '
        'ButtonX_WuLiu_Add
        '
        Me.ButtonX_WuLiu_Add.Location = New System.Drawing.Point(400, 45)
        Me.ButtonX_WuLiu_Add.Name = "ButtonX_WuLiu_Add"
        Me.ButtonX_WuLiu_Add.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_WuLiu_Add.TabIndex = 2
        Me.ButtonX_WuLiu_Add.Text = "添加"
        '
        'ButtonX_WuLiu_Edit
        '
        Me.ButtonX_WuLiu_Edit.Location = New System.Drawing.Point(400, 80)
        Me.ButtonX_WuLiu_Edit.Name = "ButtonX_WuLiu_Edit"
        Me.ButtonX_WuLiu_Edit.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_WuLiu_Edit.TabIndex = 3
        Me.ButtonX_WuLiu_Edit.Text = "修改"
        Me.ButtonX_WuLiu_Edit.Enabled = False
        '
        'ButtonX_WuLiu_Del
        '
        Me.ButtonX_WuLiu_Del.Location = New System.Drawing.Point(400, 115)
        Me.ButtonX_WuLiu_Del.Name = "ButtonX_WuLiu_Del"
        Me.ButtonX_WuLiu_Del.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_WuLiu_Del.TabIndex = 4
        Me.ButtonX_WuLiu_Del.Text = "删除"
        Me.ButtonX_WuLiu_Del.Enabled = False
        '
        'TabItem_WL
        '
        Me.TabItem_WL.AttachedControl = Me.TabControlPanel6
        Me.TabItem_WL.Name = "TabItem_WL"
        Me.TabItem_WL.Text = "物流"
        '
        'TabControlPanel7
        '
        Me.TabControlPanel7.Controls.Add(Me.DataGridViewX_KaiDanBeiZhu)
        Me.TabControlPanel7.Controls.Add(Me.TextBoxX_ChongZhi)
        Me.TabControlPanel7.Controls.Add(Me.ButtonX_ChongZhi_Add)
        Me.TabControlPanel7.Controls.Add(Me.ButtonX_ChongZhi_Edit)
        Me.TabControlPanel7.Controls.Add(Me.ButtonX_ChongZhi_Del)
        Me.TabControlPanel7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel7.Name = "TabControlPanel7"
        Me.TabControlPanel7.TabIndex = 7
        Me.TabControlPanel7.TabItem = Me.TabItem_BZ
        '
        'DataGridViewX_KaiDanBeiZhu
        '
        Me.DataGridViewX_KaiDanBeiZhu.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.CZ_ID, Me.CZ_XuHao, Me.RR_Remarks})
        Me.DataGridViewX_KaiDanBeiZhu.Location = New System.Drawing.Point(10, 10)
        Me.DataGridViewX_KaiDanBeiZhu.Name = "DataGridViewX_KaiDanBeiZhu"
        Me.DataGridViewX_KaiDanBeiZhu.Size = New System.Drawing.Size(380, 320)
        Me.DataGridViewX_KaiDanBeiZhu.TabIndex = 0
        '
        'CZ_ID
        '
        Me.CZ_ID.HeaderText = "ID"
        Me.CZ_ID.Name = "CZ_ID"
        Me.CZ_ID.Visible = False
        '
        'CZ_XuHao
        '
        Me.CZ_XuHao.HeaderText = "序号"
        Me.CZ_XuHao.Name = "CZ_XuHao"
        '
        'RR_Remarks
        '
        Me.RR_Remarks.HeaderText = "备注内容"
        Me.RR_Remarks.Name = "RR_Remarks"
        '
        'TextBoxX_ChongZhi
        '
        Me.TextBoxX_ChongZhi.Location = New System.Drawing.Point(400, 10)
        Me.TextBoxX_ChongZhi.Name = "TextBoxX_ChongZhi"
        Me.TextBoxX_ChongZhi.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxX_ChongZhi.TabIndex = 1
        '
        'ButtonX_ChongZhi_Add
        '
        Me.ButtonX_ChongZhi_Add.Location = New System.Drawing.Point(400, 45)
        Me.ButtonX_ChongZhi_Add.Name = "ButtonX_ChongZhi_Add"
        Me.ButtonX_ChongZhi_Add.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_ChongZhi_Add.TabIndex = 2
        Me.ButtonX_ChongZhi_Add.Text = "添加"
        '
        'ButtonX_ChongZhi_Edit
        '
        Me.ButtonX_ChongZhi_Edit.Location = New System.Drawing.Point(400, 80)
        Me.ButtonX_ChongZhi_Edit.Name = "ButtonX_ChongZhi_Edit"
        Me.ButtonX_ChongZhi_Edit.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_ChongZhi_Edit.TabIndex = 3
        Me.ButtonX_ChongZhi_Edit.Text = "修改"
        Me.ButtonX_ChongZhi_Edit.Enabled = False
        '
        'ButtonX_ChongZhi_Del
        '
        Me.ButtonX_ChongZhi_Del.Location = New System.Drawing.Point(400, 115)
        Me.ButtonX_ChongZhi_Del.Name = "ButtonX_ChongZhi_Del"
        Me.ButtonX_ChongZhi_Del.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_ChongZhi_Del.TabIndex = 4
        Me.ButtonX_ChongZhi_Del.Text = "删除"
        Me.ButtonX_ChongZhi_Del.Enabled = False
        '
        'TabItem_BZ
        '
        Me.TabItem_BZ.AttachedControl = Me.TabControlPanel7
        Me.TabItem_BZ.Name = "TabItem_BZ"
        Me.TabItem_BZ.Text = "开单备注"
        '
        'TabControlPanel9
        '
        Me.TabControlPanel9.Controls.Add(Me.DataGridViewX_ZZGG)
        Me.TabControlPanel9.Controls.Add(Me.TextBoxX_ZhiZuoGuiGe)
        Me.TabControlPanel9.Controls.Add(Me.ButtonX_ZhiZuoGuiGe_Add)
        Me.TabControlPanel9.Controls.Add(Me.ButtonX_ZhiZuoGuiGe_Edit)
        Me.TabControlPanel9.Controls.Add(Me.ButtonX_ZhiZuoGuiGe_Del)
        Me.TabControlPanel9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel9.Name = "TabControlPanel9"
        Me.TabControlPanel9.TabIndex = 8
        Me.TabControlPanel9.TabItem = Me.TabItem_ZZGG
        '
        'DataGridViewX_ZZGG
        '
        Me.DataGridViewX_ZZGG.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ZZGG_ID, Me.ZZGG_XuHao, Me.Sf_name})
        Me.DataGridViewX_ZZGG.Location = New System.Drawing.Point(10, 10)
        Me.DataGridViewX_ZZGG.Name = "DataGridViewX_ZZGG"
        Me.DataGridViewX_ZZGG.Size = New System.Drawing.Size(380, 320)
        Me.DataGridViewX_ZZGG.TabIndex = 0
        '
        'ZZGG_ID
        '
        Me.ZZGG_ID.HeaderText = "ID"
        Me.ZZGG_ID.Name = "ZZGG_ID"
        Me.ZZGG_ID.Visible = False
        '
        'ZZGG_XuHao
        '
        Me.ZZGG_XuHao.HeaderText = "序号"
        Me.ZZGG_XuHao.Name = "ZZGG_XuHao"
        '
        'Sf_name
        '
        Me.Sf_name.HeaderText = "规格名称"
        Me.Sf_name.Name = "Sf_name"
        '
        'TextBoxX_ZhiZuoGuiGe
        '
        Me.TextBoxX_ZhiZuoGuiGe.Location = New System.Drawing.Point(400, 10)
        Me.TextBoxX_ZhiZuoGuiGe.Name = "TextBoxX_ZhiZuoGuiGe"
        Me.TextBoxX_ZhiZuoGuiGe.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxX_ZhiZuoGuiGe.TabIndex = 1
        '
        'ButtonX_ZhiZuoGuiGe_Add
        '
        Me.ButtonX_ZhiZuoGuiGe_Add.Location = New System.Drawing.Point(400, 45)
        Me.ButtonX_ZhiZuoGuiGe_Add.Name = "ButtonX_ZhiZuoGuiGe_Add"
        Me.ButtonX_ZhiZuoGuiGe_Add.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_ZhiZuoGuiGe_Add.TabIndex = 2
        Me.ButtonX_ZhiZuoGuiGe_Add.Text = "添加"
        '
        'ButtonX_ZhiZuoGuiGe_Edit
        '
        Me.ButtonX_ZhiZuoGuiGe_Edit.Location = New System.Drawing.Point(400, 80)
        Me.ButtonX_ZhiZuoGuiGe_Edit.Name = "ButtonX_ZhiZuoGuiGe_Edit"
        Me.ButtonX_ZhiZuoGuiGe_Edit.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_ZhiZuoGuiGe_Edit.TabIndex = 3
        Me.ButtonX_ZhiZuoGuiGe_Edit.Text = "修改"
        Me.ButtonX_ZhiZuoGuiGe_Edit.Enabled = False
        '
        'ButtonX_ZhiZuoGuiGe_Del
        '
        Me.ButtonX_ZhiZuoGuiGe_Del.Location = New System.Drawing.Point(400, 115)
        Me.ButtonX_ZhiZuoGuiGe_Del.Name = "ButtonX_ZhiZuoGuiGe_Del"
        Me.ButtonX_ZhiZuoGuiGe_Del.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_ZhiZuoGuiGe_Del.TabIndex = 4
        Me.ButtonX_ZhiZuoGuiGe_Del.Text = "删除"
        Me.ButtonX_ZhiZuoGuiGe_Del.Enabled = False
        '
        'TabItem_ZZGG
        '
        Me.TabItem_ZZGG.AttachedControl = Me.TabControlPanel9
        Me.TabItem_ZZGG.Name = "TabItem_ZZGG"
        Me.TabItem_ZZGG.Text = "制作规格"
        '
        'TabControlPanel10
        '
        Me.TabControlPanel10.Controls.Add(Me.DataGridViewX_KJSJ)
        Me.TabControlPanel10.Controls.Add(Me.TextBoxX_KJSJ)
        Me.TabControlPanel10.Controls.Add(Me.ButtonX_KJSJ_Add)
        Me.TabControlPanel10.Controls.Add(Me.ButtonX_KJSJ_Edit)
        Me.TabControlPanel10.Controls.Add(Me.ButtonX_KJSJ_Del)
        Me.TabControlPanel10.Controls.Add(Me.CheckBoxX_ZZ)
        Me.TabControlPanel10.Controls.Add(Me.IntegerInput_A)
        Me.TabControlPanel10.Controls.Add(Me.CheckBoxX_SM)
        Me.TabControlPanel10.Controls.Add(Me.IntegerInput_B)
        Me.TabControlPanel10.Controls.Add(Me.CheckBoxX_LS)
        Me.TabControlPanel10.Controls.Add(Me.IntegerInput_C)
        Me.TabControlPanel10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlPanel10.Name = "TabControlPanel10"
        Me.TabControlPanel10.TabIndex = 9
        Me.TabControlPanel10.TabItem = Me.TabItem_QT
        '
        'DataGridViewX_KJSJ
        '
        Me.DataGridViewX_KJSJ.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SJ_ID, Me.SJ_XuHao, Me.SJ_name, Me.SJ_Day, Me.SJ_Hour, Me.SJ_Minute})
        Me.DataGridViewX_KJSJ.Location = New System.Drawing.Point(10, 10)
        Me.DataGridViewX_KJSJ.Name = "DataGridViewX_KJSJ"
        Me.DataGridViewX_KJSJ.Size = New System.Drawing.Size(380, 320)
        Me.DataGridViewX_KJSJ.TabIndex = 0
        '
        'SJ_ID
        '
        Me.SJ_ID.HeaderText = "ID"
        Me.SJ_ID.Name = "SJ_ID"
        Me.SJ_ID.Visible = False
        '
        'SJ_XuHao
        '
        Me.SJ_XuHao.HeaderText = "序号"
        Me.SJ_XuHao.Name = "SJ_XuHao"
        '
        'SJ_name
        '
        Me.SJ_name.HeaderText = "名称"
        Me.SJ_name.Name = "SJ_name"
        '
        'SJ_Day
        '
        Me.SJ_Day.HeaderText = "天"
        Me.SJ_Day.Name = "SJ_Day"
        '
        'SJ_Hour
        '
        Me.SJ_Hour.HeaderText = "小时"
        Me.SJ_Hour.Name = "SJ_Hour"
        '
        'SJ_Minute
        '
        Me.SJ_Minute.HeaderText = "分钟"
        Me.SJ_Minute.Name = "SJ_Minute"
        '
        'TextBoxX_KJSJ
        '
        Me.TextBoxX_KJSJ.Location = New System.Drawing.Point(400, 10)
        Me.TextBoxX_KJSJ.Name = "TextBoxX_KJSJ"
        Me.TextBoxX_KJSJ.Size = New System.Drawing.Size(200, 21)
        Me.TextBoxX_KJSJ.TabIndex = 1
        '
        'ButtonX_KJSJ_Add
        '
        Me.ButtonX_KJSJ_Add.Location = New System.Drawing.Point(400, 45)
        Me.ButtonX_KJSJ_Add.Name = "ButtonX_KJSJ_Add"
        Me.ButtonX_KJSJ_Add.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_KJSJ_Add.TabIndex = 2
        Me.ButtonX_KJSJ_Add.Text = "添加"
        '
        'ButtonX_KJSJ_Edit
        '
        Me.ButtonX_KJSJ_Edit.Location = New System.Drawing.Point(400, 80)
        Me.ButtonX_KJSJ_Edit.Name = "ButtonX_KJSJ_Edit"
        Me.ButtonX_KJSJ_Edit.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_KJSJ_Edit.TabIndex = 3
        Me.ButtonX_KJSJ_Edit.Text = "修改"
        Me.ButtonX_KJSJ_Edit.Enabled = False
        '
        'ButtonX_KJSJ_Del
        '
        Me.ButtonX_KJSJ_Del.Location = New System.Drawing.Point(400, 115)
        Me.ButtonX_KJSJ_Del.Name = "ButtonX_KJSJ_Del"
        Me.ButtonX_KJSJ_Del.Size = New System.Drawing.Size(90, 25)
        Me.ButtonX_KJSJ_Del.TabIndex = 4
        Me.ButtonX_KJSJ_Del.Text = "删除"
        Me.ButtonX_KJSJ_Del.Enabled = False
        '
        'CheckBoxX_ZZ
        '
        Me.CheckBoxX_ZZ.Location = New System.Drawing.Point(400, 160)
        Me.CheckBoxX_ZZ.Name = "CheckBoxX_ZZ"
        Me.CheckBoxX_ZZ.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX_ZZ.TabIndex = 5
        Me.CheckBoxX_ZZ.Text = "制作"
        '
        'IntegerInput_A
        '
        Me.IntegerInput_A.Location = New System.Drawing.Point(505, 160)
        Me.IntegerInput_A.Name = "IntegerInput_A"
        Me.IntegerInput_A.Size = New System.Drawing.Size(60, 21)
        Me.IntegerInput_A.TabIndex = 6
        '
        'CheckBoxX_SM
        '
        Me.CheckBoxX_SM.Location = New System.Drawing.Point(400, 190)
        Me.CheckBoxX_SM.Name = "CheckBoxX_SM"
        Me.CheckBoxX_SM.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX_SM.TabIndex = 7
        Me.CheckBoxX_SM.Text = "数码"
        '
        'IntegerInput_B
        '
        Me.IntegerInput_B.Location = New System.Drawing.Point(505, 190)
        Me.IntegerInput_B.Name = "IntegerInput_B"
        Me.IntegerInput_B.Size = New System.Drawing.Size(60, 21)
        Me.IntegerInput_B.TabIndex = 8
        '
        'CheckBoxX_LS
        '
        Me.CheckBoxX_LS.Location = New System.Drawing.Point(400, 220)
        Me.CheckBoxX_LS.Name = "CheckBoxX_LS"
        Me.CheckBoxX_LS.Size = New System.Drawing.Size(100, 23)
        Me.CheckBoxX_LS.TabIndex = 9
        Me.CheckBoxX_LS.Text = "零售"
        '
        'IntegerInput_C
        '
        Me.IntegerInput_C.Location = New System.Drawing.Point(505, 220)
        Me.IntegerInput_C.Name = "IntegerInput_C"
        Me.IntegerInput_C.Size = New System.Drawing.Size(60, 21)
        Me.IntegerInput_C.TabIndex = 10
        '
        'TabItem_QT
        '
        Me.TabItem_QT.AttachedControl = Me.TabControlPanel10
        Me.TabItem_QT.Name = "TabItem_QT"
        Me.TabItem_QT.Text = "其他"
        '
        'ButtonX_Close
        '
        Me.ButtonX_Close.Location = New System.Drawing.Point(548, 400)
        Me.ButtonX_Close.Name = "ButtonX_Close"
        Me.ButtonX_Close.Size = New System.Drawing.Size(80, 25)
        Me.ButtonX_Close.TabIndex = 1
        Me.ButtonX_Close.Text = "关闭"
        '
        'BasicDataForm
        '
        Me.ClientSize = New System.Drawing.Size(640, 437)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.ButtonX_Close)
        Me.Name = "BasicDataForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "业务资料"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents TabControl1 As DevComponents.DotNetBar.TabControl
    Friend WithEvents TabControlPanel1 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_YW As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel6 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_WL As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel5 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_MJ As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel4 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_JL As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel3 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_CL As DevComponents.DotNetBar.TabItem
    Friend WithEvents TabControlPanel2 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_JG As DevComponents.DotNetBar.TabItem
    Friend WithEvents ButtonX_Close As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CheckBoxX_ZZ As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents CheckBoxX_SM As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewX_YeWu As DataGridViewQJZ
    Friend WithEvents ButtonX_YeWu_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_YeWu_ADD As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_YeWu_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_YeWu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents TextBoxX_YeWu_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents DataGridViewX_FuJia As DataGridViewQJZ
    Friend WithEvents ButtonX_FuJia_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_FuJia_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_FuJia_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_FuJia_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_FuJia As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DataGridViewX_CaiLiao As DataGridViewQJZ
    Friend WithEvents ButtonX_CaiLiao_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_CaiLiao_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_CaiLiao_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_CaiLiao_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_CaiLiao As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DataGridViewX_Jiliang As DataGridViewQJZ
    Friend WithEvents ButtonX_JiLiang_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_JiLiang_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_JiLiang_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_JiLiang_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_JiLiang As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DataGridViewX_MianJi As DataGridViewQJZ
    Friend WithEvents ButtonX_CYCC_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_MianJi_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_MianJi_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_MianJi_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_MingCheng As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents DataGridViewX_WuLiu As DataGridViewQJZ
    Friend WithEvents ButtonX_WuLiu_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_WuLiu_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_WuLiu_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_WuLiu_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_WuLiu As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents WuLiu_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents WuLiu_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LM_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaiLiao_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CaiLiao_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MT_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JiLiang_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents JiLiang_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MU_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FuJia_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents FuJia_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AT_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControlPanel7 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_BZ As DevComponents.DotNetBar.TabItem
    Friend WithEvents TextBoxX_CD As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX17 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX16 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_KD As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents MianJi_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MianJi_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AU_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AU_CD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AU_KD As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LabelX18 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewX_KaiDanBeiZhu As DataGridViewQJZ
    Friend WithEvents ButtonX_KaiDan_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_ChongZhi_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_ChongZhi_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_ChongZhi_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX19 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_ChongZhi As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents CZ_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CZ_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RR_Remarks As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControlPanel9 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents TabItem_ZZGG As DevComponents.DotNetBar.TabItem
    Friend WithEvents LabelX22 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewX_ZZGG As DataGridViewQJZ
    Friend WithEvents ButtonX_ZhiZuoGuiGe_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_ZhiZuoGuiGe_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_ZhiZuoGuiGe_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_ZhiZuoGuiGe_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX23 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_ZhiZuoGuiGe As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ZZGG_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ZZGG_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Sf_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YeWu_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents YeWu_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents B_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabControlPanel10 As DevComponents.DotNetBar.TabControlPanel
    Friend WithEvents LabelX29 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX27 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX26 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX24 As DevComponents.DotNetBar.LabelX
    Friend WithEvents DataGridViewX_KJSJ As DataGridViewQJZ
    Friend WithEvents ButtonX_KJSJ_Print As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_KJSJ_Del As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_KJSJ_Add As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_KJSJ_Edit As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX25 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_KJSJ As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX28 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TabItem_QT As DevComponents.DotNetBar.TabItem
    Friend WithEvents IntegerInput_C As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInput_B As DevComponents.Editors.IntegerInput
    Friend WithEvents IntegerInput_A As DevComponents.Editors.IntegerInput
    Friend WithEvents SJ_ID As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJ_XuHao As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJ_name As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJ_Day As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJ_Hour As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents SJ_Minute As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonX_Help As DevComponents.DotNetBar.ButtonX
    Friend WithEvents CheckBoxX_LS As DevComponents.DotNetBar.Controls.CheckBoxX
End Class
