<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>Sets up and reads back rows in the test database, apart from the program's own code.</summary>
Module Db
    Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As New Npgsql.NpgsqlConnection(WindowsApplication141.My.MySettings.Default.testConnectionString)
            connection.Open()
            Using command As New Npgsql.NpgsqlCommand(sql, connection)
                For i = 0 To values.Length - 1
                    command.Parameters.AddWithValue("p" & i, values(i))
                Next
                Return command.ExecuteScalar()
            End Using
        End Using
    End Function

    ''' <summary>A name no other test run uses.</summary>
    Function NewName() As String
        Return "t" & Guid.NewGuid().ToString("N").Substring(0, 10)
    End Function

    ''' <summary>Adds an item and a val naming it; returns the val's ky.</summary>
    Function AddVal(ByVal val As String, ByVal itm As String) As Integer
        Scalar("INSERT INTO items (itm) VALUES (@p0) ON CONFLICT DO NOTHING", itm)
        Return CInt(Scalar("INSERT INTO vals (val, itm) VALUES (@p0, @p1) RETURNING ky", val, itm))
    End Function
End Module
