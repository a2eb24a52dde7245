' Stands in for Microsoft SQL Server: runs T-SQL batches on MariaDB, one MariaDB database per catalogue
' (catalogue names are case-insensitive, "master" holds the server-level statements).
Imports System.Data
Imports System.Diagnostics
Imports System.IO
Imports System.Threading
Imports MySql.Data.MySqlClient

''' <summary>A result column, as TDS describes it.</summary>
Public Class Column
    Public Name As String
    Public Type As Byte          ' TDS type: &H26 INTN, &H68 BITN, &H6A DECIMALN, &H6D FLTN, &H6F DATETIMN, &HE7 NVARCHAR, &HA5 VARBINARY
    Public Size As Integer       ' bytes; -1 = (max)
    Public Scale As Byte
    Public SmallDate As Boolean
End Class

''' <summary>What one statement gives back: an optional result set and its DONE (row count, command).</summary>
Public Class Result
    Public Columns As List(Of Column)
    Public ReadOnly Rows As New List(Of Object())
    Public Count As Long
    Public HasCount As Boolean
    Public Command As UShort     ' DONE CurCmd: &HC1 SELECT, &HC3 INSERT, &HC4 DELETE, &HC5 UPDATE
    Public NewDatabase As String ' set by USE
End Class

Public Class Param
    Public Name As String
    Public Value As Object
End Class

