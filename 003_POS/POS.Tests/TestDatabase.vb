Imports System.Data.SqlClient

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Test helper: points the program's connection-string setting at the SQL Server stand-in that
''' the README's test command starts on port 14333 with the schema, and runs SQL on it.
''' </summary>
Friend Module TestDatabase

    Friend Const ConnectionString As String = "Data Source=127.0.0.1,14333;Database=POSDATABASE.MDF;User ID=sa;Password=pos"

    ''' <summary>Sets the connection the way the program does at run time and empties the tables.</summary>
    Friend Sub Reset(ParamArray tables() As String)
        POS.My.MySettings.Default.RunTimeConnectionString = ConnectionString
        For Each table In tables
            Execute("DELETE FROM " & table)
        Next
    End Sub

    ''' <summary>The values of one column of a filled table, in row order.</summary>
    Friend Function Values(Of T)(ByVal table As DataTable, ByVal column As String) As T()
        Return table.Rows.Cast(Of DataRow)().Select(Function(r) CType(r(column), T)).ToArray()
    End Function

    ''' <summary>Runs one statement with the values as @p0, @p1, ... and returns its first value.</summary>
    Friend Function Execute(ByVal sql As String, ParamArray values() As Object) As Object
        Using db As New SqlConnection(ConnectionString), command As New SqlCommand(sql, db)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
            Next
            db.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

End Module
