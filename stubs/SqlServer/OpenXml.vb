' Stands in for Microsoft SQL Server: the OPENXML batch (DECLARE, SELECT/SET of variables with Replace,
' sp_xml_preparedocument, SELECT * FROM OPENXML(@i, 'rowpattern', flags) [WITH (col type ['colpattern'], ...)]
' [WHERE ...], sp_xml_removedocument), evaluated over the XML with System.Xml.
Imports System.Data
Imports System.Globalization
Imports System.Xml

''' <summary>
''' Runs a whole batch that mentions sp_xml_preparedocument or OPENXML in memory, without the
''' database: Run walks the statements keeping variables and parsed documents in two dictionaries,
''' and Eval reads the few expression forms it knows. Query builds either a WITH rowset or an edge
''' table as a DataTable, filters it by the WHERE and turns it into a Result with TDS column types.
''' </summary>
Public Class OpenXml
    Private Class XCol
        Public Name As String
        Public Type As String       ' lower-case T-SQL type name
        Public Length As Integer    ' varchar(n); -1 = max or none
        Public Pattern As String
    End Class

    Public Shared Function Applies(stmts As List(Of List(Of Tok))) As Boolean
        Return stmts.Any(Function(s) s.Any(Function(x) x.IsWord("sp_xml_preparedocument", "OPENXML")))
    End Function

    Public Shared Sub Run(stmts As List(Of List(Of Tok)), params As List(Of Param), results As List(Of Result))
        Dim vars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each p In params
            vars(p.Name) = p.Value
        Next
        Dim docs As New Dictionary(Of Integer, XmlDocument)
        For Each s In stmts
            If s(0).IsWord("DECLARE") Then
                ' Any initializer in a DECLARE is ignored, so the variable stays NULL, while SQL
                ' Server assigns the initial value.
                For Each x In s.Where(Function(y) y.Kind = TK.Var)
                    vars(x.Text) = DBNull.Value
                Next
            ElseIf s(0).IsWord("SELECT", "SET") AndAlso s.Count > 2 AndAlso s(1).Kind = TK.Var AndAlso s(2).IsOp("=") Then
                If Not vars.ContainsKey(s(1).Text) Then Throw New SqlFault(137, "Must declare the scalar variable """ & s(1).Text & """.", 15)
                Dim i = 3
                vars(s(1).Text) = Eval(s, i, vars)
            ElseIf s(0).IsWord("EXEC", "EXECUTE") AndAlso s.Count > 2 Then
                Select Case s(1).Text.ToLowerInvariant()
                    Case "sp_xml_preparedocument"
                        Dim i = s.FindIndex(Function(x) x.IsOp(",")) + 1
                        Dim doc As New XmlDocument
                        Try
                            doc.LoadXml(CStr(Eval(s, i, vars)).TrimStart(ChrW(&HFEFF)))
                        Catch ex As Exception When TypeOf ex Is XmlException OrElse TypeOf ex Is InvalidCastException
                            Throw New SqlFault(6602, "The error description is '" & ex.Message & "'.")
                        End Try
                        Dim h = docs.Count + 1
                        docs(h) = doc
                        vars(s(2).Text) = h
                    Case "sp_xml_removedocument"
                        docs.Remove(CInt(vars(s(2).Text)))
                    Case Else
                        Throw New SqlFault(2812, "Could not find stored procedure '" & s(1).Text & "'.")
                End Select
            ElseIf s(0).IsWord("SELECT") Then
                results.Add(Query(s, vars, docs))
            Else
                ' Statements other than DECLARE, variable assignment, the two XML procedures and
                ' SELECT are refused here, while SQL Server would run them in the same batch.
                Throw New SqlFault(40000, "The stand-in does not run this statement in an OPENXML batch: " & Translator.Render(s))
            End If
        Next
    End Sub

    ' A string expression: 'text', @var or Replace(expr, expr, expr).
    Private Shared Function Eval(s As List(Of Tok), ByRef i As Integer, vars As Dictionary(Of String, Object)) As Object
        Dim x = s(i)
        i += 1
        Select Case x.Kind
            Case TK.Str : Return x.Text
            Case TK.Num : Return x.Text
            Case TK.Var
                Dim v As Object = Nothing
                If Not vars.TryGetValue(x.Text, v) Then Throw New SqlFault(137, "Must declare the scalar variable """ & x.Text & """.", 15)
                Return v
            Case TK.Word
                If x.IsWord("NULL") Then Return DBNull.Value
                If x.IsWord("REPLACE") AndAlso s(i).IsOp("(") Then
                    i += 1
                    Dim a = Eval(s, i, vars) : i += 1
                    Dim b = Eval(s, i, vars) : i += 1
                    Dim c = Eval(s, i, vars) : i += 1
                    If IsDBNull(a) OrElse IsDBNull(b) OrElse IsDBNull(c) Then Return DBNull.Value
                    If CStr(b) = "" Then Return a
                    Return Microsoft.VisualBasic.Strings.Replace(CStr(a), CStr(b), CStr(c), Compare:=CompareMethod.Text)
                End If
        End Select
        Throw New SqlFault(102, "Incorrect syntax near '" & x.Text & "'.", 15)
    End Function

    Private Shared Function Query(s As List(Of Tok), vars As Dictionary(Of String, Object), docs As Dictionary(Of Integer, XmlDocument)) As Result
        Dim o = s.FindIndex(Function(x) x.IsWord("OPENXML"))
        If o < 0 OrElse o + 7 >= s.Count Then Throw New SqlFault(102, "Incorrect syntax near 'SELECT'.", 15)
        Dim h = vars(s(o + 2).Text)
        Dim doc As XmlDocument = Nothing
        If IsDBNull(h) OrElse Not docs.TryGetValue(CInt(h), doc) Then Throw New SqlFault(6607, "sp_xml_removedocument: The value supplied for parameter number 1 is invalid.")
        Dim rowPattern = s(o + 4).Text
        ' The flags argument must be written as a number, since the parser expects OPENXML(@i,
        ' 'pattern', n); SQL Server also accepts the call with flags left out.
        Dim flags = CInt(s(o + 6).Text)
        Dim k = o + 8
        Dim cols As List(Of XCol) = Nothing
        If k < s.Count AndAlso s(k).IsWord("WITH") Then
            cols = New List(Of XCol)
            Dim e = k + 1, d = 0
            For e = k + 1 To s.Count - 1
                If s(e).IsOp("(") Then d += 1
                If s(e).IsOp(")") Then d -= 1
                If d = 0 Then Exit For
            Next
            Dim cur As New List(Of Tok)
            For j = k + 2 To e
                If (s(j).IsOp(",") AndAlso ParenDepth(cur) = 0) OrElse j = e Then
                    cols.Add(ColumnOf(cur))
                    cur = New List(Of Tok)
                Else
                    cur.Add(s(j))
                End If
            Next
            k = e + 1
        End If
        Dim nodes = doc.SelectNodes(rowPattern)
        Dim table = If(cols Is Nothing, EdgeTable(doc, nodes), Rowset(nodes, cols, flags))
        Dim rows As IEnumerable(Of DataRow) = table.Rows.Cast(Of DataRow)()
        If k < s.Count AndAlso s(k).IsWord("WHERE") Then
            rows = table.Select(Filter(s.GetRange(k + 1, s.Count - k - 1)))
        End If
        Dim r As New Result With {.Command = &HC1, .HasCount = True, .Columns = New List(Of Column)}
        For Each c As DataColumn In table.Columns
            r.Columns.Add(ColumnFor(c, cols))
        Next
        For Each row In rows
            r.Rows.Add(row.ItemArray)
        Next
        r.Count = r.Rows.Count
        Return r
    End Function

    Private Shared Function ParenDepth(t As List(Of Tok)) As Integer
        Return t.Where(Function(x) x.IsOp("(")).Count() - t.Where(Function(x) x.IsOp(")")).Count()
    End Function

    ' "name type[(n[,s])] ['pattern']"
    Private Shared Function ColumnOf(t As List(Of Tok)) As XCol
        Dim c As New XCol With {.Name = t(0).Text, .Type = t(1).Text.ToLowerInvariant(), .Length = -1}
        Dim p = t.FindIndex(Function(x) x.IsOp("("))
        If p > 0 AndAlso p + 1 < t.Count AndAlso t(p + 1).Kind = TK.Num Then c.Length = CInt(t(p + 1).Text)
        Dim pat = t.FindIndex(Function(x) x.Kind = TK.Str)
        If pat > 0 Then c.Pattern = t(pat).Text
        Return c
    End Function

    Private Shared Function NetType(c As XCol) As Type
        Select Case c.Type
            Case "int", "integer", "smallint", "tinyint" : Return GetType(Integer)
            Case "bigint" : Return GetType(Long)
            Case "bit" : Return GetType(Boolean)
            Case "decimal", "numeric", "money", "smallmoney" : Return GetType(Decimal)
            Case "float", "real" : Return GetType(Double)
            Case "datetime", "smalldatetime", "date" : Return GetType(DateTime)
            Case Else : Return GetType(String)
        End Select
    End Function

    Private Shared Function ColumnFor(dc As DataColumn, cols As List(Of XCol)) As Column
        Dim c As New Column With {.Name = dc.ColumnName}
        Dim xc = cols?.FirstOrDefault(Function(x) x.Name = dc.ColumnName)
        Select Case Type.GetTypeCode(dc.DataType)
            ' Every integer column is reported as a 4-byte int, so smallint and tinyint lose their
            ' own sizes, unlike SQL Server, which reports each declared type.
            Case TypeCode.Int32 : c.Type = &H26 : c.Size = 4
            Case TypeCode.Int64 : c.Type = &H26 : c.Size = 8
            Case TypeCode.Boolean : c.Type = &H68 : c.Size = 1
            ' Every decimal column gets scale 4, because ColumnOf reads no scale from the WITH
            ' clause; SQL Server reports the scale that was declared.
            Case TypeCode.Decimal : c.Type = &H6A : c.Scale = 4
            Case TypeCode.Double : c.Type = &H6D : c.Size = 8
            Case TypeCode.DateTime : c.Type = &H6F : c.Size = 8
            Case Else
                c.Type = &HE7
                ' Every string column is reported as nvarchar, 8000 bytes for any declared length
                ' up to 4000 and (max) otherwise; SQL Server reports the declared type and length.
                c.Size = If(xc IsNot Nothing AndAlso xc.Length > 0 AndAlso xc.Length <= 4000, 8000, -1)
        End Select
        Return c
    End Function

    ''' <summary>OPENXML ... WITH: one row per node, columns by pattern or by name (flags 1 attributes, 2 elements, 3 both).</summary>
    Private Shared Function Rowset(nodes As XmlNodeList, cols As List(Of XCol), flags As Integer) As DataTable
        Dim dt As New DataTable
        For Each c In cols
            dt.Columns.Add(c.Name, NetType(c))
        Next
        For Each n As XmlNode In nodes
            Dim row = dt.NewRow()
            For Each c In cols
                Dim target As XmlNode = Nothing
                If c.Pattern IsNot Nothing Then
                    target = n.SelectSingleNode(c.Pattern)
                Else
                    If (flags And 2) = 0 OrElse (flags And 1) <> 0 Then target = n.Attributes?.GetNamedItem(c.Name)
                    If target Is Nothing AndAlso (flags And 2) <> 0 Then target = n(c.Name)
                End If
                If target Is Nothing Then Continue For
                row(c.Name) = Convert(If(TypeOf target Is XmlAttribute, target.Value, target.InnerText), c)
            Next
            dt.Rows.Add(row)
        Next
        Return dt
    End Function

    Private Shared Function Convert(v As String, c As XCol) As Object
        Dim inv = CultureInfo.InvariantCulture
        Try
            Select Case Type.GetTypeCode(NetType(c))
                Case TypeCode.Int32 : Return Integer.Parse(v.Trim(), inv)
                Case TypeCode.Int64 : Return Long.Parse(v.Trim(), inv)
                Case TypeCode.Boolean : Return v.Trim() = "1" OrElse v.Trim().ToLowerInvariant() = "true"
                Case TypeCode.Decimal : Return Decimal.Parse(v.Trim(), NumberStyles.Float, inv)
                Case TypeCode.Double : Return Double.Parse(v.Trim(), NumberStyles.Float, inv)
                Case TypeCode.DateTime
                    Dim t = v.Trim()
                    Dim m = Text.RegularExpressions.Regex.Match(t, "^(.*T\d\d:\d\d(:\d\d(\.\d+)?)?)(Z|[+-]\d\d:\d\d)$")
                    If m.Success Then t = m.Groups(1).Value      ' the local clock time, offset dropped
                    Dim d = DateTime.Parse(t, inv, DateTimeStyles.None)
                    If c.Type = "smalldatetime" Then d = New DateTime(d.Year, d.Month, d.Day, d.Hour, d.Minute, 0).AddMinutes(If(d.Second >= 30, 1, 0))
                    Return d
                Case Else
                    Return If(c.Length > 0 AndAlso v.Length > c.Length, v.Substring(0, c.Length), v)
            End Select
        Catch ex As FormatException
            Throw New SqlFault(245, "Conversion failed when converting the nvarchar value '" & v & "' to data type " & c.Type & ".")
        Catch ex As OverflowException
            Throw New SqlFault(8115, "Arithmetic overflow error converting nvarchar to data type " & c.Type & ".")
        End Try
    End Function

    ''' <summary>OPENXML without WITH: the edge table of each node's subtree, in document order.</summary>
    Private Shared Function EdgeTable(doc As XmlDocument, nodes As XmlNodeList) As DataTable
        Dim dt As New DataTable
        dt.Columns.Add("id", GetType(Long))
        dt.Columns.Add("parentid", GetType(Long))
        dt.Columns.Add("nodetype", GetType(Integer))
        dt.Columns.Add("localname", GetType(String))
        dt.Columns.Add("prefix", GetType(String))
        dt.Columns.Add("namespaceuri", GetType(String))
        dt.Columns.Add("datatype", GetType(String))
        dt.Columns.Add("prev", GetType(Long))
        dt.Columns.Add("text", GetType(String))
        ' ids in document order over the whole document, as sp_xml_preparedocument numbers the nodes
        Dim ids As New Dictionary(Of XmlNode, Long)
        Dim attrText As New Dictionary(Of XmlNode, Long)
        Dim nextId As Long = 0
        Dim number As Action(Of XmlNode) = Nothing
        number = Sub(n)
                     ids(n) = nextId : nextId += 1
                     If n.Attributes IsNot Nothing Then
                         For Each a As XmlAttribute In n.Attributes
                             ids(a) = nextId : nextId += 1
                             attrText(a) = nextId : nextId += 1
                         Next
                     End If
                     For Each ch As XmlNode In n.ChildNodes
                         number(ch)
                     Next
                 End Sub
        number(doc.DocumentElement)
        Dim add As Action(Of XmlNode) = Nothing
        add = Sub(n)
                  If Not ids.ContainsKey(n) Then Return
                  Dim parent As Object = If(n.ParentNode IsNot Nothing AndAlso ids.ContainsKey(n.ParentNode), CObj(ids(n.ParentNode)), DBNull.Value)
                  Select Case n.NodeType
                      Case XmlNodeType.Element
                          Dim prev As Object = DBNull.Value
                          Dim sib = n.PreviousSibling
                          While sib IsNot Nothing AndAlso sib.NodeType <> XmlNodeType.Element
                              sib = sib.PreviousSibling
                          End While
                          If sib IsNot Nothing Then prev = ids(sib)
                          dt.Rows.Add(ids(n), parent, 1, n.LocalName, NullIfEmpty(n.Prefix), NullIfEmpty(n.NamespaceURI), DBNull.Value, prev, DBNull.Value)
                          For Each a As XmlAttribute In n.Attributes
                              dt.Rows.Add(ids(a), ids(n), 2, a.LocalName, NullIfEmpty(a.Prefix), NullIfEmpty(a.NamespaceURI), DBNull.Value, DBNull.Value, DBNull.Value)
                              dt.Rows.Add(attrText(a), ids(a), 3, "#text", DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, a.Value)
                          Next
                          For Each ch As XmlNode In n.ChildNodes
                              add(ch)
                          Next
                      Case XmlNodeType.Text, XmlNodeType.CDATA
                          dt.Rows.Add(ids(n), parent, 3, "#text", DBNull.Value, DBNull.Value, DBNull.Value, DBNull.Value, n.Value)
                  End Select
              End Sub
        For Each n As XmlNode In nodes
            add(n)
        Next
        Return dt
    End Function

    Private Shared Function NullIfEmpty(s As String) As Object
        Return If(String.IsNullOrEmpty(s), CObj(DBNull.Value), s)
    End Function

    ' The WHERE of the OPENXML query as a DataTable filter (same operators and quoting).
    Private Shared Function Filter(t As List(Of Tok)) As String
        Dim sb As New StringBuilder
        For Each x In t
            If sb.Length > 0 Then sb.Append(" "c)
            Select Case x.Kind
                Case TK.Str : sb.Append("'").Append(x.Text.Replace("'", "''")).Append("'")
                Case TK.Name : sb.Append("[").Append(x.Text).Append("]")
                Case TK.Word
                    If x.IsWord("AND", "OR", "NOT", "LIKE", "IN", "IS", "NULL") Then sb.Append(x.Text) Else sb.Append("[").Append(x.Text).Append("]")
                Case TK.Op : sb.Append(If(x.Text = "!=", "<>", x.Text))
                Case Else : sb.Append(x.Text)
            End Select
        Next
        Return sb.ToString()
    End Function
End Class
