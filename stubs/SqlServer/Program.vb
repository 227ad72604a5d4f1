' Stands in for Microsoft SQL Server for the zalreVan program and hands storage and SQL to SQLite.
' Usage: SqlServer <database.sqlite> [port] [schema.sql]
' Listens on 127.0.0.1 (port 1433 unless told another). A new database file gets the tables of
' src/jalvitia.sql (found by searching upward from the program's and the current folder).
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Function Main(args As String()) As Integer
        If args.Length < 1 Then
            Console.Error.WriteLine("usage: SqlServer <database.sqlite> [port] [schema.sql]")
            Return 2
        End If
        Dim port = If(args.Length > 1, Integer.Parse(args(1)), 1433)
        Dim schema = If(args.Length > 2, args(2), If(FindSchema(AppContext.BaseDirectory), FindSchema(Environment.CurrentDirectory)))
        Engine.Open(args(0), schema)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in: 127.0.0.1," & port & ", database " & IO.Path.GetFullPath(args(0)))
        Do
            Dim client = listener.AcceptTcpClient()
            client.NoDelay = True
            Dim t As New Thread(AddressOf New TdsConnection(client).Serve) With {.IsBackground = True}
            t.Start()
        Loop
    End Function

    Function FindSchema(dir As String) As String
        Dim d = New IO.DirectoryInfo(dir)
        While d IsNot Nothing
            Dim f = IO.Path.Combine(d.FullName, "src", "jalvitia.sql")
            If IO.File.Exists(f) Then Return f
            d = d.Parent
        End While
        Return Nothing
    End Function
End Module
