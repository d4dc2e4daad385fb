' Form class that holds a DataTable field and calls psbillingX.Startup from its shared
' constructor.
Imports System.Data
Imports System.Data.OleDb
Imports DevComponents.DotNetBar.Controls
Imports DevComponents.DotNetBar
Imports DevComponents.AdvTree
Imports System.Runtime.InteropServices.Marshal
Imports PSBillingTrial.psbilling

Public Class Form_RJSZ
    Dim dt As DataTable

    ''' <summary>
    ''' Runs once, before the form is first created or any shared member is used.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

#Region "窗体"

#End Region

End Class
