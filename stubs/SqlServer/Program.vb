' A stand-in for SQL Server for running the program here. It listens for TDS on 127.0.0.1 at the
' port given on its command line and keeps each database as one SQLite file (<name>.sqlite) in the
' data folder given on its command line.
'   mono SqlServer.exe <port> <data folder>
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(ByVal args As String()) As Integer
        If args.Length < 2 Then
            Console.Error.WriteLine("usage: SqlServer.exe <port> <data folder>")
            Return 2
        End If
        Dim port = Integer.Parse(args(0))
        Engine.DataDir = IO.Path.GetFullPath(args(1))
        IO.Directory.CreateDirectory(Engine.DataDir)
        SqlFunctionRegistry.RegisterAll()
        Engine.EnsureMaster()
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & port & ", data in " & Engine.DataDir)
        Console.Out.Flush()
        While True
            Dim c = listener.AcceptTcpClient()
            Dim s As New TdsSession(c)
            Dim th As New Thread(AddressOf s.Run)
            th.IsBackground = True
            th.Start()
        End While
        Return 0
    End Function
End Module