Public Class Engine
    Public Shared MySqlBase As String       ' MariaDB connection string without a database
    Public Shared DumpCommand As String     ' mariadb-dump arguments reaching the same server
    Public Shared DumpDir As String = "."
    Private Shared generation As Integer    ' bumped by every DDL, so cached column types are re-read
    Private Shared ReadOnly schemas As New Dictionary(Of String, Tuple(Of Integer, SchemaInfo))

    Public Catalog As String
    Private ReadOnly loginCatalog As String
    Private conn As MySqlConnection
    Private ReadOnly tr As New Translator
    Private noCount As Boolean

    Public Sub New(catalog As String)
        loginCatalog = catalog
        Open(catalog)
    End Sub

    Public Shared Function DbName(catalog As String) As String
        Return catalog.ToLowerInvariant()
    End Function

    Private Sub Open(catalog As String)
        Dim c As New MySqlConnection(MySqlBase)
        c.Open()
        Try
            c.ChangeDatabase(DbName(catalog))
        Catch ex As MySqlException
            c.Dispose()
            Throw New SqlFault(4060, "Cannot open database """ & catalog & """ requested by the login. The login failed.", 11)
        End Try
        Using cmd As New MySqlCommand("SET SESSION sql_mode = 'STRICT_TRANS_TABLES,NO_BACKSLASH_ESCAPES,ERROR_FOR_DIVISION_BY_ZERO,NO_ENGINE_SUBSTITUTION'", c)
            cmd.ExecuteNonQuery()
        End Using
        If conn IsNot Nothing Then conn.Dispose()
        conn = c
        Catalog = catalog
    End Sub

    ''' <summary>Back to the login's state (SqlClient's connection reset when a pooled connection is reused).</summary>
    Public Sub Reset()
        Using cmd As New MySqlCommand("ROLLBACK", conn)
            cmd.ExecuteNonQuery()
        End Using
        tr.DateFormat = "mdy"
        noCount = False
        If Not String.Equals(Catalog, loginCatalog, StringComparison.OrdinalIgnoreCase) Then Open(loginCatalog)
    End Sub

    Public Sub Close()
        If conn IsNot Nothing Then conn.Dispose()
    End Sub

    ''' <summary>Runs a batch; results are appended as they come. A failing statement ends the batch with a SqlFault.</summary>
    Public Sub Execute(batch As String, params As List(Of Param), results As List(Of Result))
        Dim stmts = Translator.SplitStatements(Translator.Tokenize(batch))
        If OpenXml.Applies(stmts) Then
            OpenXml.Run(stmts, params, results)
            Return
        End If
        For Each s In stmts
            results.Add(Statement(s, params))
        Next
    End Sub

    Private Function Statement(s As List(Of Tok), params As List(Of Param)) As Result
        Dim verb = s(0).Text.ToUpperInvariant()
        Dim r As New Result
        Select Case verb
            Case "SET"
                If s.Count > 2 AndAlso s(1).IsWord("DATEFORMAT") Then
                    Dim f = s(2).Text.ToLowerInvariant()
                    If Not {"dmy", "mdy", "ymd", "ydm", "myd", "dym"}.Contains(f) Then Throw New SqlFault(2741, "SET DATEFORMAT date order '" & s(2).Text & "' is not supported.")
                    tr.DateFormat = f
                ElseIf s.Count > 2 AndAlso s(1).IsWord("NOCOUNT") Then
                    noCount = s(2).IsWord("ON")
                ElseIf s.Count > 1 AndAlso s(1).Kind = TK.Var Then
                    Throw New SqlFault(137, "Must declare the scalar variable """ & s(1).Text & """.", 15)
                End If
                Return r
            Case "USE"
                Open(s(1).Text)
                r.NewDatabase = Catalog
                Return r
            Case "BACKUP"
                Backup(s, params)
                Return r
            Case "START", "COMMIT", "ROLLBACK"
                Run(Translator.Render(s), r)
                Return r
            Case "DECLARE", "PRINT", "RESTORE"
                Throw New SqlFault(40000, "The stand-in does not run " & verb & " statements.", 16)
            Case "EXEC", "EXECUTE"
                Throw New SqlFault(2812, "Could not find stored procedure '" & If(s.Count > 1, s(1).Text, "") & "'.")
        End Select
        Dim sql As String
        If s.Count > 2 AndAlso s(0).IsWord("CREATE") AndAlso s(1).IsWord("DATABASE") Then
            sql = "CREATE DATABASE `" & DbName(s(2).Text) & "` CHARACTER SET utf8mb4 COLLATE utf8mb4_general_ci"
        Else
            tr.Schema = SchemaOf()
            sql = tr.Translate(s, params)
        End If
        Select Case verb
            Case "SELECT" : r.Command = &HC1
            Case "INSERT" : r.Command = &HC3
            Case "DELETE" : r.Command = &HC4
            Case "UPDATE" : r.Command = &HC5
        End Select
        Run(sql, r)
        If r.Columns Is Nothing AndAlso (r.Command = 0 OrElse noCount) Then r.HasCount = False
        If {"CREATE", "ALTER", "DROP", "TRUNCATE"}.Contains(verb) Then Interlocked.Increment(generation)
        Return r
    End Function

    Private Sub Run(sql As String, r As Result)
        Try
            Using cmd As New MySqlCommand(sql, conn)
                cmd.CommandTimeout = 0
                Using rd = cmd.ExecuteReader()
                    If rd.FieldCount > 0 Then
                        r.Columns = Columns(rd)
                        While rd.Read()
                            Dim row(rd.FieldCount - 1) As Object
                            rd.GetValues(row)
                            r.Rows.Add(row)
                        End While
                    End If
                    rd.Close()
                    r.Count = If(r.Columns Is Nothing, Math.Max(0, rd.RecordsAffected), r.Rows.Count)
                End Using
                r.HasCount = True
            End Using
        Catch ex As MySqlException
            Throw New SqlFault(ErrorNumber(ex.Number), ex.Message)
        Catch ex As SqlFault
            Throw
        Catch ex As Exception
            Throw New SqlFault(50000, ex.Message)
        End Try
    End Sub

    ' SQL Server's numbers for the MariaDB errors the program can meet (message text stays MariaDB's).
    Private Shared Function ErrorNumber(n As Integer) As Integer
        Select Case n
            Case 1054 : Return 207      ' Invalid column name
            Case 1146 : Return 208      ' Invalid object name
            Case 1064 : Return 102      ' Incorrect syntax
            Case 1060 : Return 2705     ' Column names in each table must be unique
            Case 1050 : Return 2714     ' There is already an object named
            Case 1062 : Return 2627     ' Violation of PRIMARY KEY / UNIQUE
            Case 1406 : Return 8152     ' String or binary data would be truncated
            Case 1366, 1292, 1265 : Return 245 ' Conversion failed
            Case 1048 : Return 515      ' Cannot insert the value NULL
            Case 1451, 1452 : Return 547 ' constraint conflict
            Case 1007 : Return 1801     ' Database already exists
            Case 1008, 1049 : Return 911 ' Database does not exist
            Case 1365 : Return 8134     ' Divide by zero
            Case Else : Return 50000
        End Select
    End Function

    Private Shared Function Columns(rd As MySqlDataReader) As List(Of Column)
        Dim st = rd.GetSchemaTable()
        Dim r As New List(Of Column)
        For i = 0 To rd.FieldCount - 1
            Dim c As New Column With {.Name = rd.GetName(i)}
            Dim ty = rd.GetFieldType(i)
            Select Case Type.GetTypeCode(ty)
                Case TypeCode.Boolean : c.Type = &H68 : c.Size = 1
                Case TypeCode.Byte : c.Type = &H26 : c.Size = 1
                Case TypeCode.SByte, TypeCode.Int16 : c.Type = &H26 : c.Size = 2
                Case TypeCode.Int32, TypeCode.UInt16 : c.Type = &H26 : c.Size = 4
                Case TypeCode.Int64, TypeCode.UInt32 : c.Type = &H26 : c.Size = 8
                Case TypeCode.UInt64 : c.Type = &H6A : c.Scale = 0
                Case TypeCode.Decimal
                    c.Type = &H6A
                    Dim sc = st.Rows(i)("NumericScale")
                    c.Scale = CByte(If(IsDBNull(sc) OrElse CInt(sc) < 0 OrElse CInt(sc) > 30, 4, CInt(sc)))
                Case TypeCode.Single, TypeCode.Double : c.Type = &H6D : c.Size = 8
                Case TypeCode.DateTime : c.Type = &H6F : c.Size = 8
                Case Else
                    If ty Is GetType(Byte()) Then
                        c.Type = &HA5 : c.Size = -1
                    Else
                        c.Type = &HE7
                        Dim n = st.Rows(i)("ColumnSize")
                        c.Size = If(IsDBNull(n) OrElse CLng(n) <= 0 OrElse CLng(n) > 4000, -1, 8000)
                    End If
            End Select
            r.Add(c)
        Next
        Return r
    End Function

    ''' <summary>Column types of the current database, cached until the next DDL.</summary>
    Private Function SchemaOf() As SchemaInfo
        Dim db = conn.Database
        Dim gen = generation
        SyncLock schemas
            Dim e As Tuple(Of Integer, SchemaInfo) = Nothing
            If schemas.TryGetValue(db, e) AndAlso e.Item1 = gen Then Return e.Item2
        End SyncLock
        Dim si As New SchemaInfo
        Using cmd As New MySqlCommand("SELECT c.TABLE_NAME, c.COLUMN_NAME, c.COLUMN_TYPE FROM information_schema.COLUMNS c " &
                                      "WHERE c.TABLE_SCHEMA = DATABASE() ORDER BY c.TABLE_NAME, c.ORDINAL_POSITION", conn)
            Using rd = cmd.ExecuteReader()
                While rd.Read()
                    Dim t = rd.GetString(0)
                    If Not si.Tables.ContainsKey(t) Then si.Tables(t) = New List(Of KeyValuePair(Of String, String))
                    si.Tables(t).Add(New KeyValuePair(Of String, String)(rd.GetString(1), rd.GetString(2)))
                End While
            End Using
        End Using
        SyncLock schemas
            schemas(db) = Tuple.Create(gen, si)
        End SyncLock
        Return si
    End Function

    ' BACKUP DATABASE name TO DISK = 'path': a mariadb-dump of that database written to path.
    ' A Windows path keeps its folders under the dump folder ("C:\Backup\x.bak" -> <dump>/Backup/x.bak).
    ' The path may also come as a parameter (TO DISK = @p0).
    Private Sub Backup(s As List(Of Tok), params As List(Of Param))
        Dim varAt = s.FindIndex(Function(x) x.Kind = TK.Var)
        Dim prm = If(varAt < 0 OrElse params Is Nothing, Nothing, params.FirstOrDefault(Function(y) String.Equals(y.Name, s(varAt).Text, StringComparison.OrdinalIgnoreCase)))
        If prm IsNot Nothing Then s(varAt) = New Tok(TK.Str, CStr(prm.Value), s(varAt).Space)
        Dim nameAt = If(s.Count > 1 AndAlso s(1).IsWord("DATABASE"), 2, -1)
        Dim pathAt = s.FindIndex(Function(x) x.Kind = TK.Str)
        If nameAt < 0 OrElse pathAt < 0 Then Throw New SqlFault(102, "Incorrect syntax near 'BACKUP'.", 15)
        Dim target = s(pathAt).Text.Replace("\"c, "/"c)
        If target.Length > 1 AndAlso target(1) = ":"c Then target = Path.Combine(DumpDir, target.Substring(2).TrimStart("/"c))
        If Not Path.IsPathRooted(target) Then target = Path.Combine(DumpDir, target)
        Dim db = DbName(s(nameAt).Text)
        Using c As New MySqlCommand("SELECT COUNT(*) FROM information_schema.SCHEMATA WHERE SCHEMA_NAME = @n", conn)
            c.Parameters.AddWithValue("@n", db)
            If CLng(c.ExecuteScalar()) = 0 Then Throw New SqlFault(911, "Database '" & s(nameAt).Text & "' does not exist. Make sure that the name is entered correctly.")
        End Using
        Try
            Directory.CreateDirectory(Path.GetDirectoryName(Path.GetFullPath(target)))
            Dim psi As New ProcessStartInfo("mariadb-dump", DumpCommand & " --single-transaction --result-file=""" & target & """ " & db) With {
                .UseShellExecute = False, .RedirectStandardError = True}
            Using p = Process.Start(psi)
                Dim err = p.StandardError.ReadToEnd()
                p.WaitForExit()
                If p.ExitCode <> 0 Then Throw New IOException(err.Trim())
            End Using
        Catch ex As Exception When Not TypeOf ex Is SqlFault
            Throw New SqlFault(3201, "Cannot open backup device '" & s(pathAt).Text & "'. Operating system error: " & ex.Message)
        End Try
    End Sub
End Class
