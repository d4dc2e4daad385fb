' Holds two DataTables, a ShareClass.KHX value, four strings and a byte, and declares the Win32
' DrawIconEx import.
Imports DevComponents.DotNetBar
Imports Microsoft.Win32

Partial Public Class Form_XuanZe

    Friend CuTableA As DataTable
    Friend CuTableB As DataTable
    Friend KHinfo As ShareClass.KHX
    ''' <summary>
    ''' All four names are String, because the As clause applies to every name in the list.
    ''' </summary>
    Friend JKZT, ZQK, ZHYE, ZHFS As String
    Friend YuanChuangKou As Byte

    Public Declare Function DrawIconEx Lib "user32" (ByVal hdc As Integer, ByVal xLeft As Integer, ByVal yTop As Integer, ByVal hIcon As Integer, ByVal cxWidth As Integer, ByVal cyWidth As Integer, ByVal istepIfAniCur As Integer, ByVal hbrFlickerFreeDraw As Integer, ByVal diFlags As Integer) As Integer

    Private Sub Control_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

End Class
