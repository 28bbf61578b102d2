' SQL Server stand-in (not SQL Server): a TDS server for System.Data.SqlClient that runs the T-SQL on MariaDB.
' Usage: SqlServerStandIn.exe [--port N] [--browser-port N (0 = none)] [--instance NAME] [--mysql "connection string"]
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        ' Listens on 14330 by default, not SQL Server's usual 1433, while the browser default 1434
        ' matches SQL Server Browser.
        Dim port = 14330
        Dim browserPort = 1434
        Dim instance = "SQLEXPRESS"
        Dim mysql = "Server=127.0.0.1;Port=3307;User ID=root;Password=;SslMode=None"
        Dim i = 0
        Do While i < args.Length
            Dim value = If(i + 1 < args.Length, args(i + 1), "")
            Select Case args(i).ToLowerInvariant()
                Case "--port" : port = Integer.Parse(value)
                Case "--browser-port" : browserPort = Integer.Parse(value)
                Case "--instance" : instance = value
                Case "--mysql" : mysql = value
                Case Else
                    Console.Error.WriteLine("usage: SqlServerStandIn.exe [--port N] [--browser-port N] [--instance NAME] [--mysql ""connection string""]")
                    Return 2
            End Select
            i += 2
        Loop

        Dim server As New TdsServer(port, mysql)
        server.Start()
        If browserPort <> 0 Then
            Dim browser As New Browser(browserPort, instance, port)
            Dim t As New Thread(AddressOf browser.Run)
            t.IsBackground = True
            t.Start()
        End If
        Console.WriteLine("SQL Server stand-in: TDS on 127.0.0.1:{0}, instance {1} (browser UDP {2})", port, instance, browserPort)
        server.Run()
        Return 0
    End Function
End Module
