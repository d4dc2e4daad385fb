Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class Form_XS_Email
    Inherits DevComponents.DotNetBar.Office2007Form
#Region "Windows 窗体设计器生成的代码 "
    <System.Diagnostics.DebuggerNonUserCode()> Public Sub New()
        MyBase.New()
        'Windows 窗体设计器要求的调用
        InitializeComponent()
    End Sub
    'Form 重写 Dispose 以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not components Is Nothing Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程为 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    Friend WithEvents Bar1 As DevComponents.DotNetBar.Bar
    Friend WithEvents TextBoxX_E As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents ButtonItem_Email As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ControlContainerItem1 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents ButtonItem_Close As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ControlContainerItem2 As DevComponents.DotNetBar.ControlContainerItem
    Friend WithEvents BarB As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem2 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItem_QD1 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD2 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD3 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD4 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD5 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD6 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD7 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD8 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD9 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD10 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD11 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD12 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD13 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD14 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents Bar2 As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem_FSInfo As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItem_QD15 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_QD16 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents BarA As DevComponents.DotNetBar.Bar
    Friend WithEvents LabelItem3 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents TextBoxItem_BT As DevComponents.DotNetBar.TextBoxItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents LabelItem4 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents LabelItem5 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents CheckBoxItem_XX1 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX2 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX3 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem_XX4 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.Bar1 = New DevComponents.DotNetBar.Bar()
        Me.ButtonItem_Close = New DevComponents.DotNetBar.ButtonItem()
        Me.SuspendLayout()
        '
        'Bar1
        '
        Me.Bar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Bar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem_Close})
        Me.Bar1.Location = New System.Drawing.Point(0, 0)
        Me.Bar1.Name = "Bar1"
        Me.Bar1.Size = New System.Drawing.Size(600, 25)
        Me.Bar1.TabIndex = 0
        Me.Bar1.Text = "Bar1"
        '
        'ButtonItem_Close
        '
        Me.ButtonItem_Close.Name = "ButtonItem_Close"
        Me.ButtonItem_Close.Text = "关闭"
        '
        'Form_XS_Email
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(600, 450)
        Me.Controls.Add(Me.Bar1)
        Me.Name = "Form_XS_Email"
        Me.Text = "邮件"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
#End Region 
End Class
