' Stand-in for the local SQL Server Express instance (.\SQLEXPRESS), which can't be had on this machine.
' It answers the SQL Server Resolution Protocol on UDP 127.0.0.1:1434 for the instance SQLEXPRESS and
' speaks TDS on a loopback TCP port, so the programs' own System.Data.SqlClient code talks to it unchanged.
' Usage: mono SqlServer.exe [state folder] [tcp port]   (defaults: the exe's folder, 1433)
Module Program
    Public Const InstanceName As String = "SQLEXPRESS"

    Sub Main(args As String())
        Dim stateFolder As String = If(args.Length > 0, args(0), AppDomain.CurrentDomain.BaseDirectory)
        Dim port As Integer = If(args.Length > 1, Integer.Parse(args(1)), 1433)
        Directory.CreateDirectory(stateFolder)
        Dim server As New Catalog(Path.Combine(stateFolder, "master.xml"))

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Dim resolver As New Threading.Thread(Sub() AnswerResolution(port))
        resolver.IsBackground = True
        resolver.Start()
        Console.WriteLine("SQL Server stand-in: instance " & InstanceName & " on 127.0.0.1:" & port & ", state in " & stateFolder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New TdsSession(client, server)
            Dim worker As New Threading.Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

    ''' <summary>SQL Server Resolution Protocol: 0x04 + instance name asks for that instance's TCP port.</summary>
    Private Sub AnswerResolution(port As Integer)
        Dim udp As New UdpClient(New IPEndPoint(IPAddress.Loopback, 1434))
        Do
            Dim sender As New IPEndPoint(IPAddress.Any, 0)
            Dim request As Byte() = udp.Receive(sender)
            If request.Length = 0 Then Continue Do
            Dim asked As String = Encoding.ASCII.GetString(request, 1, request.Length - 1).TrimEnd(ChrW(0))
            If (request(0) = 4 AndAlso asked.Equals(InstanceName, StringComparison.OrdinalIgnoreCase)) OrElse request(0) = 2 OrElse request(0) = 3 Then
                Dim text As String = "ServerName;" & Environment.MachineName & ";InstanceName;" & InstanceName & ";IsClustered;No;Version;15.0.2000.5;tcp;" & port & ";;"
                Dim body As Byte() = Encoding.ASCII.GetBytes(text)
                Dim answer(body.Length + 2) As Byte
                answer(0) = 5
                answer(1) = CByte(body.Length And &HFF)
                answer(2) = CByte(body.Length >> 8)
                body.CopyTo(answer, 3)
                udp.Send(answer, answer.Length, sender)
            End If
        Loop
    End Sub
End Module
