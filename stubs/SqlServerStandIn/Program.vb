' Stand-in for SQL Server, not a real one: a small TDS server that hands the work to PostgreSQL.
' This file: the program. It listens on loopback only (TCP, default 127.0.0.1/::1 port 1433) and answers
' SSRP (UDP 1434) for its instance name, so `Data Source=.\SQLEXPRESS` finds it. Settings: App.config.
Imports System.Configuration

Module Program
    Public PgConnectionString As String
    Private logSqlText As Boolean
    Private ReadOnly logLock As New Object()

    Function Main() As Integer
        Dim settings = ConfigurationManager.AppSettings
        Dim port = Integer.Parse(If(settings("TcpPort"), "1433"))
        Dim instance = If(settings("InstanceName"), "SQLEXPRESS")
        PgConnectionString = If(settings("PostgreSql"), "Host=127.0.0.1;Port=5433;Username=postgres;Pooling=false;Search Path=dbo,public")
        logSqlText = String.Equals(settings("LogSql"), "true", StringComparison.OrdinalIgnoreCase)
        Dim listening = 0
        For Each address In {IPAddress.Loopback, IPAddress.IPv6Loopback}
            Try
                Dim listener As New TcpListener(address, port)
                listener.Start()
                Dim t As New Thread(Sub() AcceptLoop(listener)) With {.IsBackground = True}
                t.Start()
                listening += 1
                Log("listening on " & address.ToString() & " port " & port)
            Catch ex As SocketException
                Log("cannot listen on " & address.ToString() & " port " & port & ": " & ex.Message)
            End Try
        Next
        If listening = 0 Then Return 1
        Ssrp.Start(instance, port)
        Thread.Sleep(Timeout.Infinite)
        Return 0
    End Function

    Private Sub AcceptLoop(listener As TcpListener)
        Dim count = 0
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            count += 1
            Dim session As New Session(client, count)
            Dim t As New Thread(AddressOf session.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub

    Public Sub Log(text As String)
        SyncLock logLock
            Console.WriteLine(DateTime.Now.ToString("HH:mm:ss.fff") & " " & text)
        End SyncLock
    End Sub

    Public Sub LogSql(text As String)
        If logSqlText Then Log(If(text.Length > 300, text.Substring(0, 300) & "...", text))
    End Sub
End Module
