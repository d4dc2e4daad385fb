' Stand-in for ADO (ADODB) and the Access (Jet) database engine behind it, which don't exist here.
' It hands on to SQLite through Mono.Data.Sqlite and accepts the Jet SQL that the project sends:
' datevalue('...'), select TOP n, like, between, and dates written as short-date text. Date columns
' (declared DATE or DATETIME) hold dates as yyyy-MM-dd text, so equal dates compare equal however
' they were written, and they come back as dates.
Imports System.Data
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace ADODB

    ''' <summary>Jet's datevalue(text): the date of a date text, as the column holds it.</summary>
    <SqliteFunction(Name:="datevalue", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class DateValueFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim d = Connection.ToDate(args(0))
            Return If(d.HasValue, CObj(Connection.DateText(d.Value.Date)), args(0))
        End Function
    End Class

    ''' <summary>Brings a value written into a date column to the column's text form.</summary>
    <SqliteFunction(Name:="jetdate", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Public Class JetDateFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Dim d = Connection.ToDate(args(0))
            Return If(d.HasValue, CObj(Connection.DateText(d.Value)), args(0))
        End Function
    End Class

    Public Class Connection
        Friend Sqlite As SqliteConnection

        Shared Sub New()
            SqliteFunction.RegisterFunction(GetType(DateValueFunction))
            SqliteFunction.RegisterFunction(GetType(JetDateFunction))
        End Sub

        Friend Shared Function ToDate(ByVal value As Object) As Date?
            If TypeOf value Is Date Then Return CDate(value)
            Dim d As Date
            Dim s = TryCast(value, String)
            If s IsNot Nothing AndAlso (Date.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) OrElse
                Date.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d)) Then Return d
            Return Nothing
        End Function

        ''' <summary>Whether a declared column type holds dates (DATE, DATETIME).</summary>
        Friend Shared Function IsDateType(ByVal declared As String) As Boolean
            Return declared.ToUpperInvariant().StartsWith("DATE")
        End Function

        Friend Shared Function DateText(ByVal d As Date) As String
            Return d.ToString(If(d.TimeOfDay = TimeSpan.Zero, "yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss"), CultureInfo.InvariantCulture)
        End Function

        Public Sub Open(ByVal connectionString As String)
            Sqlite = New SqliteConnection(connectionString)
            Sqlite.Open()
            ' Date columns keep one text form, whatever way a date was written into them.
            Dim dateColumns As New List(Of String())
            Using cmd As New SqliteCommand("SELECT name FROM sqlite_master WHERE type='table'", Sqlite)
                Dim tables As New List(Of String)
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        tables.Add(r.GetString(0))
                    End While
                End Using
                For Each t In tables
                    cmd.CommandText = "PRAGMA table_info([" + t + "])"
                    Using r = cmd.ExecuteReader()
                        While r.Read()
                            If IsDateType(CStr(r("type"))) Then dateColumns.Add({t, CStr(r("name"))})
                        End While
                    End Using
                Next
            End Using
            For Each tc In dateColumns
                For Each ev In {"INSERT", "UPDATE OF [" + tc(1) + "]"}
                    Execute(String.Format("CREATE TEMP TRIGGER IF NOT EXISTS [jet_{0}_{1}_{2}] AFTER {3} ON main.[{0}] BEGIN UPDATE [{0}] SET [{1}]=jetdate([{1}]) WHERE rowid=NEW.rowid; END",
                                          tc(0), tc(1), ev.Split(" "c)(0), ev))
                Next
            Next
        End Sub

        ''' <summary>
        ''' Returns the number of rows changed. ADO's Connection.Execute instead returns a Recordset
        ''' and gives that count through its RecordsAffected argument.
        ''' </summary>
        Public Function Execute(ByVal sql As String) As Integer
            Using cmd As New SqliteCommand(Translate(sql), Sqlite)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        ''' <summary>Jet SQL to SQLite: select TOP n becomes LIMIT n.</summary>
        Friend Shared Function Translate(ByVal sql As String) As String
            Dim m = Regex.Match(sql, "^\s*select\s+top\s+(\d+)\s+", RegexOptions.IgnoreCase)
            If m.Success Then sql = "select " + sql.Substring(m.Length) + " LIMIT " + m.Groups(1).Value
            Return sql
        End Function

        Public Sub Close()
            If Sqlite IsNot Nothing Then Sqlite.Close()
        End Sub
    End Class

    Public Class Field
        Private ReadOnly rs As Recordset
        Private ReadOnly column As DataColumn
        Friend Sub New(ByVal rs As Recordset, ByVal column As DataColumn)
            Me.rs = rs
            Me.column = column
        End Sub
        Public ReadOnly Property Name As String
            Get
                Return column.ColumnName
            End Get
        End Property
        Public Property Value As Object
            Get
                Return rs.Row(column)
            End Get
            Set(ByVal v As Object)
                If column.DataType Is GetType(Date) AndAlso Not TypeOf v Is Date Then v = Connection.ToDate(v)
                rs.Row(column) = If(v, DBNull.Value)
            End Set
        End Property
    End Class

    Public Class Fields
        Private ReadOnly rs As Recordset
        Friend Sub New(ByVal rs As Recordset)
            Me.rs = rs
        End Sub
        Default Public ReadOnly Property Item(ByVal index As Object) As Field
            Get
                Dim col = If(TypeOf index Is String, rs.Table.Columns(CStr(index)), rs.Table.Columns(CInt(index) + rs.FirstColumn))
                If col Is Nothing Then Throw New ArgumentException("No field " + CStr(index))
                Return New Field(rs, col)
            End Get
        End Property
        Public ReadOnly Property Count As Integer
            Get
                Return rs.Table.Columns.Count - rs.FirstColumn
            End Get
        End Property
    End Class

    ''' <summary>The rows of a query, read at once; Update writes the current row's fields back.</summary>
    Public Class Recordset
        Public ReadOnly Property Table As New DataTable
        Private conn As Connection
        Private position As Integer
        Private source As String
        Friend FirstColumn As Integer

        Public Sub Open(ByVal sql As String, ByVal activeConnection As Connection)
            conn = activeConnection
            sql = Connection.Translate(sql)
            Dim m = Regex.Match(sql, "^\s*select\s+(.*?)\s+from\s+\[?(\w+)\]?", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success AndAlso Not Regex.IsMatch(sql, "\b(group\s+by|join|union|distinct)\b", RegexOptions.IgnoreCase) Then
                ' The row id comes along, so that Update can find the row.
                source = m.Groups(2).Value
                sql = sql.Substring(0, m.Groups(1).Index) + "rowid AS [__rowid], " + sql.Substring(m.Groups(1).Index)
                FirstColumn = 1
            End If
            Using cmd As New SqliteCommand(sql, conn.Sqlite)
                Using r = cmd.ExecuteReader()
                    For i = 0 To r.FieldCount - 1
                        Dim isDate = Connection.IsDateType(r.GetDataTypeName(i))
                        Table.Columns.Add(r.GetName(i), If(isDate, GetType(Date), GetType(Object)))
                    Next
                    While r.Read()
                        Dim values(r.FieldCount - 1) As Object
                        For i = 0 To r.FieldCount - 1
                            Dim v As Object
                            Try
                                v = r.GetValue(i)
                            Catch ex As FormatException
                                v = DBNull.Value
                            End Try
                            If Table.Columns(i).DataType Is GetType(Date) AndAlso Not TypeOf v Is Date Then
                                Dim d = Connection.ToDate(If(TypeOf v Is String, v, Nothing))
                                v = If(d.HasValue, CObj(d.Value), DBNull.Value)
                            End If
                            values(i) = v
                        Next
                        Table.Rows.Add(values)
                    End While
                End Using
            End Using
            Table.AcceptChanges()
        End Sub

        Friend ReadOnly Property Row As DataRow
            Get
                If EOF Then Throw New InvalidOperationException("Either BOF or EOF is True.")
                Return Table.Rows(position)
            End Get
        End Property

        Public ReadOnly Property Fields As Fields
            Get
                Return New Fields(Me)
            End Get
        End Property
        ''' <summary>
        ''' This is always the number of rows read. ADO's default forward-only recordset reports -1
        ''' here instead.
        ''' </summary>
        Public ReadOnly Property RecordCount As Integer
            Get
                Return Table.Rows.Count
            End Get
        End Property
        Public ReadOnly Property EOF As Boolean
            Get
                Return position >= Table.Rows.Count
            End Get
        End Property
        ''' <summary>
        ''' Moving past the end only raises the position in this stub. ADO raises an error when
        ''' MoveNext is called while EOF is already True.
        ''' </summary>
        Public Sub MoveNext()
            position += 1
        End Sub

        Public Sub Update()
            Dim r = Row
            If source Is Nothing Then Throw New InvalidOperationException("This recordset can't be updated.")
            Dim sets As New List(Of String)
            Using cmd As New SqliteCommand(conn.Sqlite)
                For i = FirstColumn To Table.Columns.Count - 1
                    Dim c = Table.Columns(i)
                    If Equals(r(c, DataRowVersion.Original), r(c)) Then Continue For
                    sets.Add("[" + c.ColumnName + "]=@p" + i.ToString)
                    Dim v = r(c)
                    If TypeOf v Is Date Then v = Connection.DateText(CDate(v))
                    cmd.Parameters.AddWithValue("@p" + i.ToString, v)
                Next
                If sets.Count > 0 Then
                    cmd.CommandText = "UPDATE [" + source + "] SET " + String.Join(", ", sets) + " WHERE rowid=@rowid"
                    cmd.Parameters.AddWithValue("@rowid", r(0))
                    cmd.ExecuteNonQuery()
                End If
            End Using
            r.AcceptChanges()
        End Sub

        ''' <summary>
        ''' Closing the recordset here also closes the connection it was opened on. ADO's
        ''' Recordset.Close leaves that connection open.
        ''' </summary>
        Public Sub Close()
            If conn IsNot Nothing Then conn.Close()
            conn = Nothing
        End Sub
    End Class

    ''' <summary>Runs SQL whose ? marks take the values passed to Execute, in order.</summary>
    Public Class Command
        Public Property ActiveConnection As Connection
        Public Property CommandText As String

        ''' <summary>
        ''' This always returns Nothing. ADO's Command.Execute returns a Recordset, which is a
        ''' closed one when the command yields no rows.
        ''' </summary>
        Public Function Execute(ByRef recordsAffected As Object, ByRef parameters As Object) As Recordset
            Using cmd As New SqliteCommand(Connection.Translate(CommandText), ActiveConnection.Sqlite)
                For Each v In CType(parameters, Object())
                    cmd.Parameters.Add(New SqliteParameter With {.Value = If(TypeOf v Is Date, Connection.DateText(CDate(v)), v)})
                Next
                recordsAffected = cmd.ExecuteNonQuery()
            End Using
            Return Nothing
        End Function
    End Class

End Namespace
