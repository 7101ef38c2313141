' Stand-in for Microsoft SQL Server, used because SQL Server can't be had on this machine.
' It listens on 127.0.0.1, answers the TDS protocol that System.Data.SqlClient speaks and hands
' every statement to SQLite on one database file. This file: settings, first start, listener.
Imports System.Configuration
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program

    Sub Main()
        Dim settings = ConfigurationManager.AppSettings
        Dim port = Integer.Parse(settings("Port"))
        SqliteBackend.DatabasePath = Path.GetFullPath(settings("DatabaseFile"))
        Dim schemaPath = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, settings("SchemaFile"))

        If Not File.Exists(SqliteBackend.DatabasePath) Then
            SqliteBackend.CreateDatabase(schemaPath)
        End If

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)

        Do
            Dim client = listener.AcceptTcpClient()
            Dim session As New TdsSession(client)
            Dim worker As New Thread(AddressOf session.Run) With {.IsBackground = True}
            worker.Start()
        Loop
    End Sub

End Module
