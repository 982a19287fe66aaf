' Stand-in for SQL Server (not Microsoft's server). It listens on 127.0.0.1 and hands every statement it
' receives to SQLite, with the database attached under the name dbo, so dbo.tblArtikli runs unchanged.
' Usage: SqlServer [--port 14330] [--database SOLRILOR032011] [--user sa] [--password TecDoc#1] script.sql...
' The scripts (the schema, then the sample rows) are run in order before it listens.
Imports System.Net
Imports System.Net.Sockets
Imports Microsoft.Data.Sqlite

Module Program

    Sub Main(args As String())
        Dim port As Integer = 14330
        Dim database As String = "SOLRILOR032011"
        Dim user As String = "sa"
        Dim password As String = "TecDoc#1"
        Dim scripts As New List(Of String)
        Dim i As Integer = 0
        While i < args.Length
            Select Case args(i)
                Case "--port" : i += 1 : port = CInt(args(i))
                Case "--database" : i += 1 : database = args(i)
                Case "--user" : i += 1 : user = args(i)
                Case "--password" : i += 1 : password = args(i)
                Case Else : scripts.Add(args(i))
            End Select
            i += 1
        End While

        Dim db As New SqliteConnection("Data Source=:memory:")
        db.Open()
        For Each sql As String In {"ATTACH DATABASE ':memory:' AS dbo"}.Concat(scripts.Select(AddressOf IO.File.ReadAllText))
            Using command As SqliteCommand = db.CreateCommand()
                command.CommandText = sql
                command.ExecuteNonQuery()
            End Using
        Next

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1," & port)
        Do
            Dim session As New TdsSession(listener.AcceptTcpClient(), db, database, user, password)
            Dim thread As New Threading.Thread(AddressOf session.Run) With {.IsBackground = True}
            thread.Start()
        Loop
    End Sub

End Module
