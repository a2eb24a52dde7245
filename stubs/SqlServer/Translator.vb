' Stands in for Microsoft SQL Server: turns the T-SQL that RenleTor sends into MariaDB SQL.
' Covers what the program uses: [names], dbo., N'', TOP, INSERT without INTO, DELETE without FROM,
' UPDATE ... FROM ... JOIN, CONVERT/CAST, ISNULL, GETDATE, SCOPE_IDENTITY/@@IDENTITY, LEN, CHARINDEX,
' + on strings, CREATE TABLE / ALTER TABLE ADD / ALTER COLUMN types, INFORMATION_SCHEMA, sysdatabases,
' and literals read with SET DATEFORMAT and the column's type ('dd/MM/yyyy' dates, 'True'/'False').
Imports System.Globalization
Imports System.Text.RegularExpressions

Public Class SqlFault
    Inherits Exception
    Public ReadOnly Number As Integer
    Public ReadOnly Severity As Byte
    Public Sub New(number As Integer, message As String, Optional severity As Byte = 16)
        MyBase.New(message)
        Me.Number = number
        Me.Severity = severity
    End Sub
End Class

Public Enum TK
    Word    ' keyword or plain identifier
    Name    ' [bracketed] or "quoted" identifier (Text holds the bare name)
    Str     ' string literal (Text holds the value)
    Num
    Var     ' @name or @@name
    Op
    Raw     ' MariaDB text written by the translator
End Enum

