' Starts the page from the start command (./serve) on a new database that holds the schema and the tests' own
' data (TestData.sql), and stops it when the tests end.
Public Class Host
    Implements IDisposable

    ''' <summary>
    ''' TEST_PORT picks the port, 8650 when it is not set.
    ''' </summary>
    Public Shared ReadOnly Port As Integer = CInt(If(Environment.GetEnvironmentVariable("TEST_PORT"), "8650"))
    ''' <summary>
    ''' Root is two folders above the folder of the test assembly; the relative paths in Shell
    ''' commands are resolved from it.
    ''' </summary>
    Public Shared ReadOnly Root As String = System.IO.Path.GetFullPath(System.IO.Path.Combine(System.IO.Path.GetDirectoryName(GetType(Host).Assembly.Location), "..", ".."))
    ''' <summary>
    ''' The file name carries the port, so runs on different ports each get their own database.
    ''' </summary>
    Public Shared ReadOnly Database As String = System.IO.Path.Combine(Root, ".run", "test" & Port & ".db")
    Private ReadOnly pids As String

    Public Sub New()
        System.IO.Directory.CreateDirectory(System.IO.Path.Combine(Root, ".run"))
        ' Each fixture starts from an empty database; File.Delete does not throw when the file is
        ' missing.
        System.IO.File.Delete(Database)
        ' "&&" loads the test data only if the schema loaded, and Shell throws on any non-zero
        ' exit.
        Shell("sqlite3 '" & Database & "' < src/App_Data/schema.sql && sqlite3 '" & Database & "' < tests/TestData.sql")
        Dim output As String = Shell("./serve --port " & Port & " --db '" & Database & "'")
        ' The process ids printed by serve after "pids " are kept for Dispose.
        pids = Regex.Match(output, "pids ([0-9 ]+)").Groups(1).Value
        Dim started As Date = Date.Now
        Do
            Try
                Dim b As New Browser()
                b.Open("?PasswordListID=1")
                Exit Do
            Catch ex As System.Net.WebException When Date.Now - started < TimeSpan.FromSeconds(90)
                Threading.Thread.Sleep(1000)
            End Try
        Loop
    End Sub

    Public Shared Function Shell(ByVal command As String) As String
        Dim log As String = System.IO.Path.GetTempFileName()
        ' The command sits inside double quotes passed to bash -c, with its output and errors sent
        ' to a temporary file that is read back.
        Dim p As Process = Process.Start(New ProcessStartInfo("bash", "-c """ & command & " > '" & log & "' 2>&1""") With {.WorkingDirectory = Root, .UseShellExecute = False})
        p.WaitForExit()
        Dim output As String = System.IO.File.ReadAllText(log)
        If p.ExitCode <> 0 Then Throw New Exception(command & ": " & output)
        Return output
    End Function

    ' Runs SQL on the test database, for a test's own data and for reading what a job changed.
    Public Shared Function Sql(ByVal statement As String) As String
        ' The statement goes in on standard input with ";" added, and the output is trimmed so
        ' that a single value compares directly, e.g. "0".
        Dim p As Process = Process.Start(New ProcessStartInfo("sqlite3", "'" & Database & "'") With {.UseShellExecute = False, .RedirectStandardInput = True, .RedirectStandardOutput = True})
        p.StandardInput.WriteLine(statement & ";")
        p.StandardInput.Close()
        Dim output As String = p.StandardOutput.ReadToEnd()
        p.WaitForExit()
        Return output.Trim()
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' "|| true" keeps Shell from throwing when the processes have already ended.
        Shell("kill " & pids & " || true")
    End Sub

End Class

''' <summary>
''' xUnit creates one Host for every class marked Collection("page") and runs those classes one at a
''' time, so they share one server and one database.
''' </summary>
<CollectionDefinition("page")>
Public Class PageCollection
    Implements ICollectionFixture(Of Host)
End Class
