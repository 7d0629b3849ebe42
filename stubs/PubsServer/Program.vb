' Stand-in for SQL Server, for this project only: it serves the Pubs database from a SQLite file to the
' program's System.Data.SqlClient on 127.0.0.1 (see Session.vb), running each statement as written.
' Usage: PubsServer <port> <database file> <Pubs.sql>. The file is made from Pubs.sql when it does not exist yet.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program

    ' The database file is attached as "dbo", so dbo.employee, [dbo].[employee] and employee all name its tables.
    Friend Database As SqliteConnection

    Sub Main(ByVal args As String())
        Dim isNew As Boolean = Not File.Exists(args(1))
        Database = New SqliteConnection("Data Source=:memory:")
        Database.Open()
        Using attach As SqliteCommand = Database.CreateCommand()
            attach.CommandText = "ATTACH DATABASE @file AS dbo"
            attach.Parameters.AddWithValue("@file", args(1))
            attach.ExecuteNonQuery()
        End Using
        If isNew Then
            Using script As SqliteCommand = Database.CreateCommand()
                script.CommandText = File.ReadAllText(args(2))
                script.ExecuteNonQuery()
            End Using
        End If
        Dim listener As New TcpListener(IPAddress.Loopback, Integer.Parse(args(0)))
        listener.Start()
        Console.WriteLine("PubsServer: serving " & args(1) & " on 127.0.0.1:" & args(0))
        Do
            Dim session As New Session(listener.AcceptTcpClient().GetStream())
            Dim worker As New Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Sub

End Module
