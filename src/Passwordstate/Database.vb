Namespace Passwordstate

    ''' <summary>
    ''' Runs parameterised SQL against the database that web.config names. The values are bound in
    ''' order as @p0, @p1, ...
    ''' </summary>
    Friend Module Database

        Private Function Command(ByVal connection As NpgsqlConnection, ByVal sql As String, ByVal values() As Object) As NpgsqlCommand
            Dim cmd As New NpgsqlCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                cmd.Parameters.AddWithValue("p" & i, If(values(i), DBNull.Value))
            Next
            Return cmd
        End Function

        ''' <summary>
        ''' Every Query, Scalar and Execute call opens its own connection here and closes it in its
        ''' Using block, so two calls in a row never share a connection or a transaction.
        ''' </summary>
        Private Function Open() As NpgsqlConnection
            Dim connection As New NpgsqlConnection(ConfigurationManager.ConnectionStrings("Database").ConnectionString)
            connection.Open()
            Return connection
        End Function

        Public Function Query(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
            Dim dt As New DataTable
            Using connection As NpgsqlConnection = Open(), cmd As NpgsqlCommand = Command(connection, sql, values), reader As NpgsqlDataReader = cmd.ExecuteReader()
                ' Load reads every row before the Using block closes the reader and the
                ' connection, so the returned table stays usable afterwards. A query with no rows
                ' gives a table with no rows.
                dt.Load(reader)
            End Using
            Return dt
        End Function

        ''' <summary>The record whose ID is RecordIDs(0); when that is empty, every record.</summary>
        Public Function QueryRecords(ByVal table As String, ByVal idColumn As String, ByVal RecordIDs() As String) As DataTable
            ' Nothing equals "" in Visual Basic, so a Nothing ID also selects every record. An
            ' empty array throws IndexOutOfRangeException, and non-numeric text makes CInt throw
            ' InvalidCastException. Example: {"7"} reads the record whose ID column is 7.
            If RecordIDs(0) = "" Then Return Query("SELECT * FROM " & table & " ORDER BY " & idColumn)
            Return Query("SELECT * FROM " & table & " WHERE " & idColumn & " = @p0", CInt(RecordIDs(0)))
        End Function

        Public Function Scalar(ByVal sql As String, ByVal ParamArray values() As Object) As Object
            Using connection As NpgsqlConnection = Open(), cmd As NpgsqlCommand = Command(connection, sql, values)
                ' Returns the first column of the first row, Nothing when there is no row and
                ' DBNull when that value is NULL. CheckIfFolder relies on the Nothing case.
                Return cmd.ExecuteScalar()
            End Using
        End Function

        Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
            Using connection As NpgsqlConnection = Open(), cmd As NpgsqlCommand = Command(connection, sql, values)
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ''' <summary>The signed-in user, whom the session names.</summary>
        Public ReadOnly Property UserID As String
            Get
                Return CStr(HttpContext.Current.Session("UserID"))
            End Get
        End Property

    End Module

End Namespace
