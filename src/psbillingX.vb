Imports System.IO

''' <summary>
''' The program's start-up work and its data layer over the data file ShareClass.DBfileName.
''' </summary>
Module psbillingX
    Private started As Boolean
    Private ReadOnly startLock As New Object

    ''' <summary>The schema of a new data file: only the tables and columns that the code uses.</summary>
    Private ReadOnly Schema As String() = {
        "CREATE TABLE DingE (ID INTEGER, XuHao INTEGER, DateA DATETIME, LeiBei TEXT, MingCheng TEXT, JinEr TEXT, BeiZhu TEXT, CZY TEXT, DateB DATETIME)",
        "CREATE TABLE CangKu (Catalog TEXT, Name TEXT)",
        "CREATE TABLE CaoZuoRiZhi (CZY TEXT, NeiRong TEXT, DongZuo TEXT, BeiZhu TEXT, LeiXing INTEGER, ShiJian DATETIME)",
        "CREATE TABLE YWY (Name TEXT)"}

    ''' <summary>
    ''' Sets the paths not set yet and creates the data file where it is missing. Called from many
    ''' shared constructors: it does its work once.
    ''' </summary>
    Public Sub Startup()
        SyncLock startLock
            If started Then Return
            started = True
            Dim folder As String = Environment.GetEnvironmentVariable("PSBILLING_DATA")
            If String.IsNullOrEmpty(folder) Then folder = Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "PSBillingTrial")
            Directory.CreateDirectory(folder)
            If ShareClass.configXML Is Nothing Then ShareClass.configXML = Path.Combine(folder, "config.xml")
            If ShareClass.configINI Is Nothing Then ShareClass.configINI = Path.Combine(folder, "user.ini")
            If ShareClass.DBfileNameDef Is Nothing Then ShareClass.DBfileNameDef = Path.Combine(folder, "psbilling.db")
            If ShareClass.DBfileName Is Nothing Then ShareClass.DBfileName = ShareClass.DBfileNameDef
            If ShareClass.CuUser.Name1 Is Nothing Then ShareClass.CuUser.Name1 = Environment.UserName
            If File.Exists(ShareClass.configXML) Then ZD = SheZhi.Serializer.Deserialize(New StringReader(File.ReadAllText(ShareClass.configXML)))
            If Not File.Exists(ShareClass.DBfileName) Then
                For Each statement As String In Schema
                    ModifyData(statement)
                Next
            End If
        End SyncLock
    End Sub

#Region "数据"
    ''' <summary>When set, ReadData("DingE") applies SqlDingE, a condition followed by its order.</summary>
    Public UsingLocalDingE As Boolean
    Public SqlDingE As String
    Public RowCount As Integer

    Private Function Connect() As ADODB.Connection
        Dim conn As New ADODB.Connection
        conn.Open("Data Source=" + ShareClass.DBfileName)
        Return conn
    End Function

    ''' <summary>Opens a recordset on the SQL; its fields can be set and Update writes them back.</summary>
    Public Function ReadRecordset(ByVal sql As String) As ADODB.Recordset
        Dim rs As New ADODB.Recordset
        rs.Open(sql, Connect())
        Return rs
    End Function

    Public Function ReadData(ByVal table As String) As ADODB.Recordset
        Dim sql As String = "select * from " + table
        If table = "DingE" AndAlso UsingLocalDingE Then sql += " where " + SqlDingE
        Return ReadRecordset(sql)
    End Function

    Public Function ReadData_dt(ByVal table As String, ByVal condition As String, ByVal order As String) As DataTable
        Dim rs = ReadRecordset("select * from " + table + " where " + condition + " order by " + order)
        Dim dt = rs.Table
        rs.Close()
        Return dt
    End Function

    Public Sub ModifyData(ByVal sql As String)
        Dim conn = Connect()
        Try
            conn.Execute(sql)
        Finally
            conn.Close()
        End Try
    End Sub

    Public Sub AddData(ByVal table As String, ByVal fields As String, ByVal values As String)
        ModifyData("INSERT INTO " + table + " (" + fields + ") VALUES (" + values + ")")
    End Sub
#End Region

    ''' <summary>The program's settings, read back by Startup and written by ZD.Save().</summary>
    Public ZD As New SheZhi

    ''' <summary>Runs SQL whose ? marks take the values, in order.</summary>
    Public Sub ModifyData(ByVal sql As String, ByVal ParamArray values As Object())
        Dim conn = Connect()
        Try
            Dim cmd As New ADODB.Command With {.ActiveConnection = conn, .CommandText = sql}
            cmd.Execute(Nothing, values)
        Finally
            conn.Close()
        End Try
    End Sub

    ''' <summary>The salespeople's names, from the table YWY.</summary>
    Public Function GetYWYName() As String()
        Dim rs = ReadRecordset("select Name from YWY")
        Dim names = (From r As DataRow In rs.Table.Rows Select CStr(r("Name"))).ToArray
        rs.Close()
        Return names
    End Function
End Module

''' <summary>Settings kept as XML in ShareClass.configXML: automatic backup (AutoDB) and the basic-data options.</summary>
Public Class SheZhi
    Friend Shared ReadOnly Serializer As New Xml.Serialization.XmlSerializer(GetType(SheZhi))
    Public ShuXing_DingShiBF As Boolean
    Public ShuXing_Lujing As String = ""
    Public ShuXing_LingCun_Date As Integer
    Public ShuXing_IsLingCun_Date As Boolean
    Public XuanXiang_ZZ, XuanXiang_SM, XuanXiang_LS As Boolean
    Public XuanXiang_A, XuanXiang_B, XuanXiang_C As Integer

    Public Sub Save()
        Using w As New StreamWriter(ShareClass.configXML)
            Serializer.Serialize(w, Me)
        End Using
    End Sub
End Class
