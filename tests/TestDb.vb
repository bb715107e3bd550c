' The test classes share one database, whose reports sum and list every row: they run one at a time.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

' Plain parameterised SQL for the tests' own rows, on the connection that the library's setting gives.
Friend Module TestDb
    Friend ReadOnly ConnectionString As String = New modDataSet.comprobantesDsTableAdapters.comprobantes_situTableAdapter().Connection.ConnectionString

    Private ReadOnly Rnd As New Random()

    ' A key of the test's own, far from any real row's.
    Friend Function NewKey() As Integer
        SyncLock Rnd
            Return Rnd.Next(1000000, 2000000000)
        End SyncLock
    End Function

    ' Runs sql with ?p0, ?p1... bound to values; returns the first column of the first row (or Nothing).
    Friend Function Exec(sql As String, ParamArray values() As Object) As Object
        Using c As New MySqlConnection(ConnectionString)
            c.Open()
            Using cmd As New MySqlCommand(sql, c)
                For i = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("?p" & i, values(i))
                Next
                Return cmd.ExecuteScalar()
            End Using
        End Using
    End Function

    ' Runs an INSERT with ?p0, ?p1... and returns the auto-increment key it made.
    Friend Function NewId(sql As String, ParamArray values() As Object) As Integer
        Return CInt(Exec(sql & "; SELECT LAST_INSERT_ID()", values))
    End Function

    ' The rows of a typed table as a list of its typed rows.
    Friend Function Rows(Of T As System.Data.DataRow)(table As System.Data.DataTable) As List(Of T)
        Return table.Rows.Cast(Of T)().ToList()
    End Function
End Module
