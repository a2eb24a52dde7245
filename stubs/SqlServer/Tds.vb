' Stands in for Microsoft SQL Server: the TDS 7.4 protocol as System.Data.SqlClient speaks it
' (prelogin without encryption, LOGIN7, SQL batch, RPC sp_executesql with typed parameters, attention).
Imports System.Data.SqlTypes
Imports System.IO
Imports System.Net.Sockets

Public Class TdsSession
    Public Shared User As String = "sa"
    Public Shared Password As String = "SqlSa#2026"
    ' Catalogues whose logins always fail: the vendor's online (licence) server.
    Public Shared ReadOnly Refused As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"RenleTorOnline"}

    ' Latin1_General_CI_AS (LCID 1033), the collation announced for every string
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)

    Private ReadOnly tcp As TcpClient
    Private ReadOnly net As NetworkStream
    Private ReadOnly buf As New MemoryStream
    Private ReadOnly w As BinaryWriter
    Private packetSize As Integer = 4096
    Private packetId As Byte = 1
    Private engine As Engine

    Public Sub New(client As TcpClient)
        tcp = client
        net = client.GetStream()
        w = New BinaryWriter(buf, Encoding.Unicode)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim m = ReadMessage(type, status)
                If m Is Nothing Then Exit Do
                If engine IsNot Nothing AndAlso (status And &H18) <> 0 Then engine.Reset()
                Try
                    Select Case type
                        Case &H12 : Prelogin()
                        Case &H10
                            If Not Login(m) Then Exit Do
                        Case &H1 : Batch(m)
                        Case &H3 : Rpc(m)
                        Case &H6 : Done(&HFD, &H20, 0, 0)
                        Case &HE : Transaction(m)
                        Case Else
                            Fault(New SqlFault(40000, "The stand-in does not handle TDS message type " & type & "."), &HFD, 0)
                    End Select
                Catch ex As Exception When Not TypeOf ex Is IOException
                    buf.SetLength(0)
                    Fault(New SqlFault(50000, ex.Message), &HFD, 0)
                End Try
                Send()
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Finally
            If engine IsNot Nothing Then engine.Close()
            tcp.Close()
        End Try
    End Sub

    ' ---------------------------------------------------------------- packets

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim k = net.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ''' <summary>One message (all its packets). The status of its first packet carries the reset-connection flags.</summary>
    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim body = ReadExact(((CInt(h(2)) << 8) Or h(3)) - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Sub Send()
        If buf.Length = 0 Then Return
        Dim data = buf.ToArray()
        buf.SetLength(0)
        Dim off = 0
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - off)
            Dim last = off + n >= data.Length
            Dim h As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, packetId, 0}
            packetId = CByte((packetId + 1) And &HFF)
            net.Write(h, 0, 8)
            net.Write(data, off, n)
            off += n
        Loop Until off >= data.Length
        net.Flush()
    End Sub

    ' ---------------------------------------------------------------- login

    Private Sub Prelogin()
        ' VERSION, ENCRYPTION = NOT_SUP (no TLS), INSTOPT, MARS off
        Dim opts As New List(Of Byte()) From {
            New Byte() {0, 11, 0, 8, &H34, 0, 0}, New Byte() {1, 2}, New Byte() {2, 0}, New Byte() {4, 0}}
        Dim off = opts.Count * 5 + 1
        For Each o In opts
            w.Write(o(0))
            w.Write(CByte(off >> 8)) : w.Write(CByte(off And &HFF))
            w.Write(CByte(0)) : w.Write(CByte(o.Length - 1))
            off += o.Length - 1
        Next
        w.Write(CByte(&HFF))
        For Each o In opts
            w.Write(o, 1, o.Length - 1)
        Next
    End Sub

    Private Shared Function Field(m As Byte(), at As Integer) As String
        Dim ib = BitConverter.ToUInt16(m, at), cch = BitConverter.ToUInt16(m, at + 2)
        Return Encoding.Unicode.GetString(m, ib, cch * 2)
    End Function

    Private Function Login(m As Byte()) As Boolean
        Dim size = BitConverter.ToInt32(m, 8)
        Dim user = Field(m, 40)
        Dim pw = BitConverter.ToUInt16(m, 44), pwLen = BitConverter.ToUInt16(m, 46)
        Dim pass(pwLen * 2 - 1) As Byte
        For i = 0 To pass.Length - 1
            Dim b = m(pw + i) Xor &HA5
            pass(i) = CByte(((b << 4) Or (b >> 4)) And &HFF)
        Next
        Dim db = Field(m, 68)
        If db = "" Then db = "master"
        If size >= 512 AndAlso size <= 32767 Then packetSize = size
        If Refused.Contains(db) OrElse Not String.Equals(user, TdsSession.User, StringComparison.OrdinalIgnoreCase) OrElse
           Encoding.Unicode.GetString(pass) <> Password Then
            Message(&HAA, 18456, 14, "Login failed for user '" & user & "'.")
            Done(&HFD, 2, 0, 0)
            Send()
            Return False
        End If
        Try
            engine = New Engine(db)
        Catch f As SqlFault
            Message(&HAA, f.Number, f.Severity, f.Message)
            Message(&HAA, 18456, 14, "Login failed for user '" & user & "'.")
            Done(&HFD, 2, 0, 0)
            Send()
            Return False
        End Try
        EnvChange(1, db, "master")
        Message(&HAB, 5701, 0, "Changed database context to '" & db & "'.")
        w.Write(CByte(&HE3)) : w.Write(CUShort(8)) : w.Write(CByte(7)) : w.Write(CByte(5)) : w.Write(Collation) : w.Write(CByte(0))
        EnvChange(2, "us_english", "")
        Message(&HAB, 5703, 0, "Changed language setting to us_english.")
        Dim prog = "Microsoft SQL Server"
        w.Write(CByte(&HAD)) : w.Write(CUShort(1 + 4 + 1 + prog.Length * 2 + 4))
        w.Write(CByte(1)) : w.Write(New Byte() {&H74, 0, 0, 4})
        BVarChar(prog) : w.Write(New Byte() {11, 0, 8, &H34})
        EnvChange(4, packetSize.ToString(), "4096")
        Done(&HFD, 0, 0, 0)
        Return True
    End Function

    ' ---------------------------------------------------------------- requests

    Private Sub Batch(m As Byte())
        Dim off = BitConverter.ToInt32(m, 0)      ' ALL_HEADERS
        Execute(Encoding.Unicode.GetString(m, off, m.Length - off), New List(Of Param), False)
    End Sub

    Private Sub Rpc(m As Byte())
        Dim r As New BinaryReader(New MemoryStream(m), Encoding.Unicode)
        r.BaseStream.Position = BitConverter.ToInt32(m, 0)
        Do
            Dim nameLen = r.ReadUInt16()
            Dim proc As String
            If nameLen = &HFFFF Then
                Dim id = r.ReadUInt16()
                proc = If(id = 10, "sp_executesql", "#" & id)
            Else
                proc = Encoding.Unicode.GetString(r.ReadBytes(nameLen * 2))
            End If
            r.ReadUInt16()                              ' option flags
            Dim params As New List(Of Param)
            Dim more = False
            While r.BaseStream.Position < m.Length
                Dim b = m(CInt(r.BaseStream.Position))
                If b = &H80 OrElse b = &HFF Then
                    r.ReadByte() : more = True : Exit While
                End If
                Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte()                            ' status (output parameters get no value back)
                params.Add(New Param With {.Name = name, .Value = ReadValue(r)})
            End While
            Dim ok As Boolean
            If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Message(&HAA, 2812, 16, "Could not find stored procedure '" & proc & "'.")
                ok = False
            Else
                ' @stmt, [@params declaration], then the parameters themselves
                Dim stmt = CStr(params(0).Value)
                Dim actual = params.Skip(1).Where(Function(p) p.Name <> "" AndAlso Not p.Name.Equals("@params", StringComparison.OrdinalIgnoreCase)).ToList()
                ok = Execute(stmt, actual, True)
            End If
            w.Write(CByte(&H79)) : w.Write(0)      ' RETURNSTATUS
            Done(&HFE, If(more, 1, 0) Or If(ok, 0, 2), 0, 0)
            If Not more Then Exit Do
        Loop
    End Sub

    ' Transaction manager request (SqlConnection.BeginTransaction, Commit, Rollback).
    Private transactionId As Long
    Private Sub Transaction(m As Byte())
        Dim request = BitConverter.ToUInt16(m, BitConverter.ToInt32(m, 0))
        Dim sql = If(request = 5, "START TRANSACTION", If(request = 7, "COMMIT", If(request = 8, "ROLLBACK", Nothing)))
        If sql Is Nothing Then
            Fault(New SqlFault(40000, "The stand-in does not handle transaction request " & request & "."), &HFD, 0)
            Return
        End If
        engine.Execute(sql, New List(Of Param), New List(Of Result))
        w.Write(CByte(&HE3)) : w.Write(CUShort(11))
        If request = 5 Then
            transactionId += 1
            w.Write(CByte(8)) : w.Write(CByte(8)) : w.Write(transactionId) : w.Write(CByte(0))
        Else
            w.Write(CByte(If(request = 7, 9, 10))) : w.Write(CByte(0)) : w.Write(CByte(8)) : w.Write(transactionId)
        End If
        Done(&HFD, 0, 0, 0)
    End Sub

    ''' <summary>Runs SQL and writes its results; inProc: inside an RPC (DONEINPROC tokens).</summary>
    Private Function Execute(sql As String, params As List(Of Param), inProc As Boolean) As Boolean
        Dim results As New List(Of Result)
        Dim failure As SqlFault = Nothing
        Try
            engine.Execute(sql, params, results)
        Catch f As SqlFault
            failure = f
        Catch ex As Exception When Not TypeOf ex Is IOException
            failure = New SqlFault(50000, ex.Message)
        End Try
        Dim token As Byte = If(inProc, &HFF, &HFD)
        For i = 0 To results.Count - 1
            Dim r = results(i)
            Dim last = i = results.Count - 1 AndAlso failure Is Nothing AndAlso Not inProc
            If r.Columns IsNot Nothing Then
                ColMetadata(r.Columns)
                For Each row In r.Rows
                    w.Write(CByte(&HD1))
                    For c = 0 To r.Columns.Count - 1
                        Value(r.Columns(c), row(c))
                    Next
                Next
            End If
            If r.NewDatabase IsNot Nothing Then EnvChange(1, r.NewDatabase, "")
            Done(token, If(last, 0, 1) Or If(r.HasCount, &H10, 0), r.Command, r.Count)
        Next
        If failure IsNot Nothing Then
            Fault(failure, token, If(inProc, 1, 0))
        ElseIf results.Count = 0 AndAlso Not inProc Then
            Done(&HFD, 0, 0, 0)
        End If
        Return failure Is Nothing
    End Function

    Private Sub Fault(f As SqlFault, token As Byte, more As Integer)
        Message(&HAA, f.Number, f.Severity, f.Message)
        Done(token, 2 Or more, 0, 0)
    End Sub

    ' ---------------------------------------------------------------- parameter values

    Private Shared Function ReadValue(r As BinaryReader) As Object
        Dim t = r.ReadByte()
        Select Case t
            Case &H1F : Return DBNull.Value
            Case &H30 : Return r.ReadByte()
            Case &H32 : Return r.ReadByte() <> 0
            Case &H34 : Return r.ReadInt16()
            Case &H38 : Return r.ReadInt32()
            Case &H7F : Return r.ReadInt64()
            Case &H3B : Return CDbl(r.ReadSingle())
            Case &H3E : Return r.ReadDouble()
            Case &H3C : Return Money(r)
            Case &H7A : Return r.ReadInt32() / 10000D
            Case &H3D : Return DateTimeOf(r.ReadInt32(), r.ReadUInt32())
            Case &H3A : Return New DateTime(1900, 1, 1).AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16())
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Select Case t
                    Case &H26
                        Select Case n
                            Case 1 : Return r.ReadByte()
                            Case 2 : Return r.ReadInt16()
                            Case 4 : Return r.ReadInt32()
                            Case Else : Return r.ReadInt64()
                        End Select
                    Case &H68 : Return r.ReadByte() <> 0
                    Case &H6D : Return If(n = 4, CDbl(r.ReadSingle()), r.ReadDouble())
                    Case &H6E : Return If(n = 4, r.ReadInt32() / 10000D, Money(r))
                    Case &H6F
                        If n = 4 Then Return New DateTime(1900, 1, 1).AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16())
                        Return DateTimeOf(r.ReadInt32(), r.ReadUInt32())
                    Case Else : Return New Guid(r.ReadBytes(16)).ToString()
                End Select
            Case &H6A, &H6C
                r.ReadByte()
                Dim prec = r.ReadByte(), scale = r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim positive = r.ReadByte() = 1
                Dim mag(15) As Byte
                r.ReadBytes(n - 1).CopyTo(mag, 0)
                Dim parts = Enumerable.Range(0, 4).Select(Function(i) BitConverter.ToInt32(mag, i * 4)).ToArray()
                Return New SqlDecimal(prec, scale, positive, parts).Value
            Case &H28
                If r.ReadByte() = 0 Then Return DBNull.Value
                Return New DateTime(1, 1, 1).AddDays(Days3(r))
            Case &H29, &H2A, &H2B
                Dim scale = r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim timeLen = n - If(t = &H29, 0, If(t = &H2A, 3, 5))
                Dim tb(7) As Byte
                r.ReadBytes(timeLen).CopyTo(tb, 0)
                Dim ticks = BitConverter.ToInt64(tb, 0) * CLng(Math.Pow(10, 7 - scale))
                If t = &H29 Then Return New TimeSpan(ticks).ToString()
                Dim d = New DateTime(1, 1, 1).AddDays(Days3(r)).AddTicks(ticks)
                If t = &H2B Then d = d.AddMinutes(r.ReadInt16())   ' stored as UTC: back to the local clock
                Return d
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim max = r.ReadUInt16()
                If t <> &HA5 AndAlso t <> &HAD Then r.ReadBytes(5)
                Dim data As Byte()
                If max = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim n = r.ReadUInt16()
                    data = If(n = &HFFFF, Nothing, r.ReadBytes(n))
                End If
                If data Is Nothing Then Return DBNull.Value
                Return Decode(t, data)
            Case &H22, &H23, &H63
                r.ReadInt32()
                If t <> &H22 Then r.ReadBytes(5)
                Dim n = r.ReadInt32()
                If n = -1 Then Return DBNull.Value
                Return Decode(t, r.ReadBytes(n))
            Case Else
                Throw New SqlFault(8009, "The incoming RPC stream has a parameter of TDS type 0x" & t.ToString("X2") & ", which the stand-in does not read.")
        End Select
    End Function

    Private Shared Function Decode(t As Byte, data As Byte()) As Object
        Select Case t
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            Case &HA7, &HAF, &H23 : Return Latin1.GetString(data)
            Case Else : Return data
        End Select
    End Function

    Private Shared Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = r.ReadInt32()
            If n = 0 Then Exit Do
            ms.Write(r.ReadBytes(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function Money(r As BinaryReader) As Decimal
        Dim hi = r.ReadInt32(), lo = r.ReadUInt32()
        Return ((CLng(hi) << 32) Or lo) / 10000D
    End Function

    Private Shared Function Days3(r As BinaryReader) As Integer
        Dim b = r.ReadBytes(3)
        Return b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
    End Function

    Private Shared Function DateTimeOf(days As Integer, ticks As UInteger) As DateTime
        Return New DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(Math.Round(ticks / 0.3))
    End Function

    ' ---------------------------------------------------------------- tokens

    Private Sub BVarChar(s As String)
        w.Write(CByte(s.Length))
        w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub EnvChange(type As Byte, nv As String, ov As String)
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + (nv.Length + ov.Length) * 2))
        w.Write(type)
        BVarChar(nv)
        BVarChar(ov)
    End Sub

    ''' <summary>ERROR (&HAA) or INFO (&HAB) token.</summary>
    Private Sub Message(token As Byte, number As Integer, severity As Byte, text As String)
        If text.Length > 4000 Then text = text.Substring(0, 4000)
        Dim server = "RENLETOR"
        w.Write(token)
        w.Write(CUShort(4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        w.Write(number)
        w.Write(CByte(1))
        w.Write(severity)
        w.Write(CUShort(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
        BVarChar(server)
        BVarChar("")
        w.Write(1)
    End Sub

    Private Sub Done(token As Byte, status As Integer, command As UShort, count As Long)
        w.Write(token)
        w.Write(CUShort(status))
        w.Write(command)
        w.Write(CULng(count))
    End Sub

    Private Sub ColMetadata(cols As List(Of Column))
        w.Write(CByte(&H81))
        w.Write(CUShort(cols.Count))
        For Each c In cols
            w.Write(0UI)                              ' user type
            w.Write(CUShort(&H9))                     ' nullable, updatability unknown
            w.Write(c.Type)
            Select Case c.Type
                Case &H26, &H6D, &H6F : w.Write(CByte(c.Size))
                Case &H68 : w.Write(CByte(1))
                Case &H6A : w.Write(CByte(17)) : w.Write(CByte(38)) : w.Write(c.Scale)
                Case &HE7 : w.Write(CUShort(If(c.Size = -1, &HFFFF, c.Size))) : w.Write(Collation)
                Case &HA5 : w.Write(CUShort(&HFFFF))
            End Select
            BVarChar(If(c.Name.Length > 128, c.Name.Substring(0, 128), c.Name))
        Next
    End Sub

    Private Sub Value(c As Column, v As Object)
        Dim isNull = v Is Nothing OrElse IsDBNull(v)
        Select Case c.Type
            Case &H26
                If isNull Then w.Write(CByte(0)) : Return
                w.Write(CByte(c.Size))
                Select Case c.Size
                    Case 1 : w.Write(System.Convert.ToByte(v))
                    Case 2 : w.Write(System.Convert.ToInt16(v))
                    Case 4 : w.Write(System.Convert.ToInt32(v))
                    Case Else : w.Write(System.Convert.ToInt64(v))
                End Select
            Case &H68
                If isNull Then w.Write(CByte(0)) : Return
                w.Write(CByte(1)) : w.Write(CByte(If(System.Convert.ToBoolean(v), 1, 0)))
            Case &H6D
                If isNull Then w.Write(CByte(0)) : Return
                w.Write(CByte(8)) : w.Write(System.Convert.ToDouble(v))
            Case &H6F
                If isNull Then w.Write(CByte(0)) : Return
                Dim d = CDate(v)
                If d < New DateTime(1753, 1, 1) Then d = New DateTime(1753, 1, 1)
                Dim days = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
                Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                w.Write(CByte(8)) : w.Write(days) : w.Write(CUInt(ticks))
            Case &H6A
                If isNull Then w.Write(CByte(0)) : Return
                Dim d = SqlDecimal.ConvertToPrecScale(New SqlDecimal(System.Convert.ToDecimal(v)), 38, c.Scale)
                w.Write(CByte(17)) : w.Write(CByte(If(d.IsPositive, 1, 0)))
                For Each part In d.Data
                    w.Write(part)
                Next
            Case &HE7
                Dim bytes = If(isNull, Nothing, Encoding.Unicode.GetBytes(Text(v)))
                If c.Size = -1 Then
                    Plp(bytes)
                ElseIf bytes Is Nothing Then
                    w.Write(CUShort(&HFFFF))
                Else
                    w.Write(CUShort(bytes.Length)) : w.Write(bytes)
                End If
            Case &HA5
                Plp(If(isNull, Nothing, CType(v, Byte())))
        End Select
    End Sub

    Private Shared Function Text(v As Object) As String
        If TypeOf v Is TimeSpan Then Return CType(v, TimeSpan).ToString("hh\:mm\:ss")
        If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
        Return System.Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Sub Plp(data As Byte())
        If data Is Nothing Then w.Write(&HFFFFFFFFFFFFFFFFUL) : Return
        w.Write(CULng(data.Length))
        If data.Length > 0 Then w.Write(data.Length) : w.Write(data)
        w.Write(0)
    End Sub
End Class
