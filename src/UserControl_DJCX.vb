' Partial class holding a flag, a number, two strings and a UserControlSLT reference, whose shared
' constructor calls psbillingX.Startup.
Imports PSBillingTrial.psbillingX

Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports System.Data.SqlClient
Imports System.IO                   '用于BinaryWriter 
Imports System.Int32
Imports System.Drawing.Imaging
Imports Access = Microsoft.Office.Interop.Access
Imports Excel = Microsoft.Office.Interop.Excel

Partial Public Class UserControl_DJCX

    Private _flag As Boolean
    Private _number As Integer
    Private _text1 As String
    Private _text2 As String
    Private _thumbnailControl As UserControlSLT

    ''' <summary>
    ''' The runtime runs this once, before the first instance is created or any shared member is
    ''' used.
    ''' </summary>
    Shared Sub New()
        psbillingX.Startup()
    End Sub

End Class
