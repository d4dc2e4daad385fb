Imports DevComponents.DotNetBar
Imports System.Windows.Forms

Partial Friend Class MessageBoxDialogX
    Inherits Office2007Form

    Private ButtonX1 As DevComponents.DotNetBar.ButtonX
    Private ButtonX2 As DevComponents.DotNetBar.ButtonX
    Private ButtonX3 As DevComponents.DotNetBar.ButtonX
    Private PictureBoxIcon As System.Windows.Forms.PictureBox
    Private PanelExMain As DevComponents.DotNetBar.PanelEx

    Private components As System.ComponentModel.IContainer

End Class
