<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AutoDB
    Inherits DevComponents.DotNetBar.Office2007Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.CheckBoxX_QiYong = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.TextBoxX_Path = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LinkLabel_WJJ = New System.Windows.Forms.LinkLabel()
        Me.CheckBoxX_ShuLiang = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.IntegerInput_ShuLiang = New DevComponents.Editors.IntegerInput()
        Me.ButtonX_Close = New DevComponents.DotNetBar.ButtonX()
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog()
        Me.SuspendLayout()
        '
        'CheckBoxX_QiYong
        '
        Me.CheckBoxX_QiYong.Location = New System.Drawing.Point(12, 12)
        Me.CheckBoxX_QiYong.Name = "CheckBoxX_QiYong"
        Me.CheckBoxX_QiYong.Size = New System.Drawing.Size(200, 23)
        Me.CheckBoxX_QiYong.TabIndex = 0
        Me.CheckBoxX_QiYong.Text = "禁用定时自动备份"
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(12, 46)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(70, 23)
        Me.LabelX1.TabIndex = 1
        Me.LabelX1.Text = "备份路径："
        '
        'TextBoxX_Path
        '
        Me.TextBoxX_Path.Location = New System.Drawing.Point(85, 44)
        Me.TextBoxX_Path.Name = "TextBoxX_Path"
        Me.TextBoxX_Path.Size = New System.Drawing.Size(220, 21)
        Me.TextBoxX_Path.TabIndex = 2
        '
        'LinkLabel_WJJ
        '
        Me.LinkLabel_WJJ.Location = New System.Drawing.Point(312, 48)
        Me.LinkLabel_WJJ.Name = "LinkLabel_WJJ"
        Me.LinkLabel_WJJ.Size = New System.Drawing.Size(80, 16)
        Me.LinkLabel_WJJ.TabIndex = 3
        Me.LinkLabel_WJJ.TabStop = True
        Me.LinkLabel_WJJ.Text = "选择文件夹"
        '
        'CheckBoxX_ShuLiang
        '
        Me.CheckBoxX_ShuLiang.Location = New System.Drawing.Point(12, 78)
        Me.CheckBoxX_ShuLiang.Name = "CheckBoxX_ShuLiang"
        Me.CheckBoxX_ShuLiang.Size = New System.Drawing.Size(110, 23)
        Me.CheckBoxX_ShuLiang.TabIndex = 4
        Me.CheckBoxX_ShuLiang.Text = "自动删除最后"
        '
        'IntegerInput_ShuLiang
        '
        Me.IntegerInput_ShuLiang.Location = New System.Drawing.Point(125, 79)
        Me.IntegerInput_ShuLiang.Name = "IntegerInput_ShuLiang"
        Me.IntegerInput_ShuLiang.Size = New System.Drawing.Size(60, 21)
        Me.IntegerInput_ShuLiang.TabIndex = 5
        '
        'ButtonX_Close
        '
        Me.ButtonX_Close.Location = New System.Drawing.Point(310, 115)
        Me.ButtonX_Close.Name = "ButtonX_Close"
        Me.ButtonX_Close.Size = New System.Drawing.Size(80, 25)
        Me.ButtonX_Close.TabIndex = 6
        Me.ButtonX_Close.Text = "关闭"
        '
        'AutoDB
        '
        Me.ClientSize = New System.Drawing.Size(404, 152)
        Me.Controls.Add(Me.CheckBoxX_QiYong)
        Me.Controls.Add(Me.LabelX1)
        Me.Controls.Add(Me.TextBoxX_Path)
        Me.Controls.Add(Me.LinkLabel_WJJ)
        Me.Controls.Add(Me.CheckBoxX_ShuLiang)
        Me.Controls.Add(Me.IntegerInput_ShuLiang)
        Me.Controls.Add(Me.ButtonX_Close)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Name = "AutoDB"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "自动备份设置"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents CheckBoxX_QiYong As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents TextBoxX_Path As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LinkLabel_WJJ As System.Windows.Forms.LinkLabel
    Friend WithEvents IntegerInput_ShuLiang As DevComponents.Editors.IntegerInput
    Friend WithEvents CheckBoxX_ShuLiang As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents ButtonX_Save As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX_Close As DevComponents.DotNetBar.ButtonX
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ButtonX_Help As DevComponents.DotNetBar.ButtonX
End Class
