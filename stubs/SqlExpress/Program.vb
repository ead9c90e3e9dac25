' Stand-in for SQL Server Express, not a rebuild of it: the instance SQLEXPRESS on loopback only. It answers the
' SQL Browser question on UDP 127.0.0.1:1434 with its TCP port, and serves the database loaded from the script
' given as its argument over TDS on that port of 127.0.0.1 (see Database.vb and TdsSession.vb).
' Start: dotnet run --project stubs/SqlExpress -- 社員データ2006.sql
Module Program

    Function Main(args As String()) As Integer
        Dim browser As UdpClient
        Try
            browser = New UdpClient(New IPEndPoint(IPAddress.Loopback, 1434))
        Catch ex As SocketException
            Console.Error.WriteLine("UDP 127.0.0.1:1434 is in use: the SQLEXPRESS stand-in is already running.")
            Return 3
        End Try
        Dim database As New Database(args(0))
        Dim listener As New TcpListener(IPAddress.Loopback, 0)
        listener.Start()
        Dim port = CType(listener.LocalEndpoint, IPEndPoint).Port
        Dim instance = Encoding.ASCII.GetBytes("ServerName;" & Environment.MachineName & ";InstanceName;SQLEXPRESS;IsClustered;No;Version;9.00.1399.06;tcp;" & port & ";;")
        Task.Run(Sub() AnswerBrowser(browser, instance))
        Console.WriteLine("SQLEXPRESS stand-in ready: TDS on 127.0.0.1:" & port & ", database loaded from " & args(0))
        Do
            Dim client = listener.AcceptTcpClient()
            Task.Run(Sub() Serve(client, database))
        Loop
    End Function

    ' CLNT_UCAST_INST (0x04, instance name, 0x00) is answered with SVR_RESP (0x05, length, the instance's description).
    Private Sub AnswerBrowser(browser As UdpClient, instance As Byte())
        Do
            Dim client As IPEndPoint = Nothing
            Dim request = browser.Receive(client)
            If request.Length > 1 AndAlso request(0) = 4 AndAlso
                Encoding.ASCII.GetString(request, 1, request.Length - 1).TrimEnd(ChrW(0)).Equals("SQLEXPRESS", StringComparison.OrdinalIgnoreCase) Then
                Dim answer = New Byte() {5, CByte(instance.Length And 255), CByte(instance.Length >> 8)}.Concat(instance).ToArray()
                browser.Send(answer, answer.Length, client)
            End If
        Loop
    End Sub

    Private Sub Serve(client As TcpClient, database As Database)
        Using client
            Try
                Call New TdsSession(client.GetStream(), database).Run()
            Catch ex As Exception
                Console.Error.WriteLine("Connection closed: " & ex.Message)
            End Try
        End Using
    End Sub

End Module
