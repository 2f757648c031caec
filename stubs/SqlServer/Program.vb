' Stand-in for SQL Server (instance JALROBEX): a TDS server on 127.0.0.1 that keeps each database in a
' SQLite file, and answers the SQL Server Browser's instance request on UDP 127.0.0.1:1434.
' Usage: mono SqlServer.exe [--port 1433] [--data <folder>]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Const Instance As String = "JALROBEX"

    Sub Main(args As String())
        Dim port = 1433
        Dim data = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "data")
        For i = 0 To args.Length - 2
            If args(i) = "--port" Then port = CInt(args(i + 1))
            If args(i) = "--data" Then data = Path.GetFullPath(args(i + 1))
        Next
        Dim engine As New Engine(data)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        StartBrowser(port)
        Console.WriteLine("SQL Server stand-in: instance " & Instance & " on 127.0.0.1," & port & ", data in " & data)
        Do
            Dim client = listener.AcceptTcpClient()
            Dim connection As New TdsConnection(client, engine)
            Dim thread As New Thread(AddressOf connection.Run) With {.IsBackground = True}
            thread.Start()
        Loop
    End Sub

    ' SQL Server Browser: CLNT_UCAST_INST (4) with an instance name, or CLNT_BCAST_EX/CLNT_UCAST_EX (2, 3),
    ' get SVR_RESP with the instance's TCP port. Another process may hold the port: then no browser.
    Private Sub StartBrowser(port As Integer)
        Dim udp As New UdpClient(AddressFamily.InterNetwork)
        Try
            udp.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, False)
            udp.Client.Bind(New IPEndPoint(IPAddress.Loopback, 1434))
        Catch ex As SocketException
            Console.WriteLine("UDP port 1434 is taken: no SQL Server Browser answers from this instance.")
            Return
        End Try
        Dim answer = Text.Encoding.ASCII.GetBytes("ServerName;" & Environment.MachineName & ";InstanceName;" & Instance &
                                                   ";IsClustered;No;Version;11.0.0.0;tcp;" & port & ";;")
        Dim reply = New Byte() {5, CByte(answer.Length And &HFF), CByte(answer.Length >> 8)}.Concat(answer).ToArray()
        Dim loopBody = Sub()
                           Do
                               Dim from As New IPEndPoint(IPAddress.Any, 0)
                               Dim request = udp.Receive(from)
                               Dim name = Text.Encoding.ASCII.GetString(request, 1, request.Length - 1).TrimEnd(ChrW(0))
                               If request(0) = 2 OrElse request(0) = 3 OrElse (request(0) = 4 AndAlso name.Equals(Instance, StringComparison.OrdinalIgnoreCase)) Then
                                   udp.Send(reply, reply.Length, from)
                               End If
                           Loop
                       End Sub
        Dim thread As New Thread(loopBody) With {.IsBackground = True}
        thread.Start()
    End Sub
End Module
