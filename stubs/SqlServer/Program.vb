' Stand-in for Microsoft SQL Server, which can't run here. It speaks enough of the
' TDS protocol for the program's own System.Data.SqlClient code and runs every
' statement on PostgreSQL. This file: settings and the listener.

Public Class ServerSettings
    Public ListenAddress As String = "127.0.0.1"
    ''' <summary>
    ''' Listens on port 14330 by default, unlike SQL Server, whose default instance listens on TCP
    ''' port 1433.
    ''' </summary>
    Public ListenPort As Integer = 14330
    Public PgHost As String = "127.0.0.1"
    Public PgPort As Integer = 5432
    Public Verbose As Boolean = False

    ' Settings come from SqlServer.ini beside the program (or Ini=path), then
    ' from Key=Value arguments, which win.
    Public Shared Function Load(args As String()) As ServerSettings
        Dim values As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        Dim argValues As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For Each arg In args
            Dim kv = arg.TrimStart("-"c, "/"c)
            Dim eq = kv.IndexOf("="c)
            If eq <= 0 Then Throw New ArgumentException("expected Key=Value, got: " & arg)
            argValues(kv.Substring(0, eq).Trim()) = kv.Substring(eq + 1).Trim()
        Next

        Dim iniPath = Path.Combine(AppContext.BaseDirectory, "SqlServer.ini")
        If argValues.ContainsKey("Ini") Then iniPath = argValues("Ini")
        If File.Exists(iniPath) Then
            For Each line In File.ReadAllLines(iniPath)
                Dim t = line.Trim()
                If t = "" OrElse t.StartsWith(";") OrElse t.StartsWith("#") OrElse t.StartsWith("[") Then Continue For
                Dim eq = t.IndexOf("="c)
                If eq > 0 Then values(t.Substring(0, eq).Trim()) = t.Substring(eq + 1).Trim()
            Next
        End If
        For Each kv In argValues
            values(kv.Key) = kv.Value
        Next

        Dim s As New ServerSettings()
        Dim v As String = Nothing
        If values.TryGetValue("ListenAddress", v) Then s.ListenAddress = v
        If values.TryGetValue("ListenPort", v) Then s.ListenPort = CInt(v)
        If values.TryGetValue("PgHost", v) Then s.PgHost = v
        If values.TryGetValue("PgPort", v) Then s.PgPort = CInt(v)
        If values.TryGetValue("Verbose", v) Then s.Verbose = (v = "1" OrElse v.Equals("true", StringComparison.OrdinalIgnoreCase))
        Return s
    End Function
End Class

Public Module Program
    Private ReadOnly logLock As New Object()

    Public Sub Log(message As String)
        SyncLock logLock
            Console.WriteLine(DateTime.Now.ToString("yyyy-MM-dd HH:mm:ss.fff") & " " & message)
        End SyncLock
    End Sub

    Public Function Main(args As String()) As Integer
        Dim settings As ServerSettings
        Try
            settings = ServerSettings.Load(args)
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
            Return 2
        End Try

        Dim listener As New TcpListener(IPAddress.Parse(settings.ListenAddress), settings.ListenPort)
        listener.Start()
        Log($"SQL Server stand-in listening on {settings.ListenAddress}:{settings.ListenPort}, " &
            $"running SQL on PostgreSQL at {settings.PgHost}:{settings.PgPort}")

        Dim sessionId = 50
        Do
            Dim client = listener.AcceptTcpClient()
            sessionId += 1
            Dim session As New TdsSession(client, settings, sessionId)
            Dim t As New Thread(AddressOf session.Run) With {.IsBackground = True, .Name = "tds-" & sessionId}
            t.Start()
        Loop
    End Function
End Module
