' Stand-in for SQL Server, not a real one: a small TDS server that hands the work to PostgreSQL.
' This file: the SQL Server Resolution Protocol answer on UDP 1434 (loopback only): CLNT_UCAST_INST for
' the stand-in's instance name, and CLNT_BCAST_EX / CLNT_UCAST_EX, get SVR_RESP with its TCP port.
Module Ssrp
    Public Sub Start(instance As String, tcpPort As Integer)
        For Each address In {IPAddress.Loopback, IPAddress.IPv6Loopback}
            Try
                Dim udp As New UdpClient(New IPEndPoint(address, 1434))
                Dim t As New Thread(Sub() Serve(udp, instance, tcpPort)) With {.IsBackground = True}
                t.Start()
            Catch ex As SocketException
                Program.Log("cannot answer SSRP on " & address.ToString() & ": " & ex.Message)
            End Try
        Next
    End Sub

    Private Sub Serve(udp As UdpClient, instance As String, tcpPort As Integer)
        Dim text = "ServerName;" & Environment.MachineName & ";InstanceName;" & instance &
                   ";IsClustered;No;Version;15.0.2000.5;tcp;" & tcpPort & ";;"
        Dim body = Encoding.ASCII.GetBytes(text)
        Dim answer(body.Length + 2) As Byte
        answer(0) = 5 ' SVR_RESP
        answer(1) = CByte(body.Length And &HFF)
        answer(2) = CByte(body.Length >> 8)
        Array.Copy(body, 0, answer, 3, body.Length)
        Do
            Try
                Dim from As New IPEndPoint(IPAddress.Any, 0)
                Dim request = udp.Receive(from)
                If request.Length = 0 OrElse Not IPAddress.IsLoopback(from.Address) Then Continue Do
                Dim wanted = True
                If request(0) = 4 Then ' CLNT_UCAST_INST: instance name, zero-terminated
                    Dim name = Encoding.ASCII.GetString(request, 1, request.Length - 1).TrimEnd(ChrW(0))
                    wanted = name.Equals(instance, StringComparison.OrdinalIgnoreCase)
                ElseIf request(0) <> 2 AndAlso request(0) <> 3 Then
                    wanted = False
                End If
                If wanted Then udp.Send(answer, answer.Length, from)
            Catch ex As SocketException
                ' A client that went away (ICMP port unreachable) shows up here; keep serving.
            End Try
        Loop
    End Sub
End Module
