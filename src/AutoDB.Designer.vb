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
