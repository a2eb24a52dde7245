' Stands in for Microsoft SQL Server: listens for TDS (SqlClient) on 127.0.0.1 and runs each statement
' on MariaDB, one MariaDB database per catalogue.
'   SqlServer.exe [--port 1433] [--password P] [--socket mariadb.sock | --mysql-port 3306] [--dump-dir DIR]
'                 [--refuse CATALOGUE]
'   SqlServer.exe [--socket S] --create-database NAME --run-script FILE.sql
'       creates the MariaDB database NAME and runs the T-SQL script in it through the same translation.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading
Imports MySql.Data.MySqlClient

Module Program
    Function Main(args As String()) As Integer
        Dim opt As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
        For i = 0 To args.Length - 2 Step 2
            If args(i) = "--refuse" Then TdsSession.Refused.Add(args(i + 1)) Else opt(args(i).TrimStart("-"c)) = args(i + 1)
        Next
        Dim v As String = Nothing
        Dim server = If(opt.TryGetValue("socket", v), "Server=" & v & ";Protocol=unix",
                        "Server=127.0.0.1;Port=" & If(opt.TryGetValue("mysql-port", v), v, "3306"))
        Engine.MySqlBase = server & ";Uid=root;Pwd=;SslMode=None;AllowUserVariables=True;CharSet=utf8mb4;" &
                           "DefaultCommandTimeout=0;ConvertZeroDateTime=True;AllowPublicKeyRetrieval=True"
        Engine.DumpCommand = If(opt.TryGetValue("socket", v), "--socket=""" & v & """", "-h 127.0.0.1 -P " & If(opt.TryGetValue("mysql-port", v), v, "3306")) & " -uroot"
        If opt.TryGetValue("dump-dir", v) Then Engine.DumpDir = v
        If opt.TryGetValue("password", v) Then TdsSession.Password = v
        If opt.ContainsKey("run-script") Then Return RunScript(opt("create-database"), opt("run-script"))

        Dim port = If(opt.TryGetValue("port", v), CInt(v), 1433)
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port)
        Do
            Dim session As New TdsSession(listener.AcceptTcpClient())
            Dim th As New Thread(AddressOf session.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Function

    ''' <summary>Creates a database and runs a T-SQL script (batches separated by GO lines) in it; dropped again on failure.</summary>
    Private Function RunScript(database As String, file As String) As Integer
        Dim db = Engine.DbName(database)
        Using c As New MySqlConnection(Engine.MySqlBase)
            c.Open()
            Using cmd As New MySqlCommand("CREATE DATABASE `" & db & "` CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci", c)
                cmd.ExecuteNonQuery()
            End Using
        End Using
        Dim e As New Engine(database)
        Try
            Dim batches = Text.RegularExpressions.Regex.Split(IO.File.ReadAllText(file), "^\s*GO\s*$",
                                                               Text.RegularExpressions.RegexOptions.Multiline Or Text.RegularExpressions.RegexOptions.IgnoreCase)
            For Each b In batches
                e.Execute(b, New List(Of Param), New List(Of Result))
            Next
            Console.WriteLine("database " & database & " created from " & Path.GetFileName(file))
            Return 0
        Catch f As SqlFault
            Console.Error.WriteLine("Msg " & f.Number & ": " & f.Message)
            Using c As New MySqlConnection(Engine.MySqlBase)
                c.Open()
                Using cmd As New MySqlCommand("DROP DATABASE `" & db & "`", c)
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            Return 1
        Finally
            e.Close()
        End Try
    End Function
End Module
