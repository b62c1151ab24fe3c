Namespace Datamate.Mediware.CAS.Domain

    ''' <summary>
    ''' Reads and writes the hospital database named by the "ICUChart" connection string of
    ''' web.config. Values go in as parameters @p0, @p1, … in the order given.
    ''' </summary>
    Friend Module DataAccess

        Private Function OpenConnection() As NpgsqlConnection
            Dim connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("ICUChart").ConnectionString)
            connection.Open()
            Return connection
        End Function

        Private Function CreateCommand(ByVal connection As NpgsqlConnection, ByVal sql As String, ByVal args As Object()) As NpgsqlCommand
            Dim command As New NpgsqlCommand(sql, connection)
            For i As Integer = 0 To args.Length - 1
                command.Parameters.AddWithValue("p" & i, If(args(i), DBNull.Value))
            Next
            Return command
        End Function

        Friend Function GetTable(ByVal sql As String, ByVal ParamArray args As Object()) As DataTable
            Dim table As New DataTable
            Using connection As NpgsqlConnection = OpenConnection(), command As NpgsqlCommand = CreateCommand(connection, sql, args)
                Using reader As NpgsqlDataReader = command.ExecuteReader()
                    table.Load(reader)
                End Using
            End Using
            Return table
        End Function

        ''' <summary>
        ''' Stores rows of a table in one transaction. A row whose serial (the value under
        ''' serialColumn) is empty or 0 is inserted and gets a new serial; with a uniqueKey, an
        ''' inserted row whose key is taken updates the row that holds it. A row with a serial
        ''' updates the row of that serial. True when every row was stored.
        ''' </summary>
        Friend Function SaveRows(ByVal table As String, ByVal serialColumn As String, ByVal rows As IEnumerable(Of Dictionary(Of String, Object)), Optional ByVal uniqueKey As String = "") As Boolean
            Using connection As NpgsqlConnection = OpenConnection(), transaction As NpgsqlTransaction = connection.BeginTransaction()
                For Each row As Dictionary(Of String, Object) In rows
                    Dim serial As Object = Nothing
                    row.TryGetValue(serialColumn, serial)
                    Dim columns As List(Of String) = row.Keys.Where(Function(c) c <> serialColumn).ToList()
                    Dim args As List(Of Object) = columns.Select(Function(c) row(c)).ToList()
                    Dim sql As String
                    If Val(serial) = 0 Then
                        sql = "INSERT INTO " & table & " (" & String.Join(", ", columns) & ") VALUES (" &
                            String.Join(", ", columns.Select(Function(c, i) "@p" & i)) & ")"
                        If uniqueKey <> "" Then
                            sql &= " ON CONFLICT (" & uniqueKey & ") DO UPDATE SET " & String.Join(", ", columns.Select(Function(c) c & " = EXCLUDED." & c))
                        End If
                    Else
                        sql = "UPDATE " & table & " SET " & String.Join(", ", columns.Select(Function(c, i) c & " = @p" & i)) &
                            " WHERE " & serialColumn & " = @p" & columns.Count
                        args.Add(CInt(Val(serial)))
                    End If
                    Using command As NpgsqlCommand = CreateCommand(connection, sql, args.ToArray())
                        If command.ExecuteNonQuery() = 0 Then Return False
                    End Using
                Next
                transaction.Commit()
            End Using
            Return True
        End Function

    End Module

End Namespace
