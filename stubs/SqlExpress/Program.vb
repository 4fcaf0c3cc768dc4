' Stand-in for Microsoft SQL Server Express (instance SQLEXPRESS), for MSSQL2SQLite only; not the real
' server. It answers the SQL Browser's instance lookup on UDP 127.0.0.1:1434 with the TCP port it
' listens on, and serves each TDS connection on that port with a TdsConnection.
'   mono SqlExpress.exe [port]      (port 0 or none: any free port)
Imports System.Threading

Module Program
    Sub Main(args As String())
        Dim listener As New TcpListener(IPAddress.Loopback, If(args.Length > 0, CInt(args(0)), 0))
        listener.Start()
        Dim port As Integer = CType(listener.LocalEndpoint, IPEndPoint).Port
        ' Bound without address reuse, so a second stand-in fails here instead of sharing the port.
        Dim browser As New UdpClient(AddressFamily.InterNetwork)
        browser.Client.SetSocketOption(SocketOptionLevel.Socket, SocketOptionName.ReuseAddress, False)
        browser.Client.Bind(New IPEndPoint(IPAddress.Loopback, 1434))
        Dim lookups As New Thread(Sub() AnswerLookups(browser, port)) With {.IsBackground = True}
        lookups.Start()
        Console.WriteLine("SQLEXPRESS stand-in on 127.0.0.1:" & port)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim serve As New Thread(Sub() Call New TdsConnection(client).Run()) With {.IsBackground = True}
            serve.Start()
        Loop
    End Sub

    ''' <summary>
    ''' Answers 04 'SQLEXPRESS' 00 (the client's lookup of one instance) with 05, the length, and
    ''' the instance's description, which names the TCP port.
    ''' </summary>
    Private Sub AnswerLookups(browser As UdpClient, port As Integer)
        Dim info As Byte() = Encoding.ASCII.GetBytes("ServerName;" & Environment.MachineName &
            ";InstanceName;SQLEXPRESS;IsClustered;No;Version;10.0;tcp;" & port & ";;")
        Dim answer(info.Length + 2) As Byte
        answer(0) = 5
        BitConverter.GetBytes(CUShort(info.Length)).CopyTo(answer, 1)
        info.CopyTo(answer, 3)
        Do
            Dim sender As New IPEndPoint(IPAddress.Any, 0)
            Dim ask As Byte() = browser.Receive(sender)
            If ask.Length > 1 AndAlso ask(0) = 4 AndAlso
               Encoding.ASCII.GetString(ask, 1, ask.Length - 1).TrimEnd(ControlChars.NullChar).Equals("SQLEXPRESS", StringComparison.OrdinalIgnoreCase) Then
                browser.Send(answer, answer.Length, sender)
            End If
        Loop
    End Sub
End Module
