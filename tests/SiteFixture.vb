Imports System.Data.SqlClient
Imports System.IO
Imports System.Threading

''' <summary>
''' Starts the whole site through the README's start command (start.sh) on ports and folders of
''' its own, and stops it when the test run ends.
''' </summary>
Public Class SiteFixture
    Implements IDisposable

    Public ReadOnly BaseUrl As String
    Public ReadOnly ConnectionString As String
    ''' <summary>
    ''' Per-process temp folder that is handed to start.sh. Tests read the site's mail files from
    ''' it.
    ''' </summary>
    Public ReadOnly RunDir As String
    Public ReadOnly LdapPort As Integer
    ''' <summary>
    ''' The bash process running start.sh. Dispose uses it to stop the site.
    ''' </summary>
    Private ReadOnly Starter As Process

    Public Sub New()
        Dim root As String = RepoRoot()
        ' TEST_PORT_OFFSET lets a second test run use other ports.
        Dim offset As Integer = CInt(If(Environment.GetEnvironmentVariable("TEST_PORT_OFFSET"), "0"))
        ' With an offset of 1, the ports become 18081 for the site, 24331 for SQL and 23891 for
        ' LDAP, so two runs don't collide.
        Dim port As Integer = 18080 + offset, sqlPort As Integer = 24330 + offset
        LdapPort = 23890 + offset
        ' The folder name includes the test process ID, so parallel runs never share a run folder.
        RunDir = Path.Combine(Path.GetTempPath(), "editpassword-tests-" & Process.GetCurrentProcess().Id)
        Dim info As New ProcessStartInfo("bash", "start.sh") With {
            .WorkingDirectory = root, .UseShellExecute = False,
            .RedirectStandardOutput = True, .RedirectStandardError = True}
        info.EnvironmentVariables("PORT") = port.ToString()
        info.EnvironmentVariables("SQL_PORT") = sqlPort.ToString()
        info.EnvironmentVariables("LDAP_PORT") = LdapPort.ToString()
        info.EnvironmentVariables("RUN_DIR") = RunDir
        info.EnvironmentVariables("SITE_DIR") = Path.Combine(RunDir, "site")
        info.EnvironmentVariables("NO_BUILD") = "1"
        Starter = Process.Start(info)
        Dim output As New Text.StringBuilder()
        Dim ready As New ManualResetEventSlim()
        ' The site counts as ready once a line containing its local URL appears. Every line is
        ' also kept, under a lock because the handlers run on other threads, for the failure
        ' message.
        AddHandler Starter.OutputDataReceived, Sub(s, e)
                                                   If e.Data Is Nothing Then Return
                                                   SyncLock output : output.AppendLine(e.Data) : End SyncLock
                                                   If e.Data.Contains("http://127.0.0.1:") Then ready.Set()
                                               End Sub
        AddHandler Starter.ErrorDataReceived, Sub(s, e)
                                                  If e.Data IsNot Nothing Then SyncLock output : output.AppendLine(e.Data) : End SyncLock
                                              End Sub
        ' Asynchronous reading begins only after both handlers are attached, so no early output is
        ' missed.
        Starter.BeginOutputReadLine()
        Starter.BeginErrorReadLine()
        Dim deadline As Date = Date.Now.AddMinutes(4)
        ' Waits in one-second steps until the site is ready, start.sh exits or four minutes pass,
        ' whichever comes first.
        While Not ready.Wait(1000) AndAlso Not Starter.HasExited AndAlso Date.Now < deadline
        End While
        If Not ready.IsSet Then
            ' Stops a start.sh that is still running before reporting failure, so a half-started
            ' site is not left behind.
            Dispose()
            Throw New Exception("The site did not start: " & output.ToString())
        End If
        BaseUrl = "http://127.0.0.1:" & port
        ConnectionString = "Data Source=127.0.0.1," & sqlPort & ";Initial Catalog=passwords;User ID=app;Password=app;Encrypt=False"
    End Sub

    ''' <summary>
    ''' Walks up from the test binaries' folder until it finds the folder that holds App.sln, the
    ''' folder start.sh runs in.
    ''' </summary>
    Public Shared Function RepoRoot() As String
        Dim dir As New DirectoryInfo(AppDomain.CurrentDomain.BaseDirectory)
        While Not File.Exists(Path.Combine(dir.FullName, "App.sln"))
            dir = dir.Parent
        End While
        Return dir.FullName
    End Function

    ''' <summary>
    ''' Opens a new connection for each call and returns the first column of the first row, or
    ''' Nothing when there are no rows.
    ''' </summary>
    Public Function Scalar(sql As String, ParamArray values As Object()) As Object
        Using conn As New SqlConnection(ConnectionString), cmd As SqlCommand = Command(conn, sql, values)
            conn.Open()
            Return cmd.ExecuteScalar()
        End Using
    End Function

    ''' <summary>
    ''' Returns the number of rows affected.
    ''' </summary>
    Public Function Execute(sql As String, ParamArray values As Object()) As Integer
        Using conn As New SqlConnection(ConnectionString), cmd As SqlCommand = Command(conn, sql, values)
            conn.Open()
            Return cmd.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>Values are bound in order to @p0, @p1 …</summary>
    Private Shared Function Command(conn As SqlConnection, sql As String, values As Object()) As SqlCommand
        Dim cmd As New SqlCommand(sql, conn)
        For i As Integer = 0 To values.Length - 1
            ' A Nothing argument is bound as DBNull.Value, so it reaches SQL Server as NULL.
            cmd.Parameters.AddWithValue("@p" & i, If(values(i), DBNull.Value))
        Next
        Return cmd
    End Function

    ''' <summary>A password of the test's own in the sample list (1, where the signed-in user has full access); returns its ID.</summary>
    Public Function AddPassword(title As String, userName As String, password As String, Optional accountTypeID As Integer = 4, Optional listID As Integer = 1) As Integer
        ' SCOPE_IDENTITY returns the new PasswordID, and CInt converts it. The other text columns
        ' get empty strings.
        Return CInt(Scalar("INSERT INTO [Passwords] ([PasswordListID], [Title], [UserName], [Description], [AccountTypeID], [URL], [Password], [Notes], [GenericField1]) " &
                           "VALUES (@p0, @p1, @p2, '', @p3, '', @p4, '', ''); SELECT SCOPE_IDENTITY()", listID, title, userName, accountTypeID, password))
    End Function

    ''' <summary>How many audit rows of this activity the password has.</summary>
    Public Function Audits(activity As String, passwordID As Integer) As Integer
        Return CInt(Scalar("SELECT COUNT(*) FROM [Auditing] WHERE [ActivityType] = @p0 AND [PasswordID] = @p1", activity, passwordID))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Not Starter.HasExited Then
            ' SIGTERM goes to the bash process that runs start.sh. The fixture then waits up to a
            ' minute for that process to exit.
            Process.Start("kill", "-TERM " & Starter.Id).WaitForExit()
            Starter.WaitForExit(60000)
        End If
    End Sub
End Class

''' <summary>
''' Ties the "Site" collection name to SiteFixture, so xUnit creates one site for all classes in
''' that collection and disposes it when the run ends.
''' </summary>
<CollectionDefinition("Site")>
Public Class SiteCollection
    Implements ICollectionFixture(Of SiteFixture)
End Class
