' Small working replacement for Microsoft SQL Server, which these machines can't have: it listens on
' loopback, speaks TDS 7.4 to the program's own System.Data.SqlClient and keeps the data in an SQLite
' file through Microsoft.Data.Sqlite. A new database file is made from the project's schema file.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports Microsoft.Data.Sqlite

Module Program
    Function Main(args As String()) As Integer
        If args.Length < 4 Then
            Console.Error.WriteLine("usage: SqlServer <schema file> <database file> <login> <password> [port, 1433]")
            Return 2
        End If
        Dim database = "Data Source=" & Path.GetFullPath(args(1))
        If Not File.Exists(args(1)) Then
            Dim out As New TokenWriter
            Using cn As New SqliteConnection(database)
                cn.Open()
                If Not New SqlEngine(cn).Execute(File.ReadAllText(args(0)), New List(Of SqliteParameter), out, TokenWriter.DONE_TOKEN) Then
                    Console.Error.WriteLine("the schema file failed: " & out.LastError)
                    cn.Close()
                    SqliteConnection.ClearAllPools()
                    File.Delete(args(1))
                    Return 1
                End If
            End Using
        End If
        Dim port = If(args.Length > 4, CInt(args(4)), 1433)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim session As New TdsSession(listener.AcceptTcpClient(), database, args(2), args(3))
            Call New Thread(AddressOf session.Run) With {.IsBackground = True}.Start()
        Loop
    End Function
End Module
