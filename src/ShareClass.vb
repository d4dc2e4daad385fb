' Holds process-wide shared state that any code can reach without an instance: report and chart
' setting strings, config and database paths, one database connection, shop info, the current
' user's account and permission flags, plus Win32 declarations for the temp path, INI files and
' icon drawing. Every field is Shared, so a value assigned in one place is seen by all callers for
' the life of the process. Only Stime and FileFormatStr have initializers. The other reference
' fields stay Nothing until some other code assigns them, so that code must run before they are
' read.
Imports PSBPY.Businness

Public Class ShareClass

#Region "单据创建需求"
    ''' <summary>
    ''' Starts as Nothing, so the array must be allocated before any element is indexed.
    ''' </summary>
    Public Shared OpenDanJu() As OPDJ
#End Region

    '设置组合查询-成本核查
    Public Shared SetStr As String
    'FastReport的设置信息
    Public Shared ReportA As String  '打印
    Public Shared ReportB As String  '预览
    Public Shared ReportC As String  '纸张
    Public Shared ReportD As String  '制表
    Public Shared ReportE As String  '文件后缀相关
    Public Shared ReportF As String  '带映像的Excel
    Public Shared ReportJSD As String  '结算单
    Public Shared ReportBQ As String
    Public Shared ReportSKD As String
    Public Shared ReportDZD As String
    Public Shared ReportQD As String
    Public Shared ReportHX As String    '核销单
    Public Shared ReportDJBQ As String    '单据大类设置的默认常用标签

    Public Shared ChartA1 As String  '主题的样式
    Public Shared ChartA2 As String  '制表的样式
    Public Shared ChartB1 As String    '打印单头
    Public Shared ChartB2 As String    '打印单尾
    Public Shared ChartC1 As String

    Public Shared DKdanhao As String  '单号

    Public Shared configXML As String  '配置文件路径
    Public Shared configINI As String  '用户配置文件路径
    Public Shared DBfileNameDef As String  '数据库默认路径
    Public Shared DBfileName As String  '数据库路径

    ''' <summary>
    ''' Evaluated once during the type's shared initialization, so it records a single start moment
    ''' for the whole process, not the time at each read.
    ''' </summary>
    Public Shared Stime As Date = DateTime.Now

    ''' <summary>
    ''' Nothing until assigned; calling a method on it earlier throws NullReferenceException.
    ''' </summary>
    Public Shared RandomX As Random

    Public Shared DataBianHua As Boolean
    Public Shared DataTongJi01 As Boolean
    Public Shared DataTongJi02 As Boolean
    Public Shared DataTongJi03 As Boolean
    Public Shared DataTongJi04 As Boolean
    Public Shared DataTongJi05 As Boolean

    ''' <summary>
    ''' The API writes the path into lpBuffer, so the string passed must already hold at least
    ''' nBufferLength characters. The return value is the number of characters written.
    ''' </summary>
    Public Declare Function GetTempPath Lib "kernel32" Alias "GetTempPathA" (ByVal nBufferLength As Int32, ByVal lpBuffer As String) As Int32

    ''' <summary>
    ''' Copies the value of lpKeyName in section lpAppName of lpFileName into a pre-sized
    ''' lpReturnedString of nSize characters. It uses lpDefault when the key is absent and returns
    ''' the count of characters copied.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32" Alias "GetPrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Int32, ByVal lpFileName As String) As Int32

    ''' <summary>
    ''' Returns nonzero on success; the file is created if it does not yet exist.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32" Alias "WritePrivateProfileStringA" (ByVal lpAppName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Int32

    Public Declare Function DrawIconEx Lib "user32" (ByVal hdc As Int32, ByVal xLeft As Int32, ByVal yTop As Int32, ByVal hIcon As Int32, ByVal cxWidth As Int32, ByVal cyWidth As Int32, ByVal istepIfAniCur As Int32, ByVal hbrFlickerFreeDraw As Int32, ByVal diFlags As Int32) As Int32

    ''' <summary>
    ''' MD is a structure, so reading ShopInfo into a local makes a copy. Edits must be assigned
    ''' back to ShareClass.ShopInfo to be seen elsewhere.
    ''' </summary>
    Public Shared ShopInfo As MD

    Public Structure OPDJ
        Public DH As String
        Public MoKuaiName As String
    End Structure

    ''' <summary>
    ''' A single connection shared by every caller, Nothing until assigned.
    ''' </summary>
    Public Shared [Conn] As System.Data.OleDb.OleDbConnection

    '提供窗体大小参数
    Public Structure Jsize
        Public XResolution As Double
        Public YResolution As Double
        Public Width As Integer
        Public Height As Integer
    End Structure

    Public Structure KH
        Public ID As Long
        Public C_name As String
        Public C_number As String
        Public C_man As String
        Public C_phone As String
        Public C_qq As String
        Public C_email As String
        Public C_add As String
        Public C_remarks As String
        Public Balance As Double
        Public JSFS As Integer
        Public C_WL01 As String
        Public C_WL02 As String
        Public C_YWY As Integer
    End Structure

    ''' <summary>
    ''' In a structure, Dim fields are Public, the same as the explicitly Public fields of KH.
    ''' </summary>
    Public Structure KHX
        Dim Name As String
        Dim ID As Integer
        Dim DanHao As String
        Dim KDtime As Date
        Dim BeiZhu As String
        Dim Man As String
        Dim QJtime As Date
        Dim WL As String
    End Structure

    Public Structure MD
        Public name As String
        Public add As String
        Public phone As String
        Public qq As String
        Public http As String
        Public email As String
        Public Rename As Boolean
        Public Advertisement As String
        Public Other1 As Integer
        Public Other2 As Boolean
        Public Other3 As Boolean
        Public Other4 As Boolean
        Public Other5 As Double
        Public Other6 As Single
        Public Other7 As String
        Public Other8 As String
        Public Other9 As Boolean
        Public Other10 As Boolean
        Public Other11 As Integer
        Public Other12 As Boolean
        Public Other13 As Integer
        Public Other14 As Boolean
        Public Other15 As Boolean
        Public Other16 As Integer
        Public Other17 As Integer
        Public Other18 As String
        Public Other19 As String
        Public Other20 As Integer
    End Structure

    ''' <summary>
    ''' One-element array whose string is a file-dialog filter of six description|pattern pairs.
    ''' FilterIndex 1 selects .xls and 6 selects all files.
    ''' </summary>
    Public Shared FileFormatStr As String() = {"Excel97-2003 工作簿(*.xls)|*.xls|Excel 工作簿(*.xlsx)|*.xlsx|Html(*.html;*.htm)|*.html;*.htm|PDF文件(*.pdf)|*.pdf|图片文件(*.bmp;*.jpg;*.gif;*.png;*.tiff;*.emf;*.gif;*.wmf)|*.bmp;*.jpg;*.gif;*.png;*.tiff;*.emf;*.wmf|所有文件(*.*)|*.*"}

    Public Shared gPinyinService As PinYin.PYService

    ''' <summary>
    ''' Has no access modifier, so as a nested type it is Public. Its Dim fields are Public too.
    ''' </summary>
    Structure QX
        Dim Name1 As String  '账号
        Dim Name2 As String  '名称
        Dim Tel As String
        Dim Time1 As Date  '账号创建时间
        Dim Time2 As Date  '密码变更时间
        Dim Password As String  '密码

        Dim Item00 As Boolean
        Dim Item01 As Boolean
        Dim Item02 As Boolean
        Dim Item03 As Boolean
        Dim Item04 As Boolean

        Dim Item05 As Boolean
        Dim Item0501 As Boolean
        Dim Item0502 As Boolean
        Dim Item0503 As Boolean
        Dim Item0504 As Boolean
        Dim Item0505 As Boolean

        Dim Item06 As Boolean
        Dim Item07 As Boolean

        Dim Item0701 As Boolean
        Dim Item0702 As Boolean
        Dim Item0703 As Boolean
        Dim Item08 As Boolean
        Dim Item0801 As Boolean

        Dim Item09 As Boolean

        Dim Item10 As Boolean
        Dim Item1001 As Boolean
        Dim Item11 As Boolean
        Dim Item12 As Boolean
        Dim Item13 As Boolean
        Dim Item14 As Boolean
        Dim Item1401 As Boolean
        Dim Item1402 As Boolean
        Dim Item1403 As Boolean
        Dim Item15 As Boolean
        Dim Item16 As Boolean

        Dim ItemYWY As Boolean
        Dim ItemKZZB As Boolean
        Dim ItemDSK As Boolean
    End Structure
    ''' <summary>
    ''' Until populated, every Item flag is False, the strings are Nothing and the dates are
    ''' Date.MinValue.
    ''' </summary>
    Public Shared CuUser As QX

End Class
