' Stand-in for ADO's Command (ADODB), beside ADODB.vb: runs SQL whose ? marks take the values passed
' to Execute, in order, on the SQLite file that the Connection opened.
Imports Mono.Data.Sqlite

Namespace ADODB

    Public Class Command
        Public Property ActiveConnection As Connection
        Public Property CommandText As String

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
