' A stand-in for SQL Server for running the program here: the TDS side of one client
' connection (PRELOGIN, LOGIN7, SQL batch, RPC sp_executesql, transaction manager, attention).
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

''' <summary>Builds a TDS token stream.</summary>
Friend Class TokenWriter
    ''' <summary>
    ''' Serves one client connection over TDS. Run reads each message, joining packets until one
    ''' carries the end-of-message bit, and dispatches it by packet type to the prelogin, login,
    ''' batch, RPC, transaction-manager or attention handler. Each handler builds a token stream in
    ''' a TokenWriter, and Send splits that stream into packets of the negotiated size. Statements
    ''' run in the Engine, and RunSql turns its results into column metadata, rows, messages and
    ''' DONE tokens. PayloadReader decodes request payloads and RPC parameters into values SQLite
    ''' takes. The packet size and TDS version that Login negotiates shape every later response.
    ''' </summary>
    Public ReadOnly Buf As New MemoryStream
    Private ReadOnly w As New BinaryWriter(Buf)

    Public Sub B(ByVal v As Byte)
        w.Write(v)
    End Sub
    Public Sub U16(ByVal v As Integer)
        w.Write(CUShort(v And &HFFFF))
    End Sub
    Public Sub I32(ByVal v As Integer)
        w.Write(v)
    End Sub
    Public Sub U32(ByVal v As UInteger)
        w.Write(v)
    End Sub
    Public Sub I64(ByVal v As Long)
        w.Write(v)
    End Sub
    Public Sub F64(ByVal v As Double)
        w.Write(v)
    End Sub
    Public Sub Bytes(ByVal v() As Byte)
        w.Write(v)
    End Sub
    Public Sub BVarChar(ByVal s As String)
        s = If(s, "")
        If s.Length > 255 Then s = s.Substring(0, 255)
        B(CByte(s.Length))
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub UsVarChar(ByVal s As String)
        s = If(s, "")
        U16(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public ReadOnly Property Length As Integer
        Get
            w.Flush()
            Return CInt(Buf.Length)
        End Get
    End Property
    Public Function ToArray() As Byte()
        w.Flush()
        Return Buf.ToArray()
    End Function
End Class

''' <summary>Reads values out of a TDS request payload.</summary>
Friend Class PayloadReader
    Public ReadOnly Data() As Byte
    Public Pos As Integer

    Public Sub New(ByVal data() As Byte, ByVal pos As Integer)
        Me.Data = data
        Me.Pos = pos
    End Sub
    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= Data.Length
        End Get
    End Property
    Public Function B() As Byte
        Pos += 1
        Return Data(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(Data, Pos - 2)
    End Function
    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(Data, Pos - 4)
    End Function
    Public Function U32() As UInteger
        Pos += 4
        Return BitConverter.ToUInt32(Data, Pos - 4)
    End Function
    Public Function I64() As Long
        Pos += 8
        Return BitConverter.ToInt64(Data, Pos - 8)
    End Function
    Public Function Take(ByVal n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(Data, Pos, r, 0, n)
        Pos += n
        Return r
    End Function
    Public Function UStr(ByVal chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(Data, Pos, chars * 2)
        Pos += chars * 2
        Return s
    End Function
End Class

Friend Class TdsSession
    ''' <summary>
    ''' Every session reports this same SPID, whereas SQL Server gives each connection its own.
    ''' </summary>
    Private Const SpId As Integer = 51
    ' Japanese_CI_AS: LCID 0x0411, ignore case, kana and width; code page 932.
    Private Shared ReadOnly Collation As Byte() = {&H11, &H4, &HD0, &H0, &H0}
    Private Shared ReadOnly ServerName As String = Environment.MachineName

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private packetSize As Integer = 4096
    Private tdsVersion As UInteger = &H74000004UI
    Private packetId As Byte
    Private ReadOnly engine As New Engine
    Private tranId As Long
    Private Shared tranCounter As Long

    Public Sub New(ByVal c As TcpClient)
        client = c
        client.NoDelay = True
        stream = c.GetStream()
    End Sub

    Public Sub Run()
        Try
            While True
                Dim type As Byte, status As Byte
                Dim payload = ReadMessage(type, status)
                If payload Is Nothing Then Exit While
                If (status And &H18) <> 0 AndAlso engine.LoginDb IsNot Nothing Then engine.Reset((status And &H10) <> 0)
                Select Case type
                    Case &H12 : PreLogin(payload)
                    Case &H10 : Login(payload)
                    Case &H1 : Batch(payload)
                    Case &H3 : Rpc(payload)
                    Case &HE : TransMgr(payload)
                    Case &H6
                        Dim w As New TokenWriter
                        ' Messages are handled one at a time, so the request before this one has
                        ' already finished. Nothing is cancelled; the code only sends the DONE
                        ' that acknowledges the attention.
                        Done(w, &HFD, &H20, 0, 0)
                        Send(w)
                    Case Else
                        Exit While
                End Select
            End While
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("session error: " & ex.ToString())
        Finally
            Try
                If engine.InTran Then engine.RollbackTran()
            Catch
            End Try
            engine.Close()
            client.Close()
        End Try
    End Sub

    Private Function ReadExact(ByVal n As Integer) As Byte()
        Dim buf(n - 1) As Byte
        Dim got As Integer = 0
        While got < n
            Dim k = stream.Read(buf, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return buf
    End Function

    Private Function ReadMessage(ByRef type As Byte, ByRef firstStatus As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim first As Boolean = True
        While True
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim body = ReadExact(len - 8)
            If body Is Nothing Then Return Nothing
            If first Then
                type = h(0)
                firstStatus = h(1)
                first = False
            End If
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Exit While
        End While
        Return ms.ToArray()
    End Function

    Private Sub Send(ByVal w As TokenWriter)
        Dim data = w.ToArray()
        Dim max = packetSize - 8
        Dim off As Integer = 0
        Do
            Dim n = Math.Min(max, data.Length - off)
            Dim last = (off + n >= data.Length)
            Dim pk(n + 7) As Byte
            pk(0) = 4
            pk(1) = If(last, CByte(1), CByte(0))
            pk(2) = CByte((n + 8) >> 8)
            pk(3) = CByte((n + 8) And &HFF)
            pk(4) = CByte(SpId >> 8)
            pk(5) = CByte(SpId And &HFF)
            packetId = CByte((packetId + 1) And &HFF)
            pk(6) = packetId
            pk(7) = 0
            Array.Copy(data, off, pk, 8, n)
            stream.Write(pk, 0, pk.Length)
            off += n
        Loop While off < data.Length
        stream.Flush()
    End Sub

    ' ---------------------------------------------------------------- tokens

    Private Sub Done(ByVal w As TokenWriter, ByVal token As Byte, ByVal status As Integer, ByVal curCmd As Integer, ByVal count As Long)
        w.B(token)
        w.U16(status)
        w.U16(curCmd)
        If tdsVersion >= &H72000000UI Then w.I64(count) Else w.I32(CInt(count))
    End Sub

    Private Sub EnvString(ByVal w As TokenWriter, ByVal type As Byte, ByVal newV As String, ByVal oldV As String)
        w.B(&HE3)
        w.U16(1 + 1 + newV.Length * 2 + 1 + oldV.Length * 2)
        w.B(type)
        w.BVarChar(newV)
        w.BVarChar(oldV)
    End Sub

    Private Sub EnvBytes(ByVal w As TokenWriter, ByVal type As Byte, ByVal newV() As Byte, ByVal oldV() As Byte)
        w.B(&HE3)
        w.U16(1 + 1 + newV.Length + 1 + oldV.Length)
        w.B(type)
        w.B(CByte(newV.Length))
        w.Bytes(newV)
        w.B(CByte(oldV.Length))
        w.Bytes(oldV)
    End Sub

    Private Sub Message(ByVal w As TokenWriter, ByVal token As Byte, ByVal number As Integer, ByVal cls As Byte, ByVal text As String)
        If text.Length > 4000 Then text = text.Substring(0, 4000)
        Dim body As New TokenWriter
        body.I32(number)
        body.B(1)
        body.B(cls)
        body.UsVarChar(text)
        body.BVarChar(ServerName)
        body.BVarChar("")
        If tdsVersion >= &H72000000UI Then body.I32(1) Else body.U16(1)
        w.B(token)
        w.U16(body.Length)
        w.Bytes(body.ToArray())
    End Sub

    Private Sub ColMetadata(ByVal w As TokenWriter, ByVal cols As List(Of ColInfo), ByVal rows As List(Of Object()))
        w.B(&H81)
        w.U16(cols.Count)
        For i As Integer = 0 To cols.Count - 1
            Dim c = cols(i)
            w.I32(0)
            w.U16(&H1)
            Select Case c.Kind
                Case ColKind.Int : w.B(&H26) : w.B(4)
                Case ColKind.BigInt : w.B(&H26) : w.B(8)
                Case ColKind.Bit : w.B(&H68) : w.B(1)
                Case ColKind.Float : w.B(&H6D) : w.B(8)
                Case ColKind.Money : w.B(&H6E) : w.B(8)
                Case ColKind.DateTime : w.B(&H6F) : w.B(8)
                Case Else
                    ' SQL Server reports a string column's declared length. Here every other kind
                    ' of column is described as nchar or nvarchar, and the length is the largest
                    ' of the known size and the longest value in the rows, capped at 4000
                    ' characters.
                    Dim maxChars = Math.Max(1, Math.Min(4000, c.Size))
                    For Each r In rows
                        If Not IsNull(r(i)) Then maxChars = Math.Max(maxChars, Math.Min(4000, ToText(r(i)).Length))
                    Next
                    c.Size = maxChars
                    w.B(If(c.Kind = ColKind.NChar, CByte(&HEF), CByte(&HE7)))
                    w.U16(maxChars * 2)
                    w.Bytes(Collation)
            End Select
            w.BVarChar(c.Name)
        Next
    End Sub

    Private Shared ReadOnly BaseDate As New DateTime(1900, 1, 1)

    Private Sub Row(ByVal w As TokenWriter, ByVal cols As List(Of ColInfo), ByVal row() As Object)
        w.B(&HD1)
        For i As Integer = 0 To cols.Count - 1
            Dim v = row(i)
            Dim c = cols(i)
            Select Case c.Kind
                Case ColKind.NVarChar, ColKind.NChar
                    If IsNull(v) Then
                        w.U16(&HFFFF)
                    Else
                        Dim s As String
                        Dim d As DateTime
                        If TypeOf v Is DateTime Then
                            d = CType(v, DateTime)
                            s = d.ToString(SqlValues.DateFormat, Inv)
                        ElseIf TypeOf v Is Boolean Then
                            s = If(CBool(v), "1", "0")
                        Else
                            s = ToText(v)
                        End If
                        If c.Kind = ColKind.NChar Then s = s.PadRight(c.Size)
                        If s.Length > c.Size Then s = s.Substring(0, c.Size)
                        Dim bytes = Encoding.Unicode.GetBytes(s)
                        w.U16(bytes.Length)
                        w.Bytes(bytes)
                    End If
                Case Else
                    If IsNull(v) Then
                        w.B(0)
                        Continue For
                    End If
                    Select Case c.Kind
                        Case ColKind.Int
                            w.B(4) : w.I32(CInt(ToInt64(v)))
                        Case ColKind.BigInt
                            w.B(8) : w.I64(ToInt64(v))
                        Case ColKind.Bit
                            w.B(1) : w.B(If(ToBool(v), CByte(1), CByte(0)))
                        Case ColKind.Float
                            w.B(8) : w.F64(Convert.ToDouble(v, Inv))
                        Case ColKind.Money
                            Dim m = Math.Round(ToDecimal(v), 4, MidpointRounding.AwayFromZero)
                            Dim units = CLng(m * 10000D)
                            w.B(8) : w.I32(CInt(units >> 32)) : w.U32(CUInt(units And &HFFFFFFFFL))
                        Case ColKind.DateTime
                            Dim d = ToDate(v)
                            Dim days = CInt((d.Date - BaseDate).TotalDays)
                            Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3, MidpointRounding.AwayFromZero))
                            If ticks >= 25920000L Then
                                days += 1
                                ticks = 0
                            End If
                            w.B(8) : w.I32(days) : w.U32(CUInt(ticks))
                    End Select
            End Select
        Next
    End Sub

    Private Shared Function ToInt64(ByVal v As Object) As Long
        If TypeOf v Is String Then Return CLng(Decimal.Parse(CStr(v).Trim(), Globalization.NumberStyles.Float, Inv))
        If TypeOf v Is Double Then Return CLng(Math.Truncate(CDbl(v)))
        If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
        Return Convert.ToInt64(v, Inv)
    End Function

    Private Shared Function ToBool(ByVal v As Object) As Boolean
        If TypeOf v Is Boolean Then Return CBool(v)
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim()
            Return s = "1" OrElse s.Equals("true", StringComparison.OrdinalIgnoreCase)
        End If
        Return Convert.ToDouble(v, Inv) <> 0
    End Function

    Private Shared Function ToDecimal(ByVal v As Object) As Decimal
        If TypeOf v Is Double Then Return CDec(CDbl(v))
        If TypeOf v Is String Then Return Decimal.Parse(CStr(v).Trim(), Globalization.NumberStyles.Float, Inv)
        Return Convert.ToDecimal(v, Inv)
    End Function

    ' ---------------------------------------------------------------- requests

    Private Sub PreLogin(ByVal p() As Byte)
        Dim opts As New List(Of KeyValuePair(Of Byte, Byte()))
        opts.Add(New KeyValuePair(Of Byte, Byte())(0, New Byte() {10, 0, 6, &H40, 0, 0}))
        ' Encryption is answered as not supported whatever the client's prelogin asks, so the
        ' session stays on plain TCP. SQL Server can negotiate TLS here.
        opts.Add(New KeyValuePair(Of Byte, Byte())(1, New Byte() {2}))
        opts.Add(New KeyValuePair(Of Byte, Byte())(2, New Byte() {0}))
        opts.Add(New KeyValuePair(Of Byte, Byte())(4, New Byte() {0}))
        Dim w As New TokenWriter
        Dim off = opts.Count * 5 + 1
        For Each o In opts
            w.B(o.Key)
            w.B(CByte(off >> 8)) : w.B(CByte(off And &HFF))
            w.B(0) : w.B(CByte(o.Value.Length))
            off += o.Value.Length
        Next
        w.B(&HFF)
        For Each o In opts
            w.Bytes(o.Value)
        Next
        Send(w)
    End Sub

    Private Sub Login(ByVal p() As Byte)
        Dim r As New PayloadReader(p, 4)
        Dim ver = r.U32()
        Dim requested = r.I32()
        If requested >= 512 AndAlso requested <= 32767 Then packetSize = requested
        ' TDS versions are written little-endian in LOGIN7; 7.4 = 0x74000004
        tdsVersion = If(ver >= &H74000004UI OrElse ver < &H70000000UI, &H74000004UI, ver)
        Dim field = Function(offsetPos As Integer) As String
                        Dim o = BitConverter.ToUInt16(p, offsetPos)
                        Dim l = BitConverter.ToUInt16(p, offsetPos + 2)
                        If l = 0 Then Return ""
                        Return Encoding.Unicode.GetString(p, o, l * 2)
                    End Function
        ' The password is never read, and the user name appears only in the failure message.
        ' Whether login succeeds depends only on engine.Login accepting the requested database,
        ' unlike SQL Server, which checks the credentials.
        Dim user = field(40)
        Dim db = field(68)
        Dim w As New TokenWriter
        If Not engine.Login(db) Then
            Message(w, &HAA, 4060, 11, "Cannot open database """ & db & """ requested by the login. The login failed.")
            Message(w, &HAA, 18456, 14, "Login failed for user '" & user & "'.")
            Done(w, &HFD, &H2, 0, 0)
            Send(w)
            Return
        End If
        EnvString(w, 1, engine.CurrentDb, "master")
        Message(w, &HAB, 5701, 0, "Changed database context to '" & engine.CurrentDb & "'.")
        EnvBytes(w, 7, Collation, New Byte() {})
        EnvString(w, 2, "us_english", "")
        Message(w, &HAB, 5703, 0, "Changed language setting to us_english.")
        EnvString(w, 4, packetSize.ToString(Inv), "4096")
        Dim ack As New TokenWriter
        ack.B(1)
        ack.B(CByte(tdsVersion >> 24)) : ack.B(CByte((tdsVersion >> 16) And &HFF)) : ack.B(CByte((tdsVersion >> 8) And &HFF)) : ack.B(CByte(tdsVersion And &HFF))
        ack.BVarChar("Microsoft SQL Server")
        ack.B(10) : ack.B(0) : ack.B(6) : ack.B(&H40)
        w.B(&HAD)
        w.U16(ack.Length)
        w.Bytes(ack.ToArray())
        Done(w, &HFD, 0, 0, 0)
        Send(w)
    End Sub

    Private Function SkipHeaders(ByVal p() As Byte) As Integer
        If tdsVersion < &H72000000UI OrElse p.Length < 4 Then Return 0
        Dim total = BitConverter.ToInt32(p, 0)
        If total < 4 OrElse total > p.Length Then Return 0
        Return total
    End Function

    Private Sub Batch(ByVal p() As Byte)
        Dim start = SkipHeaders(p)
        Dim sql = Encoding.Unicode.GetString(p, start, p.Length - start)
        Dim w As New TokenWriter
        RunSql(w, sql, New List(Of ParamValue), False)
        Send(w)
    End Sub

    ''' <summary>Runs the statements and writes their tokens; DONE for a batch, DONEINPROC inside an RPC.</summary>
    Private Sub RunSql(ByVal w As TokenWriter, ByVal sql As String, ByVal params As List(Of ParamValue), ByVal inProc As Boolean)
        Dim doneToken As Byte = If(inProc, CByte(&HFF), CByte(&HFD))
        Dim pending As StmtResult = Nothing
        Dim flush = Sub(more As Boolean)
                        If pending Is Nothing Then Return
                        Dim st = If(more OrElse inProc, 1, 0) Or If(pending.HasCount, &H10, 0)
                        Done(w, doneToken, st, pending.CurCmd, pending.Count)
                        pending = Nothing
                    End Sub
        Dim failed As Boolean = False
        Try
            engine.Execute(sql, params, Sub(o As Object)
                                            If TypeOf o Is StmtResult Then
                                                flush(True)
                                                Dim res = CType(o, StmtResult)
                                                If res.Columns IsNot Nothing Then
                                                    ColMetadata(w, res.Columns, res.Rows)
                                                    For Each rw In res.Rows
                                                        Row(w, res.Columns, rw)
                                                    Next
                                                End If
                                                pending = res
                                            ElseIf TypeOf o Is InfoMsg Then
                                                Dim m = CType(o, InfoMsg)
                                                Message(w, &HAB, m.Number, 0, m.Text)
                                            ElseIf TypeOf o Is DbChange Then
                                                Dim d = CType(o, DbChange)
                                                EnvString(w, 1, d.NewName, d.OldName)
                                            End If
                                        End Sub)
        Catch ex As ServerError
            flush(True)
            Message(w, &HAA, ex.Number, ex.Cls, ex.Message)
            Done(w, doneToken, If(inProc, 1, 0) Or &H2, 0, 0)
            failed = True
        Catch ex As Exception
            flush(True)
            Message(w, &HAA, 50000, 16, ex.Message)
            Done(w, doneToken, If(inProc, 1, 0) Or &H2, 0, 0)
            failed = True
        End Try
        If failed Then Return
        If pending Is Nothing AndAlso Not inProc Then
            Done(w, doneToken, 0, 0, 0)
        Else
            flush(False)
        End If
    End Sub

    Private Sub Rpc(ByVal p() As Byte)
        Dim r As New PayloadReader(p, SkipHeaders(p))
        Dim nameLen = r.U16()
        Dim procName As String
        If nameLen = &HFFFF Then
            Dim id = r.U16()
            procName = If(id = 10, "sp_executesql", "#" & id)
        Else
            procName = r.UStr(nameLen)
        End If
        r.U16() ' option flags
        Dim params As New List(Of ParamValue)
        While Not r.AtEnd
            If r.Data(r.Pos) = &H80 OrElse r.Data(r.Pos) = &HFF Then Exit While
            Dim nl = r.B()
            Dim name = r.UStr(nl)
            r.B() ' status flags
            params.Add(ReadParam(r, name))
        End While
        Dim w As New TokenWriter
        If procName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Dim sql = Convert.ToString(params(0).Value)
            RunSql(w, sql, params.Skip(2).ToList(), True)
        Else
            RunSql(w, "EXEC " & procName, params, True)
        End If
        ' The return status is always 0 and no output parameter values are sent back, whatever the
        ' statements did, unlike SQL Server, which returns them.
        w.B(&H79)
        w.I32(0)
        Done(w, &HFE, 0, &HE0, 0)
        Send(w)
    End Sub

    ''' <summary>One RPC parameter: TYPE_INFO then value, as SqlClient sends them.</summary>
    Private Function ReadParam(ByVal r As PayloadReader, ByVal name As String) As ParamValue
        Dim pv As New ParamValue With {.Name = name}
        Dim type = r.B()
        Dim v As Object = DBNull.Value
        Select Case type
            Case &H30, &H32, &H34, &H38, &H7F, &H3B, &H3E, &H3C, &H7A, &H3D, &H3A
                v = FixedValue(r, type, FixedLen(type))
            Case &H26, &H68, &H6D, &H6E, &H6F
                r.B()
                Dim l = r.B()
                If l > 0 Then v = FixedValue(r, type, l)
            Case &H6A, &H6C
                r.B()
                r.B() ' precision
                Dim scale = r.B()
                Dim l = r.B()
                If l > 0 Then
                    Dim sign = r.B()
                    Dim mag = r.Take(l - 1)
                    Dim big As Decimal = 0
                    For k As Integer = mag.Length - 1 To 0 Step -1
                        big = big * 256D + mag(k)
                    Next
                    big = big / CDec(Math.Pow(10, scale))
                    ' SQL Server keeps decimal parameters exact, but here they are passed on as
                    ' Double values, so digits beyond double precision are lost.
                    v = CDbl(If(sign = 0, -big, big))
                End If
            Case &H28
                Dim l = r.B()
                If l > 0 Then
                    Dim b = r.Take(3)
                    v = FormatDate(New DateTime(1, 1, 1).AddDays(b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)))
                End If
            Case &H29, &H2A, &H2B
                Dim scale = r.B()
                Dim l = r.B()
                If l > 0 Then
                    Dim b = r.Take(l)
                    Dim tl = If(type = &H2A, l - 3, If(type = &H2B, l - 5, l))
                    Dim t As Long = 0
                    For k As Integer = tl - 1 To 0 Step -1
                        t = (t << 8) Or b(k)
                    Next
                    Dim timeTicks = t * CLng(Math.Pow(10, 7 - scale))
                    If type = &H29 Then
                        v = FormatDate(New DateTime(1900, 1, 1).AddTicks(timeTicks))
                    Else
                        Dim days = b(tl) Or (CInt(b(tl + 1)) << 8) Or (CInt(b(tl + 2)) << 16)
                        v = FormatDate(New DateTime(1, 1, 1).AddDays(days).AddTicks(timeTicks))
                    End If
                End If
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim maxLen = r.U16()
                Dim coll() As Byte = Nothing
                If type <> &HA5 AndAlso type <> &HAD Then coll = r.Take(5)
                Dim bytes() As Byte = Nothing
                If maxLen = &HFFFF Then
                    bytes = ReadPlp(r)
                Else
                    Dim l = r.U16()
                    If l <> &HFFFF Then bytes = r.Take(l)
                End If
                If bytes IsNot Nothing Then
                    If type = &HE7 OrElse type = &HEF Then
                        v = Encoding.Unicode.GetString(bytes)
                    ElseIf type = &HA7 OrElse type = &HAF Then
                        v = CodePage(coll).GetString(bytes)
                    Else
                        v = bytes
                    End If
                End If
                pv.IsString = (type <> &HA5 AndAlso type <> &HAD)
            Case &H23, &H63, &H22
                r.I32()
                Dim coll() As Byte = Nothing
                If type <> &H22 Then coll = r.Take(5)
                Dim l = r.I32()
                If l <> -1 Then
                    Dim bytes = r.Take(l)
                    v = If(type = &H63, Encoding.Unicode.GetString(bytes), If(type = &H23, CodePage(coll).GetString(bytes), CObj(bytes)))
                End If
                pv.IsString = (type <> &H22)
            Case &H24
                r.B()
                Dim l = r.B()
                If l > 0 Then v = New Guid(r.Take(l)).ToString()
            Case Else
                Throw New InvalidDataException("parameter type 0x" & type.ToString("X2") & " not handled")
        End Select
        pv.Value = v
        Return pv
    End Function

    Private Shared Function FixedLen(ByVal type As Byte) As Integer
        Select Case type
            Case &H30, &H32 : Return 1
            Case &H34 : Return 2
            Case &H38, &H3B, &H7A, &H3A : Return 4
            Case Else : Return 8
        End Select
    End Function

    ''' <summary>A fixed-size value as SQLite takes it: integers, doubles, datetime text.</summary>
    Private Function FixedValue(ByVal r As PayloadReader, ByVal type As Byte, ByVal l As Integer) As Object
        Select Case type
            Case &H26, &H30, &H34, &H38, &H7F
                Select Case l
                    Case 1 : Return CLng(r.B())
                    Case 2 : Return CLng(BitConverter.ToInt16(r.Take(2), 0))
                    Case 4 : Return CLng(r.I32())
                    Case Else : Return r.I64()
                End Select
            Case &H32, &H68
                Return CLng(If(r.B() <> 0, 1, 0))
            Case &H3B, &H3E, &H6D
                If l = 4 Then Return CDbl(BitConverter.ToSingle(r.Take(4), 0))
                Return BitConverter.ToDouble(r.Take(8), 0)
            Case &H3C, &H7A, &H6E
                If l = 4 Then Return CDbl(CDec(r.I32()) / 10000D)
                Dim hi = r.I32()
                Dim lo = r.U32()
                Dim units = (CLng(hi) << 32) Or lo
                Return CDbl(CDec(units) / 10000D)
            Case &H3D, &H3A, &H6F
                If l = 4 Then
                    Dim days = r.U16()
                    Dim mins = r.U16()
                    Return FormatDate(BaseDate.AddDays(days).AddMinutes(mins))
                End If
                Dim d = r.I32()
                Dim t = r.U32()
                Dim ms = CLng(Math.Round(t / 0.3, MidpointRounding.AwayFromZero))
                Return FormatDate(BaseDate.AddDays(d).AddMilliseconds(ms))
        End Select
        Return DBNull.Value
    End Function

    Private Shared Function ReadPlp(ByVal r As PayloadReader) As Byte()
        Dim total = r.I64()
        If total = -1 Then Return Nothing
        Dim ms As New MemoryStream
        While True
            Dim l = r.I32()
            If l = 0 Then Exit While
            Dim b = r.Take(l)
            ms.Write(b, 0, b.Length)
        End While
        Return ms.ToArray()
    End Function

    Private Shared Function CodePage(ByVal coll() As Byte) As Encoding
        Try
            Dim lcid = coll(0) Or (CInt(coll(1)) << 8) Or (CInt(coll(2) And &HF) << 16)
            If lcid = 0 Then Return Encoding.GetEncoding(1252)
            Return Encoding.GetEncoding(New Globalization.CultureInfo(lcid).TextInfo.ANSICodePage)
        Catch
            Return Encoding.GetEncoding(932)
        End Try
    End Function

    Private Sub TransMgr(ByVal p() As Byte)
        Dim r As New PayloadReader(p, SkipHeaders(p))
        Dim req = r.U16()
        Dim w As New TokenWriter
        Try
            Select Case req
                Case 5
                    ' Any isolation level or transaction name carried by the begin request is
                    ' ignored.
                    engine.BeginTran()
                    BeginEnv(w)
                Case 7, 8
                    Dim nl = r.B()
                    r.UStr(nl)
                    Dim flags As Byte = If(r.AtEnd, CByte(0), r.B())
                    Dim old = BitConverter.GetBytes(tranId)
                    If req = 7 Then engine.CommitTran() Else engine.RollbackTran()
                    EnvBytes(w, If(req = 7, CByte(9), CByte(10)), New Byte() {}, old)
                    tranId = 0
                    If (flags And 1) <> 0 Then
                        engine.BeginTran()
                        BeginEnv(w)
                    End If
                Case 9
                    ' savepoints are not used by the program; accepted
                Case Else
                    Throw New ServerError(8501, 16, "Transaction manager request " & req & " is not supported.")
            End Select
            Done(w, &HFD, 0, 0, 0)
        Catch ex As ServerError
            Message(w, &HAA, ex.Number, ex.Cls, ex.Message)
            Done(w, &HFD, 2, 0, 0)
        End Try
        Send(w)
    End Sub

    Private Sub BeginEnv(ByVal w As TokenWriter)
        tranId = Threading.Interlocked.Increment(tranCounter)
        EnvBytes(w, 8, BitConverter.GetBytes(tranId), New Byte() {})
    End Sub
End Class
