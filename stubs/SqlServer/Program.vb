' Stands in for Microsoft SQL Server (the instance the program reaches as pos-server, database
' posdbase, login sa) on 127.0.0.1:1433. The data lives in the SQLite file named
' D:\pellaBex.Software\Data\posdbase.mdf in the working folder; when that file is new it is made
' from the schema script given as the first argument (default ../src/posdbase.sql).
' Start from the program's working folder run/:  dotnet ../stubs/SqlServer/bin/Debug/net10.0/SqlServer.dll ../src/posdbase.sql
' (after dotnet build stubs/SqlServer/SqlServer.vbproj).
Imports System.IO
Imports System.Net
Imports System.Net.Sockets

Module Program
    Sub Main(args As String())
        Dim schema = If(args.Length > 0, args(0), Path.Combine("..", "src", "posdbase.sql"))
        Engine.Open("D:\pellaBex.Software\Data\posdbase.mdf", schema)
        Dim listener As New TcpListener(IPAddress.Loopback, 1433)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:1433")
        Do
            Dim client = listener.AcceptTcpClient()
            Dim s As New Session(client)
            Dim t As New Threading.Thread(AddressOf s.Run) With {.IsBackground = True}
            t.Start()
        Loop
    End Sub
End Module
