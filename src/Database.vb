Public Module Database

    ' The SQLite file: environment variable SECURITY_DB, else appSetting DatabasePath under the web root.
    Public Function FilePath() As String
        Dim p = Environment.GetEnvironmentVariable("SECURITY_DB")
        If String.IsNullOrEmpty(p) Then p = IO.Path.Combine(HttpRuntime.AppDomainAppPath, ConfigurationManager.AppSettings("DatabasePath"))
        Return p
    End Function

    Public Function Open(Optional path As String = Nothing) As SqliteConnection
        Dim connection As New SqliteConnection("Data Source=" & If(path, FilePath()))
        connection.Open()
        Using pragma As New SqliteCommand("PRAGMA foreign_keys = ON", connection)
            pragma.ExecuteNonQuery()
        End Using
        Return connection
    End Function

    Private Function Command(connection As SqliteConnection, sql As String, args As Object()) As SqliteCommand
        Dim cmd As New SqliteCommand(sql, connection)
        For i = 0 To args.Length - 1
            Dim value = If(args(i), DBNull.Value)
            If TypeOf value Is Date Then value = CDate(value).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
            cmd.Parameters.AddWithValue("@p" & i, value)
        Next
        Return cmd
    End Function

    Public Function Query(sql As String, ParamArray args As Object()) As DataTable
        Dim table As New DataTable
        Using connection = Open(), adapter As New SqliteDataAdapter(Command(connection, sql, args))
            adapter.Fill(table)
        End Using
        Return table
    End Function

    Public Function Execute(sql As String, ParamArray args As Object()) As Integer
        Using connection = Open(), cmd = Command(connection, sql, args)
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    Public Function Scalar(sql As String, ParamArray args As Object()) As Object
        Using connection = Open(), cmd = Command(connection, sql, args)
            Return cmd.ExecuteScalar()
        End Using
    End Function

    Public Sub CreateDatabase(path As String, ParamArray sqlFiles As String())
        Using connection = Open(path)
            For Each file In sqlFiles
                Using cmd As New SqliteCommand(IO.File.ReadAllText(file), connection)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
    End Sub

End Module