Public Class Tok
    Public Kind As TK
    Public Text As String
    Public Space As Boolean
    Public Sub New(kind As TK, text As String, Optional space As Boolean = True)
        Me.Kind = kind : Me.Text = text : Me.Space = space
    End Sub
    Public Function IsWord(ParamArray words() As String) As Boolean
        If Kind <> TK.Word Then Return False
        For Each w In words
            If String.Equals(w, Text, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function
    Public Function IsOp(ParamArray ops() As String) As Boolean
        Return Kind = TK.Op AndAlso ops.Contains(Text)
    End Function
    Public ReadOnly Property IsName As Boolean
        Get
            Return Kind = TK.Name OrElse Kind = TK.Word
        End Get
    End Property
    Public ReadOnly Property Key As String
        Get
            Return Text.ToLowerInvariant()
        End Get
    End Property
    Public Overrides Function ToString() As String
        Return Text
    End Function
End Class

''' <summary>Column types of one MariaDB database, read from information_schema.</summary>
Public Class SchemaInfo
    Public ReadOnly Tables As New Dictionary(Of String, List(Of KeyValuePair(Of String, String)))(StringComparer.OrdinalIgnoreCase)
    Public Function ColumnType(table As String, column As String) As String
        Dim cols As List(Of KeyValuePair(Of String, String)) = Nothing
        If Not Tables.TryGetValue(table, cols) Then Return Nothing
        For Each c In cols
            If String.Equals(c.Key, column, StringComparison.OrdinalIgnoreCase) Then Return c.Value
        Next
        Return Nothing
    End Function
End Class

Public Class Translator
    Public DateFormat As String = "mdy"
    Public Schema As SchemaInfo

    ' MariaDB reserved words that T-SQL lets the program use as plain names (ConfigNfe.Mod).
    Private Shared ReadOnly Reserved As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "MOD", "DIV", "XOR", "REGEXP", "RLIKE", "LIMIT", "INTERVAL", "SEPARATOR", "RANGE", "USAGE", "LEAVE", "LOOP", "ROWS"}
    ' Built-in functions: MariaDB wants no space between these and "(".
    Private Shared ReadOnly Functions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "COUNT", "SUM", "MAX", "MIN", "AVG", "CAST", "IFNULL", "NOW", "CHAR_LENGTH", "LOCATE", "SUBSTRING", "CONCAT",
        "LAST_INSERT_ID", "DATE_FORMAT", "STR_TO_DATE", "TRIM", "LTRIM", "RTRIM", "UPPER", "LOWER", "REPLACE", "YEAR",
        "MONTH", "DAY", "ROUND", "ABS", "COALESCE", "NULLIF", "UTC_TIMESTAMP", "UUID", "LENGTH", "LEFT", "RIGHT"}
    Private Shared ReadOnly Starters As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "INSERT", "UPDATE", "DELETE", "ALTER", "CREATE", "DROP", "SET", "DECLARE", "EXEC", "EXECUTE",
        "BACKUP", "RESTORE", "USE", "TRUNCATE", "PRINT"}
    Private Shared ReadOnly DateRx As New Regex(
        "^\s*(\d{1,4})[/.-](\d{1,2})[/.-](\d{1,4})(?:[ T]+(\d{1,2}):(\d{2})(?::(\d{2})(?:[.:](\d{1,3}))?)?\s*([AaPp][Mm])?)?\s*$")
    Private Shared ReadOnly NumRx As New Regex("\G(0x[0-9A-Fa-f]*|\d*\.?\d+(?:[eE][+-]?\d+)?\.?)")

    ' ---------------------------------------------------------------- tokens and statements

    Public Shared Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0, sp = False
        While i < sql.Length
            Dim c = sql(i)
            Dim nx = If(i + 1 < sql.Length, sql(i + 1), ChrW(0))
            If Char.IsWhiteSpace(c) Then
                sp = True : i += 1 : Continue While
            End If
            If c = "-"c AndAlso nx = "-"c Then
                Dim e = sql.IndexOf(ChrW(10), i)
                i = If(e < 0, sql.Length, e) : sp = True : Continue While
            End If
            If c = "/"c AndAlso nx = "*"c Then
                Dim e = sql.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, sql.Length, e + 2) : sp = True : Continue While
            End If
            Dim start = i
            If c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso nx = "'"c) Then
                If c <> "'"c Then i += 1
                i += 1
                Dim sb As New StringBuilder
                Do
                    If i >= sql.Length Then Throw New SqlFault(105, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.", 15)
                    If sql(i) = "'"c Then
                        If i + 1 < sql.Length AndAlso sql(i + 1) = "'"c Then
                            sb.Append("'"c) : i += 2 : Continue Do
                        End If
                        i += 1 : Exit Do
                    End If
                    sb.Append(sql(i)) : i += 1
                Loop
                r.Add(New Tok(TK.Str, sb.ToString(), sp))
            ElseIf c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, """"c)
                Dim sb As New StringBuilder
                i += 1
                Do
                    If i >= sql.Length Then Throw New SqlFault(105, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.", 15)
                    If sql(i) = close Then
                        If i + 1 < sql.Length AndAlso sql(i + 1) = close Then
                            sb.Append(close) : i += 2 : Continue Do
                        End If
                        i += 1 : Exit Do
                    End If
                    sb.Append(sql(i)) : i += 1
                Loop
                r.Add(New Tok(TK.Name, sb.ToString(), sp))
            ElseIf c = "@"c Then
                i += 1
                If i < sql.Length AndAlso sql(i) = "@"c Then i += 1
                While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c)
                    i += 1
                End While
                r.Add(New Tok(TK.Var, sql.Substring(start, i - start), sp))
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c Then
                i += 1
                While i < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i)) OrElse sql(i) = "_"c OrElse sql(i) = "#"c OrElse sql(i) = "$"c OrElse sql(i) = "@"c)
                    i += 1
                End While
                Dim w = sql.Substring(start, i - start)
                If w.StartsWith("#") Then Throw New SqlFault(102, "Incorrect syntax near '" & w & "'.", 15)
                r.Add(New Tok(TK.Word, w, sp))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(nx)) Then
                Dim m = NumRx.Match(sql, i)
                i += m.Length
                r.Add(New Tok(TK.Num, m.Value, sp))
            Else
                Dim two = If(i + 1 < sql.Length, sql.Substring(i, 2), "")
                If {"<=", ">=", "<>", "!=", "!<", "!>"}.Contains(two) Then
                    i += 2
                    r.Add(New Tok(TK.Op, two, sp))
                Else
                    If c = "#"c Then Throw New SqlFault(102, "Incorrect syntax near '#'.", 15)
                    i += 1
                    r.Add(New Tok(TK.Op, c.ToString(), sp))
                End If
            End If
            sp = False
        End While
        Return r
    End Function

    ''' <summary>Splits a batch into statements: at ";" and where a new statement keyword starts, as T-SQL does.</summary>
    Public Shared Function SplitStatements(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim all As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0
        For i = 0 To toks.Count - 1
            Dim t = toks(i)
            If depth = 0 AndAlso t.IsOp(";") Then
                If cur.Count > 0 Then all.Add(cur)
                cur = New List(Of Tok)
                Continue For
            End If
            If depth = 0 AndAlso cur.Count > 0 AndAlso StartsStatement(cur, t, If(i + 1 < toks.Count, toks(i + 1), Nothing)) Then
                all.Add(cur)
                cur = New List(Of Tok)
            End If
            If t.IsOp("(") Then depth += 1
            If t.IsOp(")") Then depth -= 1
            cur.Add(t)
        Next
        If cur.Count > 0 Then all.Add(cur)
        Return all
    End Function

    Private Shared Function StartsStatement(cur As List(Of Tok), t As Tok, nxt As Tok) As Boolean
        If t.Kind <> TK.Word OrElse Not Starters.Contains(t.Text) Then Return False
        Dim first = cur(0), prev = cur(cur.Count - 1)
        If prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT", "ON", "DELETE", "UPDATE", "AS") Then Return False
        Select Case t.Text.ToUpperInvariant()
            Case "SELECT"
                If first.IsWord("INSERT") AndAlso Not cur.Any(Function(x) x.IsWord("VALUES")) Then Return False
                If first.IsWord("CREATE", "ALTER") AndAlso Not cur.Any(Function(x) x.IsWord("TABLE")) Then Return False
            Case "SET"
                If first.IsWord("UPDATE") AndAlso Not cur.Skip(1).Any(Function(x) x.IsWord("SET")) Then Return False
            Case "ALTER", "CREATE", "DROP"
                Return nxt IsNot Nothing AndAlso nxt.IsWord("TABLE", "DATABASE", "VIEW", "PROCEDURE", "PROC", "FUNCTION",
                                                            "TRIGGER", "INDEX", "UNIQUE", "CLUSTERED", "NONCLUSTERED", "USER", "LOGIN")
            Case "EXEC", "EXECUTE"
                If first.IsWord("INSERT") Then Return False
        End Select
        Return True
    End Function

    ' ---------------------------------------------------------------- statements

    ''' <summary>MariaDB text for one DML/DDL statement.</summary>
    Public Function Translate(stmt As List(Of Tok), Optional params As List(Of Param) = Nothing) As String
        Dim t As New List(Of Tok)(stmt)
        DropSchemaNames(t)
        Parameters(t, params)
        If t.Count > 1 AndAlso t(0).IsWord("CREATE") AndAlso t(1).IsWord("TABLE") Then Return CreateTable(t)
        If t.Count > 1 AndAlso t(0).IsWord("ALTER") AndAlso t(1).IsWord("TABLE") Then Return AlterTable(t)
        If t(0).IsWord("INSERT") AndAlso t.Count > 1 AndAlso Not t(1).IsWord("INTO") Then t.Insert(1, New Tok(TK.Word, "INTO"))
        If t(0).IsWord("DELETE") AndAlso t.Count > 2 AndAlso Not t(1).IsWord("FROM") AndAlso Not t(2).IsWord("FROM") Then t.Insert(1, New Tok(TK.Word, "FROM"))
        Literals(t)
        RenameFunctions(t)
        ConvertCasts(t)
        Catalogs(t)
        TopToLimit(t)
        Concatenation(t)
        UpdateFrom(t)
        Return Render(t)
    End Function

    ' @name -> the parameter's value as a literal (strings then meet the same conversions as the program's literals).
    Private Shared Sub Parameters(t As List(Of Tok), params As List(Of Param))
        For i = 0 To t.Count - 1
            Dim x = t(i)
            If x.Kind <> TK.Var OrElse x.Text.StartsWith("@@") Then Continue For
            Dim p = If(params Is Nothing, Nothing, params.FirstOrDefault(Function(y) String.Equals(y.Name, x.Text, StringComparison.OrdinalIgnoreCase)))
            If p Is Nothing Then Throw New SqlFault(137, "Must declare the scalar variable """ & x.Text & """.", 15)
            Dim v = p.Value
            Dim inv = CultureInfo.InvariantCulture
            If v Is Nothing OrElse IsDBNull(v) Then
                t(i) = New Tok(TK.Raw, "NULL", x.Space)
            ElseIf TypeOf v Is String Then
                t(i) = New Tok(TK.Str, CStr(v), x.Space)
            ElseIf TypeOf v Is Boolean Then
                t(i) = New Tok(TK.Num, If(CBool(v), "1", "0"), x.Space)
            ElseIf TypeOf v Is DateTime Then
                t(i) = New Tok(TK.Raw, "'" & CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", inv) & "'", x.Space)
            ElseIf TypeOf v Is Byte() Then
                t(i) = New Tok(TK.Raw, "X'" & BitConverter.ToString(CType(v, Byte())).Replace("-", "") & "'", x.Space)
            ElseIf TypeOf v Is Double OrElse TypeOf v Is Single Then
                t(i) = New Tok(TK.Num, System.Convert.ToDouble(v).ToString("R", inv), x.Space)
            Else
                t(i) = New Tok(TK.Num, System.Convert.ToString(v, inv), x.Space)
            End If
        Next
    End Sub

    Public Shared Function Render(t As List(Of Tok)) As String
        Dim sb As New StringBuilder
        For i = 0 To t.Count - 1
            Dim x = t(i)
            Dim nextIsParen = i + 1 < t.Count AndAlso t(i + 1).IsOp("(")
            If sb.Length > 0 AndAlso x.Space AndAlso Not (x.IsOp("(") AndAlso i > 0 AndAlso t(i - 1).Kind = TK.Word AndAlso Functions.Contains(t(i - 1).Text)) Then sb.Append(" "c)
            Select Case x.Kind
                Case TK.Name
                    sb.Append("`").Append(x.Text.Replace("`", "``")).Append("`")
                Case TK.Str
                    sb.Append("'").Append(x.Text.Replace("'", "''")).Append("'")
                Case TK.Word
                    If Reserved.Contains(x.Text) AndAlso Not nextIsParen Then
                        sb.Append("`").Append(x.Text).Append("`")
                    Else
                        sb.Append(x.Text)
                    End If
                Case Else
                    sb.Append(x.Text)
            End Select
        Next
        Return sb.ToString()
    End Function

    ' [dbo].[Tabela] and db.dbo.Tabela: MariaDB has no schemas inside a database.
    Private Shared Sub DropSchemaNames(t As List(Of Tok))
        For i = t.Count - 2 To 0 Step -1
            If t(i).IsName AndAlso t(i).Key = "dbo" AndAlso t(i + 1).IsOp(".") Then
                Dim sp = t(i).Space
                t.RemoveRange(i, 2)
                If i < t.Count Then t(i).Space = sp
                If i > 0 AndAlso t(i - 1).IsOp(".") Then t(i).Space = False
            ElseIf t(i).IsOp(".") AndAlso t(i + 1).IsOp(".") Then
                t.RemoveAt(i + 1)    ' db..table
            End If
        Next
    End Sub

    Private Shared Sub RenameFunctions(t As List(Of Tok))
        For i = t.Count - 1 To 0 Step -1
            Dim x = t(i)
            Dim call_ = i + 1 < t.Count AndAlso t(i + 1).IsOp("(")
            If x.Kind = TK.Var AndAlso x.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) Then
                t(i) = New Tok(TK.Raw, "LAST_INSERT_ID()", x.Space)
            ElseIf x.Kind = TK.Word AndAlso call_ Then
                Select Case x.Text.ToUpperInvariant()
                    Case "ISNULL" : x.Text = "IFNULL"
                    Case "GETDATE" : x.Text = "NOW"
                    Case "GETUTCDATE" : x.Text = "UTC_TIMESTAMP"
                    Case "SCOPE_IDENTITY" : x.Text = "LAST_INSERT_ID"
                    Case "LEN" : x.Text = "CHAR_LENGTH"
                    Case "DATALENGTH" : x.Text = "LENGTH"
                    Case "CHARINDEX" : x.Text = "LOCATE"
                    Case "NEWID" : x.Text = "UUID"
                End Select
            End If
        Next
    End Sub

    ''' <summary>Index of the ")" closing the "(" at index open.</summary>
    Private Shared Function Closing(t As List(Of Tok), open As Integer) As Integer
        Dim d = 0
        For i = open To t.Count - 1
            If t(i).IsOp("(") Then d += 1
            If t(i).IsOp(")") Then
                d -= 1
                If d = 0 Then Return i
            End If
        Next
        Throw New SqlFault(102, "Incorrect syntax near '('.", 15)
    End Function

    ''' <summary>Top-level comma-separated parts of t(from..to) (exclusive bounds not included).</summary>
    Private Shared Function Parts(t As List(Of Tok), from As Integer, [to] As Integer) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok)) From {New List(Of Tok)}
        Dim d = 0
        For i = from To [to]
            If t(i).IsOp("(") Then d += 1
            If t(i).IsOp(")") Then d -= 1
            If d = 0 AndAlso t(i).IsOp(",") Then
                r.Add(New List(Of Tok))
            Else
                r(r.Count - 1).Add(t(i))
            End If
        Next
        Return r
    End Function

    ' CONVERT(type, expr[, style]) and CAST(expr AS type).
    Private Shared Sub ConvertCasts(t As List(Of Tok))
        For i = t.Count - 2 To 0 Step -1
            If Not t(i + 1).IsOp("(") Then Continue For
            If t(i).IsWord("CONVERT") Then
                Dim e = Closing(t, i + 1)
                Dim args = Parts(t, i + 2, e - 1)
                If args.Count < 2 Then Throw New SqlFault(174, "The convert function requires 2 argument(s).", 15)
                Dim target = CastType(args(0))
                Dim expr = Render(args(1))
                Dim style = If(args.Count > 2, Render(args(2)).Trim(), "")
                Dim text As String
                Dim fmt = StyleFormat(style)
                If fmt IsNot Nothing AndAlso target.StartsWith("CHAR") Then
                    text = "DATE_FORMAT(" & expr & ", '" & fmt & "')"
                ElseIf fmt IsNot Nothing AndAlso target.StartsWith("DATE") Then
                    text = "STR_TO_DATE(" & expr & ", '" & fmt & "')"
                Else
                    text = "CAST(" & expr & " AS " & target & ")"
                End If
                Dim sp = t(i).Space
                t.RemoveRange(i, e - i + 1)
                t.Insert(i, New Tok(TK.Raw, text, sp))
            ElseIf t(i).IsWord("CAST") Then
                Dim e = Closing(t, i + 1)
                Dim asAt = -1, d = 0
                For j = i + 1 To e
                    If t(j).IsOp("(") Then d += 1
                    If t(j).IsOp(")") Then d -= 1
                    If d = 1 AndAlso t(j).IsWord("AS") Then asAt = j
                Next
                If asAt < 0 Then Continue For
                Dim target = CastType(t.GetRange(asAt + 1, e - asAt - 1))
                t.RemoveRange(asAt + 1, e - asAt - 1)
                t.Insert(asAt + 1, New Tok(TK.Raw, target))
            End If
        Next
    End Sub

    Private Shared Function StyleFormat(style As String) As String
        Select Case style
            Case "103" : Return "%d/%m/%Y"
            Case "101" : Return "%m/%d/%Y"
            Case "112" : Return "%Y%m%d"
            Case "108" : Return "%H:%i:%s"
            Case "120" : Return "%Y-%m-%d %H:%i:%s"
            Case Else : Return Nothing
        End Select
    End Function

    ''' <summary>T-SQL type tokens ("varchar ( 10 )") as name and arguments.</summary>
    Private Shared Sub ReadType(tt As List(Of Tok), ByRef name As String, ByRef args As List(Of String))
        name = tt(0).Text.ToLowerInvariant()
        args = New List(Of String)
        Dim p = tt.FindIndex(Function(x) x.IsOp("("))
        If p >= 0 Then
            For j = p + 1 To tt.Count - 1
                If tt(j).IsOp(")") Then Exit For
                If Not tt(j).IsOp(",") Then args.Add(tt(j).Text.ToLowerInvariant())
            Next
        End If
    End Sub

    Private Shared Function Arg(args As List(Of String), n As Integer, dflt As String) As String
        Return If(args.Count > n, args(n), dflt)
    End Function

    ''' <summary>MariaDB column type for a T-SQL column type.</summary>
    Public Shared Function ColumnType(tt As List(Of Tok)) As String
        Dim name As String = Nothing, args As List(Of String) = Nothing
        ReadType(tt, name, args)
        Select Case name
            Case "int", "integer" : Return "INT"
            Case "bigint" : Return "BIGINT"
            Case "smallint" : Return "SMALLINT"
            Case "tinyint" : Return "TINYINT UNSIGNED"
            Case "bit" : Return "TINYINT(1)"
            Case "decimal", "numeric", "dec" : Return "DECIMAL(" & Arg(args, 0, "18") & "," & Arg(args, 1, "0") & ")"
            Case "money" : Return "DECIMAL(19,4)"
            Case "smallmoney" : Return "DECIMAL(10,4)"
            Case "float" : Return "DOUBLE"
            Case "real" : Return "FLOAT"
            Case "datetime", "smalldatetime", "datetime2" : Return "DATETIME"
            Case "date" : Return "DATE"
            Case "time" : Return "TIME"
            Case "char", "nchar" : Return "CHAR(" & Arg(args, 0, "1") & ")"
            Case "varchar", "nvarchar"
                Return If(Arg(args, 0, "1") = "max", "LONGTEXT", "VARCHAR(" & Arg(args, 0, "1") & ")")
            Case "text", "ntext", "xml" : Return "LONGTEXT"
            Case "binary" : Return "BINARY(" & Arg(args, 0, "1") & ")"
            Case "varbinary"
                Return If(Arg(args, 0, "1") = "max", "LONGBLOB", "VARBINARY(" & Arg(args, 0, "1") & ")")
            Case "image" : Return "LONGBLOB"
            Case "uniqueidentifier" : Return "CHAR(36)"
            Case Else : Throw New SqlFault(2715, "Column, parameter, or variable #1: Cannot find data type " & tt(0).Text & ".")
        End Select
    End Function

    ''' <summary>MariaDB CAST target for a T-SQL type.</summary>
    Public Shared Function CastType(tt As List(Of Tok)) As String
        Dim name As String = Nothing, args As List(Of String) = Nothing
        ReadType(tt, name, args)
        Select Case name
            Case "int", "integer", "bigint", "smallint", "tinyint", "bit" : Return "SIGNED"
            Case "decimal", "numeric", "dec" : Return "DECIMAL(" & Arg(args, 0, "18") & "," & Arg(args, 1, "0") & ")"
            Case "money", "smallmoney" : Return "DECIMAL(19,4)"
            Case "float", "real" : Return "DOUBLE"
            Case "datetime", "smalldatetime", "datetime2" : Return "DATETIME"
            Case "date" : Return "DATE"
            Case "time" : Return "TIME"
            Case "char", "nchar", "varchar", "nvarchar"
                Dim n = Arg(args, 0, "30")
                Return If(n = "max", "CHAR", "CHAR(" & n & ")")
            Case "text", "ntext", "xml" : Return "CHAR"
            Case "binary", "varbinary", "image" : Return "BINARY"
            Case Else : Throw New SqlFault(243, "Type " & tt(0).Text & " is not a defined system type.")
        End Select
    End Function

    ' INFORMATION_SCHEMA.TABLES/COLUMNS of the current database (with the names as created) and sysdatabases.
    Private Shared Sub Catalogs(t As List(Of Tok))
        For i = t.Count - 1 To 0 Step -1
            Dim text As String = Nothing, alias_ As String = Nothing, n = 1
            If i + 2 < t.Count AndAlso t(i).IsName AndAlso t(i).Key = "information_schema" AndAlso t(i + 1).IsOp(".") Then
                n = 3
                alias_ = t(i + 2).Text
                Select Case t(i + 2).Key
                    Case "tables"
                        text = "(SELECT TABLE_SCHEMA AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, " &
                               "COALESCE(NULLIF(TABLE_COMMENT, ''), TABLE_NAME) AS TABLE_NAME, TABLE_TYPE " &
                               "FROM information_schema.TABLES WHERE TABLE_SCHEMA = DATABASE())"
                    Case "columns"
                        text = "(SELECT c.TABLE_SCHEMA AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, " &
                               "COALESCE(NULLIF(tb.TABLE_COMMENT, ''), c.TABLE_NAME) AS TABLE_NAME, c.COLUMN_NAME, c.ORDINAL_POSITION, " &
                               "c.COLUMN_DEFAULT, c.IS_NULLABLE, IF(c.COLUMN_TYPE = 'tinyint(1)', 'bit', c.DATA_TYPE) AS DATA_TYPE, " &
                               "c.CHARACTER_MAXIMUM_LENGTH, c.NUMERIC_PRECISION, c.NUMERIC_SCALE " &
                               "FROM information_schema.COLUMNS c JOIN information_schema.TABLES tb " &
                               "ON tb.TABLE_SCHEMA = c.TABLE_SCHEMA AND tb.TABLE_NAME = c.TABLE_NAME WHERE c.TABLE_SCHEMA = DATABASE())"
                End Select
            ElseIf t(i).IsName AndAlso t(i).Key = "sysdatabases" OrElse
                   (i + 2 < t.Count AndAlso t(i).IsName AndAlso t(i).Key = "sys" AndAlso t(i + 1).IsOp(".") AndAlso t(i + 2).Key = "databases") Then
                n = If(t(i).Key = "sys", 3, 1)
                alias_ = t(i + n - 1).Text
                text = "(SELECT SCHEMA_NAME AS name, 0 AS dbid, 'sa' AS sid, 0 AS mode, 0 AS status, NULL AS crdate, " &
                       "'' AS filename, 110 AS cmptlevel FROM information_schema.SCHEMATA " &
                       "WHERE SCHEMA_NAME NOT IN ('mysql', 'information_schema', 'performance_schema', 'sys'))"
                If i >= 2 AndAlso t(i - 1).IsOp(".") AndAlso t(i - 2).IsName Then
                    i -= 2 : n += 2          ' master.sysdatabases
                End If
            End If
            If text Is Nothing Then Continue For
            Dim hasAlias = i + n < t.Count AndAlso (t(i + n).IsWord("AS") OrElse t(i + n).Kind = TK.Name OrElse
                (t(i + n).Kind = TK.Word AndAlso Not t(i + n).IsWord("WHERE", "ORDER", "GROUP", "JOIN", "LEFT", "RIGHT", "INNER",
                                                                    "OUTER", "CROSS", "ON", "UNION", "HAVING", "FULL")))
            Dim sp = t(i).Space
            t.RemoveRange(i, n)
            t.Insert(i, New Tok(TK.Raw, text & If(hasAlias, "", " AS `" & alias_ & "`"), sp))
        Next
    End Sub

    ' SELECT TOP n ... -> SELECT ... LIMIT n (at the end of the enclosing query).
    Private Shared Sub TopToLimit(t As List(Of Tok))
        For i = t.Count - 2 To 1 Step -1
            If Not t(i).IsWord("TOP") OrElse Not t(i - 1).IsWord("SELECT", "DISTINCT", "UPDATE", "DELETE", "ALL") Then Continue For
            Dim n As String, last As Integer
            If t(i + 1).IsOp("(") Then
                Dim e = Closing(t, i + 1)
                n = Render(t.GetRange(i + 2, e - i - 2))
                last = e
            Else
                n = t(i + 1).Text
                last = i + 1
            End If
            If last + 1 < t.Count AndAlso t(last + 1).IsWord("PERCENT") Then Throw New SqlFault(102, "TOP PERCENT is not supported.", 15)
            ' end of the query this TOP belongs to: the ")" closing its parenthesis, or the statement end
            Dim d = 0, endAt = t.Count
            For j = i To t.Count - 1
                If t(j).IsOp("(") Then d += 1
                If t(j).IsOp(")") Then
                    d -= 1
                    If d < 0 Then endAt = j : Exit For
                End If
            Next
            t.Insert(endAt, New Tok(TK.Raw, "LIMIT " & n))
            t.RemoveRange(i, last - i + 1)
        Next
    End Sub

    ' 'a' + b on strings -> CONCAT('a', b) where an operand is a string literal or a text column.
    Private Sub Concatenation(t As List(Of Tok))
        Dim i = 0
        While i < t.Count
            If Not t(i).IsOp("+") Then i += 1 : Continue While
            ' operand boundaries at this paren level
            Dim s = OperandStart(t, i - 1), e = OperandEnd(t, i + 1)
            Dim ops As New List(Of List(Of Tok)) From {t.GetRange(s, i - s)}
            Dim j = i
            While j < t.Count AndAlso t(j).IsOp("+")
                e = OperandEnd(t, j + 1)
                ops.Add(t.GetRange(j + 1, e - j))
                j = e + 1
            End While
            ' T-SQL concatenates only when no operand is a number (a number makes + an addition)
            If ops.Any(Function(o) OperandClass(t, o) = "text") AndAlso Not ops.Any(Function(o) OperandClass(t, o) = "num") Then
                Dim text = "CONCAT(" & String.Join(", ", ops.Select(Function(o) Render(o))) & ")"
                Dim sp = t(s).Space
                t.RemoveRange(s, j - s)
                t.Insert(s, New Tok(TK.Raw, text, sp))
                i = s + 1
            Else
                i = j
            End If
        End While
    End Sub

    Private Shared Function OperandStart(t As List(Of Tok), i As Integer) As Integer
        If t(i).IsOp(")") Then
            Dim d = 0
            For j = i To 0 Step -1
                If t(j).IsOp(")") Then d += 1
                If t(j).IsOp("(") Then d -= 1
                If d = 0 Then Return If(j > 0 AndAlso t(j - 1).Kind = TK.Word AndAlso Not IsKeyword(t(j - 1)), j - 1, j)
            Next
        End If
        If i >= 2 AndAlso t(i - 1).IsOp(".") Then Return i - 2
        Return i
    End Function

    Private Shared Function OperandEnd(t As List(Of Tok), i As Integer) As Integer
        If i >= t.Count Then Throw New SqlFault(102, "Incorrect syntax near '+'.", 15)
        If i + 1 < t.Count AndAlso t(i + 1).IsOp("(") AndAlso t(i).Kind = TK.Word Then Return Closing(t, i + 1)
        If t(i).IsOp("(") Then Return Closing(t, i)
        If i + 2 < t.Count AndAlso t(i + 1).IsOp(".") Then Return i + 2
        Return i
    End Function

    Private Shared Function IsKeyword(x As Tok) As Boolean
        Return x.IsWord("SELECT", "WHERE", "AND", "OR", "NOT", "ON", "SET", "VALUES", "IN", "WHEN", "THEN", "ELSE", "BY", "AS", "CASE", "RETURN", "LIKE")
    End Function

    ''' <summary>"text", "num" or Nothing (unknown) for one operand of +.</summary>
    Private Function OperandClass(t As List(Of Tok), o As List(Of Tok)) As String
        If o.Count = 1 AndAlso o(0).Kind = TK.Str Then Return "text"
        If o.Count = 1 AndAlso o(0).Kind = TK.Num Then Return "num"
        If o.Count = 0 OrElse Not o(o.Count - 1).IsName Then Return Nothing
        If o.Count <> 1 AndAlso Not (o.Count = 3 AndAlso o(1).IsOp(".")) Then Return Nothing
        Dim ty = TypeOfColumn(t, If(o.Count = 3, o(0).Text, Nothing), o(o.Count - 1).Text)
        If ty Is Nothing Then Return Nothing
        Return If(TypeClass(ty) = "text", "text", "num")
    End Function

    ' UPDATE t SET ... FROM t JOIN u ON ... WHERE ...  ->  UPDATE t JOIN u ON ... SET t.... WHERE ...
    Private Shared Sub UpdateFrom(t As List(Of Tok))
        If Not t(0).IsWord("UPDATE") Then Return
        Dim setAt = -1, fromAt = -1, whereAt = -1, d = 0
        For i = 1 To t.Count - 1
            If t(i).IsOp("(") Then d += 1
            If t(i).IsOp(")") Then d -= 1
            If d <> 0 Then Continue For
            If setAt < 0 AndAlso t(i).IsWord("SET") Then setAt = i
            If setAt > 0 AndAlso fromAt < 0 AndAlso t(i).IsWord("FROM") Then fromAt = i
            If fromAt > 0 AndAlso whereAt < 0 AndAlso t(i).IsWord("WHERE") Then whereAt = i
        Next
        If fromAt < 0 Then Return
        If whereAt < 0 Then whereAt = t.Count
        Dim target = t.GetRange(1, setAt - 1)
        Dim targetName = target(target.Count - 1).Text
        Dim sources = t.GetRange(fromAt + 1, whereAt - fromAt - 1)
        Dim assigns = Parts(t, setAt + 1, fromAt - 1)
        Dim r As New List(Of Tok) From {t(0)}
        If Not sources.Any(Function(x) x.IsName AndAlso String.Equals(x.Text, targetName, StringComparison.OrdinalIgnoreCase)) Then
            r.AddRange(target)
            r.Add(New Tok(TK.Op, ",", False))
        End If
        r.AddRange(sources)
        r.Add(New Tok(TK.Word, "SET"))
        For a = 0 To assigns.Count - 1
            Dim asg = assigns(a)
            If a > 0 Then r.Add(New Tok(TK.Op, ",", False))
            If asg.Count > 1 AndAlso asg(0).IsName AndAlso asg(1).IsOp("=") Then
                r.Add(New Tok(TK.Raw, "`" & targetName & "`."))
                asg(0) = New Tok(asg(0).Kind, asg(0).Text, False)
            End If
            r.AddRange(asg)
        Next
        r.AddRange(t.GetRange(whereAt, t.Count - whereAt))
        t.Clear()
        t.AddRange(r)
    End Sub

    ' ---------------------------------------------------------------- literals and column types

    ''' <summary>"date", "bit", "int", "num" or "text" for a MariaDB COLUMN_TYPE.</summary>
    Public Shared Function TypeClass(columnType As String) As String
        Dim ct = columnType.ToLowerInvariant()
        If ct.StartsWith("tinyint(1)") Then Return "bit"
        If ct.Contains("int") Then Return "int"
        If ct.StartsWith("decimal") OrElse ct.StartsWith("double") OrElse ct.StartsWith("float") Then Return "num"
        If ct.StartsWith("date") OrElse ct.StartsWith("timestamp") Then Return "date"
        Return "text"
    End Function

    ''' <summary>Tables of the current database named in the statement.</summary>
    Private Function TablesIn(t As List(Of Tok)) As List(Of String)
        Dim r As New List(Of String)
        If Schema Is Nothing Then Return r
        For Each x In t
            If x.IsName AndAlso Schema.Tables.ContainsKey(x.Text) AndAlso Not r.Contains(x.Key) Then r.Add(x.Key)
        Next
        Return r
    End Function

    Private Function TypeOfColumn(t As List(Of Tok), qualifier As String, column As String) As String
        If Schema Is Nothing Then Return Nothing
        If qualifier IsNot Nothing Then
            Dim ty = Schema.ColumnType(qualifier, column)
            If ty IsNot Nothing Then Return ty
        End If
        For Each tb In TablesIn(t)
            Dim ty = Schema.ColumnType(tb, column)
            If ty IsNot Nothing Then Return ty
        Next
        Return Nothing
    End Function

    ''' <summary>The column a literal at index i is compared with, assigned to or inserted into (Nothing: none).</summary>
    Private Function ColumnAt(t As List(Of Tok), i As Integer, inserts As Dictionary(Of Integer, String), ByRef qualifier As String) As String
        qualifier = Nothing
        Dim c As String = Nothing
        If inserts.TryGetValue(i, c) Then Return c
        Dim cmp = {"=", "<", ">", "<=", ">=", "<>", "!=", "!<", "!>"}
        Dim p = i - 1
        If p >= 2 AndAlso t(p).IsWord("AND") AndAlso t(p - 1).Kind = TK.Str AndAlso t(p - 2).IsWord("BETWEEN") Then p -= 2
        If p >= 1 AndAlso (t(p).IsOp(cmp) OrElse t(p).IsWord("BETWEEN", "LIKE")) AndAlso t(p - 1).IsName Then
            If p >= 3 AndAlso t(p - 2).IsOp(".") Then qualifier = t(p - 3).Text
            Return t(p - 1).Text
        End If
        ' col IN ('a', 'b')
        Dim q = i - 1
        While q >= 0 AndAlso (t(q).IsOp(",") OrElse t(q).Kind = TK.Str OrElse t(q).Kind = TK.Num)
            q -= 1
        End While
        If q >= 2 AndAlso t(q).IsOp("(") AndAlso t(q - 1).IsWord("IN") AndAlso t(q - 2).IsName Then Return t(q - 2).Text
        ' 'literal' = col
        If i + 2 < t.Count AndAlso t(i + 1).IsOp(cmp) AndAlso t(i + 2).IsName Then
            If i + 4 < t.Count AndAlso t(i + 3).IsOp(".") Then
                qualifier = t(i + 2).Text
                Return t(i + 4).Text
            End If
            Return t(i + 2).Text
        End If
        Return Nothing
    End Function

    ''' <summary>Literal index -> column for INSERT INTO t [(cols)] VALUES (...), (...).</summary>
    Private Function InsertColumns(t As List(Of Tok)) As Dictionary(Of Integer, String)
        Dim r As New Dictionary(Of Integer, String)
        If t.Count < 4 OrElse Not t(0).IsWord("INSERT") Then Return r
        Dim tableAt = 2
        While tableAt + 2 < t.Count AndAlso t(tableAt + 1).IsOp(".")
            tableAt += 2
        End While
        Dim cols As New List(Of String)
        Dim k = tableAt + 1
        If k < t.Count AndAlso t(k).IsOp("(") Then
            Dim e = Closing(t, k)
            cols = Parts(t, k + 1, e - 1).Select(Function(p) p(p.Count - 1).Text).ToList()
            k = e + 1
        ElseIf Schema IsNot Nothing AndAlso Schema.Tables.ContainsKey(t(tableAt).Text) Then
            cols = Schema.Tables(t(tableAt).Text).Select(Function(c) c.Key).Where(Function(c) c IsNot Nothing).ToList()
        End If
        If k >= t.Count OrElse Not t(k).IsWord("VALUES") Then Return r
        k += 1
        While k < t.Count AndAlso t(k).IsOp("(")
            Dim e = Closing(t, k)
            Dim n = 0, d = 0
            For j = k + 1 To e - 1
                If t(j).IsOp("(") Then d += 1
                If t(j).IsOp(")") Then d -= 1
                If d = 0 AndAlso t(j).IsOp(",") Then
                    n += 1
                ElseIf d = 0 AndAlso t(j).Kind = TK.Str AndAlso n < cols.Count Then
                    r(j) = cols(n)
                End If
            Next
            k = e + 1
            If k < t.Count AndAlso t(k).IsOp(",") Then k += 1
        End While
        Return r
    End Function

    ' Literals read as the column they meet: dates with DATEFORMAT, 'True'/'False' as 1/0, '' as SQL Server converts it.
    Private Sub Literals(t As List(Of Tok))
        Dim inserts = InsertColumns(t)
        For i = 0 To t.Count - 1
            Dim x = t(i)
            If x.Kind <> TK.Str Then Continue For
            Dim v = x.Text
            Dim isDate = DateRx.IsMatch(v)
            Dim isBool = v.Equals("true", StringComparison.OrdinalIgnoreCase) OrElse v.Equals("false", StringComparison.OrdinalIgnoreCase)
            If Not (isDate OrElse isBool OrElse v = "") Then Continue For
            Dim qualifier As String = Nothing
            Dim col = ColumnAt(t, i, inserts, qualifier)
            Dim ty = If(col Is Nothing, Nothing, TypeOfColumn(t, qualifier, col))
            Dim cls = If(ty Is Nothing, Nothing, TypeClass(ty))
            If isDate AndAlso (cls Is Nothing OrElse cls = "date") Then
                If col IsNot Nothing OrElse t.Any(Function(y) y.IsWord("CAST", "CONVERT")) OrElse cls = "date" Then x.Text = IsoDate(v)
            ElseIf isBool AndAlso col IsNot Nothing AndAlso (cls Is Nothing OrElse cls = "bit" OrElse cls = "int" OrElse cls = "num") Then
                t(i) = New Tok(TK.Num, If(v.Equals("true", StringComparison.OrdinalIgnoreCase), "1", "0"), x.Space)
            ElseIf v = "" AndAlso cls = "date" Then
                x.Text = "1900-01-01 00:00:00"
            ElseIf v = "" AndAlso (cls = "bit" OrElse cls = "int") Then
                t(i) = New Tok(TK.Num, "0", x.Space)
            End If
        Next
    End Sub

    ''' <summary>A date string read with the session's DATEFORMAT, written as MariaDB reads it.</summary>
    Public Function IsoDate(v As String) As String
        Dim m = DateRx.Match(v)
        Dim a = m.Groups(1).Value, b = m.Groups(2).Value, c = m.Groups(3).Value
        Dim y, mo, d As String
        If a.Length > 2 Then
            y = a : mo = b : d = c
        Else
            Select Case DateFormat
                Case "mdy" : mo = a : d = b : y = c
                Case "ymd" : y = a : mo = b : d = c
                Case "ydm" : y = a : d = b : mo = c
                Case "myd" : mo = a : y = b : d = c
                Case "dym" : d = a : y = b : mo = c
                Case Else : d = a : mo = b : y = c
            End Select
        End If
        Dim yi = CInt(y)
        If y.Length <= 2 Then yi += If(yi < 50, 2000, 1900)
        Dim h = If(m.Groups(4).Success, CInt(m.Groups(4).Value), 0)
        If m.Groups(8).Success Then
            If m.Groups(8).Value.ToUpperInvariant() = "PM" AndAlso h < 12 Then h += 12
            If m.Groups(8).Value.ToUpperInvariant() = "AM" AndAlso h = 12 Then h = 0
        End If
        Try
            Dim dt As New DateTime(yi, CInt(mo), CInt(d), h,
                                   If(m.Groups(5).Success, CInt(m.Groups(5).Value), 0),
                                   If(m.Groups(6).Success, CInt(m.Groups(6).Value), 0))
            Return dt.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        Catch ex As ArgumentOutOfRangeException
            Throw New SqlFault(242, "The conversion of a varchar data type to a datetime data type resulted in an out-of-range value.")
        End Try
    End Function

    ' ---------------------------------------------------------------- DDL

    Private Function CreateTable(t As List(Of Tok)) As String
        Dim open = t.FindIndex(Function(x) x.IsOp("("))
        If open < 0 Then Throw New SqlFault(102, "Incorrect syntax near 'TABLE'.", 15)
        Dim name = t(open - 1).Text
        Dim e = Closing(t, open)
        Dim defs As New List(Of String)
        Dim identity As String = Nothing, hasKey = False, seed = "1"
        For Each part In Parts(t, open + 1, e - 1)
            If part.Count = 0 Then Continue For
            If part(0).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX") Then
                Dim c = Render(part.Where(Function(x) Not x.IsWord("CLUSTERED", "NONCLUSTERED")).ToList())
                c = Regex.Replace(c, "\s+(ASC|DESC)\b", "", RegexOptions.IgnoreCase)
                c = Regex.Replace(c, "\s+WITH\s*\(.*$", "", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
                c = Regex.Replace(c, "\s+ON\s+`PRIMARY`.*$", "", RegexOptions.IgnoreCase)
                If c.ToUpperInvariant().Contains("PRIMARY KEY") Then hasKey = True
                defs.Add(c)
                Continue For
            End If
            Dim col = New Tok(TK.Name, part(0).Text)
            Dim j = 2
            If j < part.Count AndAlso part(j).IsOp("(") Then j = Closing(part, j) + 1
            Dim sb As New StringBuilder(Render({col}.ToList()) & " " & ColumnType(part.GetRange(1, j - 1)))
            While j < part.Count
                Dim x = part(j)
                If x.IsWord("IDENTITY") Then
                    identity = col.Text
                    If j + 1 < part.Count AndAlso part(j + 1).IsOp("(") Then
                        Dim ce = Closing(part, j + 1)
                        seed = part(j + 2).Text
                        j = ce
                    End If
                    sb.Append(" AUTO_INCREMENT")
                ElseIf x.IsWord("PRIMARY") Then
                    hasKey = True
                    sb.Append(" PRIMARY KEY")
                    j += 1
                    If j + 1 < part.Count AndAlso part(j + 1).IsWord("CLUSTERED", "NONCLUSTERED") Then j += 1
                ElseIf x.IsWord("CONSTRAINT") Then
                    j += 1                                     ' CONSTRAINT name DEFAULT ...: drop the name
                ElseIf x.IsWord("ROWGUIDCOL", "CLUSTERED", "NONCLUSTERED") Then
                Else
                    sb.Append(" ").Append(Render({x}.ToList()))
                End If
                j += 1
            End While
            defs.Add(sb.ToString())
        Next
        If identity IsNot Nothing AndAlso Not hasKey Then defs.Add("PRIMARY KEY (`" & identity & "`)")
        Return "CREATE TABLE `" & name & "` (" & String.Join(", ", defs) & ") COMMENT = '" & name.Replace("'", "''") & "'" &
               If(seed <> "1", " AUTO_INCREMENT = " & seed, "")
    End Function

    ' ALTER TABLE t ADD c type[, c2 type2] / ALTER COLUMN c type / DROP COLUMN c
    Private Function AlterTable(t As List(Of Tok)) As String
        Dim name = t(2)
        Dim i = 3
        While i + 1 < t.Count AndAlso t(i).IsOp(".")
            name = t(i + 1) : i += 2
        End While
        Dim head = "ALTER TABLE " & Render({New Tok(TK.Name, name.Text)}.ToList())
        If i >= t.Count Then Throw New SqlFault(102, "Incorrect syntax near '" & name.Text & "'.", 15)
        Dim verb = t(i)
        If verb.IsWord("ADD") AndAlso Not (i + 1 < t.Count AndAlso t(i + 1).IsWord("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK")) Then
            Dim cols = Parts(t, i + 1, t.Count - 1).Select(Function(p) "ADD COLUMN " & ColumnDef(p))
            Return head & " " & String.Join(", ", cols)
        End If
        If verb.IsWord("ALTER") AndAlso i + 1 < t.Count AndAlso t(i + 1).IsWord("COLUMN") Then
            Return head & " MODIFY COLUMN " & ColumnDef(t.GetRange(i + 2, t.Count - i - 2))
        End If
        Return head & " " & Render(t.GetRange(i, t.Count - i))
    End Function

    Private Function ColumnDef(p As List(Of Tok)) As String
        If p.Count < 2 Then Throw New SqlFault(102, "Incorrect syntax near 'ADD'.", 15)
        Dim j = 2
        If j < p.Count AndAlso p(j).IsOp("(") Then j = Closing(p, j) + 1
        Dim rest = If(j < p.Count, " " & Render(p.GetRange(j, p.Count - j)), "")
        Return Render({New Tok(TK.Name, p(0).Text)}.ToList()) & " " & ColumnType(p.GetRange(1, j - 1)) & rest
    End Function
End Class
