' Stands in for Microsoft SQL Server for WelroRen on this machine: one TDS 7.4 client connection
' (PRELOGIN, LOGIN7, SQL batch, RPC sp_executesql, transaction manager, attention) run on SQLite.
' Packet headers are big-endian, everything inside little-endian; replies go in packet type 4.
Imports System.IO
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text
Imports System.Globalization
Imports Microsoft.Data.Sqlite

Public Class Session
    Public Db As SqliteConnection
    Public LastError As String
    Private ReadOnly Client As TcpClient
    Private Net As NetworkStream
    Private ReadOnly Out As New MemoryStream()
    Private ReadOnly W As New BinaryWriter(Out, Encoding.Unicode)
    Private TranId As Long, TranCount As Long
    Private Pending As Integer() ' the last DONE of a batch, written with MORE when another follows
    Private ReadOnly DeclTypes As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34} ' SQL_Latin1_General_CP1_CI_AS
    Private Const KInt = 1, KBig = 2, KBit = 3, KFloat = 4, KDec = 5, KDate = 6, KStr = 7, KLongStr = 8, KBin = 9

    Public Sub New(c As TcpClient)
        Client = c
    End Sub

    Public Sub Run()
        Try
            Net = Client.GetStream()
            Do
                Dim type = 0, status = 0
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                ' Status bit 8 (reset connection) only rolls back an open transaction here; SQL
                ' Server also restores the session's SET options and drops its temporary objects.
                If (status And 8) <> 0 AndAlso TranId <> 0 Then Exec("ROLLBACK", True) : TranId = 0
                Select Case type
                    Case &H12 : PreLogin()
                    Case &H10 : Login(msg)
                    Case 1 : Batch(msg)
                    Case 3 : Rpc(msg)
                    Case 14 : TransactionRequest(msg)
                    Case 6 : Done(&HFD, &H20, 0, 0)
                    Case Else : SendError("unsupported TDS packet type " & type) : Done(&HFD, 2, 0, 0)
                End Select
                Flush()
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine("connection failed: " & ex.ToString())
        Finally
            If Db IsNot Nothing Then Db.Close()
            Client.Close()
        End Try
    End Sub

    ' ---------- packets ----------
    Private Function ReadMessage(ByRef type As Integer, ByRef status As Integer) As Byte()
        Dim body As New MemoryStream(), h(7) As Byte
        Do
            If Not ReadFull(h) Then Return Nothing
            If body.Length = 0 Then type = h(0) : status = h(1)
            Dim data((h(2) * 256 + h(3)) - 9) As Byte
            If Not ReadFull(data) Then Return Nothing
            body.Write(data, 0, data.Length)
            If (h(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadFull(buf As Byte()) As Boolean
        Dim n = 0
        While n < buf.Length
            Dim k = Net.Read(buf, n, buf.Length - n)
            If k <= 0 Then Return False
            n += k
        End While
        Return True
    End Function

    Private Sub Flush()
        Dim data = Out.ToArray(), pos = 0, id = 1
        Out.SetLength(0)
        Do
            Dim n = Math.Min(4088, data.Length - pos)
            Dim pk(n + 7) As Byte
            pk(0) = 4 : pk(1) = CByte(If(pos + n >= data.Length, 1, 0))
            pk(2) = CByte((n + 8) >> 8) : pk(3) = CByte((n + 8) And 255) : pk(5) = 51 : pk(6) = CByte(id And 255)
            Array.Copy(data, pos, pk, 8, n)
            Net.Write(pk, 0, pk.Length)
            pos += n : id += 1
        Loop While pos < data.Length
    End Sub

    ' ---------- token writers ----------
    Private Sub BVarChar(s As String)
        W.Write(CByte(s.Length)) : W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub Token(tok As Byte, body As Action(Of BinaryWriter))
        Dim ms As New MemoryStream(), bw As New BinaryWriter(ms)
        body(bw)
        W.Write(tok) : W.Write(CUShort(ms.Length)) : W.Write(ms.ToArray())
    End Sub

    Private Sub EnvChange(type As Byte, newVal As Byte(), oldVal As Byte(), Optional asText As Boolean = False)
        Token(&HE3, Sub(b)
                        b.Write(type)
                        b.Write(CByte(If(asText, newVal.Length \ 2, newVal.Length))) : b.Write(newVal)
                        b.Write(CByte(If(asText, oldVal.Length \ 2, oldVal.Length))) : b.Write(oldVal)
                    End Sub)
    End Sub

    Private Sub Done(tok As Integer, status As Integer, cmd As Integer, count As Long)
        W.Write(CByte(tok)) : W.Write(CUShort(status)) : W.Write(CUShort(cmd)) : W.Write(count)
    End Sub

    Private Sub SendError(msg As String, Optional number As Integer = 50000)
        LastError = msg
        Token(&HAA, Sub(b)
                        b.Write(number) : b.Write(CByte(1)) : b.Write(CByte(16))
                        b.Write(CUShort(msg.Length)) : b.Write(Encoding.Unicode.GetBytes(msg))
                        b.Write(CByte(8)) : b.Write(Encoding.Unicode.GetBytes("WELROREN"))
                        b.Write(CByte(0)) : b.Write(1)
                    End Sub)
    End Sub

    ' ---------- login ----------
    Private Sub PreLogin()
        ' Encryption is answered as not supported (2) and MARS as off, so no TLS handshake
        ' follows, while SQL Server can require encryption.
        Dim opts = {New Byte() {&HF, 0, &H7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim offset = opts.Length * 5 + 1
        For i = 0 To opts.Length - 1
            W.Write(CByte(i)) : W.Write(CByte(offset >> 8)) : W.Write(CByte(offset And 255))
            W.Write(CByte(0)) : W.Write(CByte(opts(i).Length))
            offset += opts(i).Length
        Next
        W.Write(CByte(&HFF))
        For Each o In opts : W.Write(o) : Next
    End Sub

    Private Sub Login(msg As Byte())
        ' Only the database name is read from the LOGIN7 record; user name and password are never
        ' checked, where SQL Server refuses a login it cannot authenticate.
        Dim ib = BitConverter.ToUInt16(msg, 68), cch = BitConverter.ToUInt16(msg, 70)
        Dim dbName = If(cch > 0, Encoding.Unicode.GetString(msg, ib, cch * 2), "WelroRen")
        Db = OpenDb()
        EnvChange(1, Encoding.Unicode.GetBytes(dbName), Encoding.Unicode.GetBytes("master"), True)
        EnvChange(7, Collation, {})
        EnvChange(4, Encoding.Unicode.GetBytes("4096"), Encoding.Unicode.GetBytes("4096"), True)
        Token(&HAD, Sub(b)
                        b.Write(CByte(1)) : b.Write(New Byte() {&H74, 0, 0, 4})
                        b.Write(CByte(20)) : b.Write(Encoding.Unicode.GetBytes("Microsoft SQL Server"))
                        b.Write(New Byte() {15, 0, 7, &HD0})
                    End Sub)
        Done(&HFD, 0, 0, 0)
    End Sub

    ' ---------- requests ----------
    Private Function SkipHeaders(msg As Byte()) As BinaryReader
        Dim r As New BinaryReader(New MemoryStream(msg), Encoding.Unicode)
        r.BaseStream.Position = BitConverter.ToInt32(msg, 0)
        Return r
    End Function

    Private Sub Batch(msg As Byte())
        Dim r = SkipHeaders(msg)
        Dim sql = Encoding.Unicode.GetString(msg, CInt(r.BaseStream.Position), msg.Length - CInt(r.BaseStream.Position))
        Pending = Nothing
        If Not RunSql(sql, Nothing, False) Then
            Done(&HFD, 2, 0, 0)
        ElseIf Pending IsNot Nothing Then
            Done(&HFD, Pending(0), Pending(1), Pending(2))
        Else
            Done(&HFD, 0, 0, 0)
        End If
    End Sub

    Private Sub Rpc(msg As Byte())
        Dim r = SkipHeaders(msg)
        While r.BaseStream.Position < msg.Length
            Dim nameLen = r.ReadUInt16(), name = ""
            If nameLen = &HFFFF Then name = "#" & r.ReadUInt16() Else name = Encoding.Unicode.GetString(r.ReadBytes(nameLen * 2))
            r.ReadUInt16()
            Dim values As New List(Of Object), names As New List(Of String), missing As String = Nothing
            While r.BaseStream.Position < msg.Length AndAlso msg(CInt(r.BaseStream.Position)) < &H80
                Dim pn = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2)), flags = r.ReadByte()
                Dim v = ReadValue(r)
                If (flags And 2) <> 0 AndAlso missing Is Nothing Then missing = pn
                names.Add(pn.ToLowerInvariant()) : values.Add(v)
            End While
            If r.BaseStream.Position < msg.Length Then r.ReadByte() ' batch separator
            Dim more = If(r.BaseStream.Position < msg.Length, 1, 0), ok = False
            If name <> "#10" AndAlso Not name.EndsWith("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                SendError("Could not find stored procedure '" & name & "'.", 2812)
            ElseIf missing IsNot Nothing Then
                SendError("The parameterized query expects the parameter '" & missing & "', which was not supplied.", 8178)
            Else
                Dim prms As New Dictionary(Of String, Object)
                ' The parameter declaration text in the second parameter is ignored, so values
                ' keep the types they arrived in; the return status is always 0 and OUTPUT
                ' parameters are never sent back, unlike sp_executesql on SQL Server.
                For i = 2 To values.Count - 1 : prms(names(i)) = values(i) : Next
                ok = RunSql(CStr(values(0)), prms, True)
                If ok Then W.Write(CByte(&H79)) : W.Write(0)
            End If
            Done(&HFE, more Or If(ok, 0, 2), 0, 0)
        End While
    End Sub

    Private Sub TransactionRequest(msg As Byte())
        Dim r = SkipHeaders(msg), kind = r.ReadUInt16()
        LastError = Nothing
        Dim old = BitConverter.GetBytes(TranId)
        Select Case kind
            Case 5
                ' BEGIN IMMEDIATE fails while a transaction is already open, so a nested begin
                ' yields an error here where SQL Server just raises the transaction count.
                If Exec("BEGIN IMMEDIATE") Then
                    TranCount += 1 : TranId = TranCount
                    EnvChange(8, BitConverter.GetBytes(TranId), {})
                End If
            Case 7, 8
                If Exec(If(kind = 7, "COMMIT", "ROLLBACK"), kind = 8) OrElse kind = 8 Then
                    TranId = 0
                    EnvChange(CByte(If(kind = 7, 9, 10)), {}, old)
                End If
            Case Else
                SendError("unsupported transaction request " & kind)
        End Select
        Done(&HFD, If(LastError Is Nothing, 0, 2), 0, 0)
        LastError = Nothing
    End Sub

    ' ---------- parameter values ----------
    Private Function ReadValue(r As BinaryReader) As Object
        Dim t = r.ReadByte(), maxLen = 0, scale = 0
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 : maxLen = r.ReadByte()
            Case &H6A, &H6C : r.ReadByte() : r.ReadByte() : scale = r.ReadByte()
            Case &H29, &H2A, &H2B : scale = r.ReadByte()
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                maxLen = r.ReadUInt16()
                If t <> &HA5 AndAlso t <> &HAD Then r.ReadBytes(5)
            Case &H62 : r.ReadInt32()
            Case &H23, &H63, &H22
                maxLen = r.ReadInt32()
                If t <> &H22 Then r.ReadBytes(5)
            Case &H28
            Case Else : Throw New InvalidDataException("unsupported parameter type " & t)
        End Select
        Dim data As Byte()
        If (t = &HE7 OrElse t = &HEF OrElse t = &HA7 OrElse t = &HAF OrElse t = &HA5 OrElse t = &HAD) AndAlso maxLen = &HFFFF Then
            If r.ReadUInt64() = UInt64.MaxValue Then Return DBNull.Value
            Dim ms As New MemoryStream()
            Do
                Dim n = r.ReadInt32()
                If n = 0 Then Exit Do
                ms.Write(r.ReadBytes(n), 0, n)
            Loop
            data = ms.ToArray()
        ElseIf t >= &HA0 Then
            Dim n = r.ReadUInt16()
            If n = &HFFFF Then Return DBNull.Value
            data = r.ReadBytes(n)
        ElseIf t = &H62 Then ' sql_variant: base type, its properties, the value
            Dim n = r.ReadInt32()
            If n = 0 Then Return DBNull.Value
            t = r.ReadByte()
            Dim props = r.ReadBytes(r.ReadByte())
            data = r.ReadBytes(n - 2 - props.Length)
            If t = &H6A OrElse t = &H6C Then scale = props(1)
            If t = &H29 OrElse t = &H2A OrElse t = &H2B Then scale = props(0)
            Dim fixedTypes = {&H30, &H34, &H38, &H7F, &H32, &H3B, &H3E, &H3C, &H7A, &H3A, &H3D}, asNullable = {&H26, &H26, &H26, &H26, &H68, &H6D, &H6D, &H6E, &H6E, &H6F, &H6F}
            If Array.IndexOf(fixedTypes, CInt(t)) >= 0 Then t = CByte(asNullable(Array.IndexOf(fixedTypes, CInt(t))))
        ElseIf t = &H23 OrElse t = &H63 OrElse t = &H22 Then
            Dim n = r.ReadInt32()
            If n = -1 Then Return DBNull.Value
            data = r.ReadBytes(n)
        Else
            Dim n = r.ReadByte()
            If n = 0 Then Return DBNull.Value
            data = r.ReadBytes(n)
        End If
        Select Case t
            Case &HE7, &HEF, &H63 : Return Encoding.Unicode.GetString(data)
            Case &HA7, &HAF, &H23 : Return Encoding.Latin1.GetString(data)
            Case &HA5, &HAD, &H22 : Return data
            Case &H26 : Return If(data.Length = 1, CLng(data(0)), If(data.Length = 2, CLng(BitConverter.ToInt16(data, 0)), If(data.Length = 4, CLng(BitConverter.ToInt32(data, 0)), BitConverter.ToInt64(data, 0))))
            Case &H68 : Return If(data(0) <> 0, 1L, 0L)
            Case &H6D : Return If(data.Length = 4, CDbl(BitConverter.ToSingle(data, 0)), BitConverter.ToDouble(data, 0))
            Case &H6E : Return If(data.Length = 4, BitConverter.ToInt32(data, 0) / 10000.0, ((CLng(BitConverter.ToInt32(data, 0)) << 32) Or BitConverter.ToUInt32(data, 4)) / 10000.0)
            Case &H6F
                If data.Length = 4 Then Return IsoDate(New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(data, 0)).AddMinutes(BitConverter.ToUInt16(data, 2)))
                Return IsoDate(New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(data, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(data, 4) / 0.3)))
            Case &H24 : Return New Guid(data).ToString()
            ' Decimal parameters become Double, so values beyond about 15 significant digits lose
            ' precision, unlike SQL Server's exact decimal.
            Case &H6A, &H6C : Return CDbl(New BigInteger(data.Skip(1).Concat({CByte(0)}).ToArray())) / Math.Pow(10, scale) * If(data(0) = 1, 1, -1)
            Case Else ' date, time, datetime2, datetimeoffset
                Dim tl = If(t = &H28, 0, If(scale <= 2, 3, If(scale <= 4, 4, 5)))
                Dim ticks As Long = 0
                For i = tl - 1 To 0 Step -1 : ticks = ticks * 256 + data(i) : Next
                Dim time = TimeSpan.FromTicks(CLng(ticks * Math.Pow(10, 7 - scale)))
                If t = &H29 Then Return time.ToString("hh\:mm\:ss")
                Dim days = data(tl) Or (CInt(data(tl + 1)) << 8) Or (CInt(data(tl + 2)) << 16)
                Dim d = New DateTime(1, 1, 1).AddDays(days).Add(time)
                If t = &H2B Then d = d.AddMinutes(BitConverter.ToInt16(data, tl + 3))
                Return IsoDate(d)
        End Select
    End Function

    ' ---------- running SQL ----------
    Public Function Exec(sql As String, Optional quiet As Boolean = False) As Boolean
        Try
            Using cmd As New SqliteCommand(sql, Db) : cmd.ExecuteNonQuery() : End Using
            Return True
        Catch ex As Exception
            If Not quiet Then SendError(ex.Message)
            Return False
        End Try
    End Function

    ' Runs one batch; writes result sets and DONE (batch) or DONEINPROC (RPC) tokens. False after an error.
    Public Function RunSql(sql As String, prms As Dictionary(Of String, Object), inProc As Boolean) As Boolean
        Try
            For Each st In TSql.Translate(sql)
                Dim count As Long = 0
                Select Case st.Kind
                    Case "skip" : Continue For
                    Case "synonym"
                        Using cmd As New SqliteCommand("INSERT OR REPLACE INTO __synonyms VALUES (@n, @t)", Db)
                            cmd.Parameters.AddWithValue("@n", st.Arg1) : cmd.Parameters.AddWithValue("@t", st.Arg2)
                            cmd.ExecuteNonQuery()
                        End Using
                        TSql.Synonyms(st.Arg1) = st.Arg2
                        Continue For
                    Case "backup"
                        Dim target = Path.Combine(Path.GetDirectoryName(DbPath), Path.GetFileNameWithoutExtension(st.Arg1.Replace("\"c, "/"c)) & ".bak")
                        If File.Exists(target) Then File.Delete(target)
                        st.Sql = "VACUUM INTO '" & target.Replace("'", "''") & "'"
                    Case "vacuum" : st.Sql = "VACUUM"
                End Select
                If st.Sql.TrimStart().StartsWith("CREATE", StringComparison.OrdinalIgnoreCase) OrElse st.Sql.TrimStart().StartsWith("ALTER", StringComparison.OrdinalIgnoreCase) Then DeclTypes.Clear()
                Using cmd As New SqliteCommand(st.Sql, Db)
                    If prms IsNot Nothing Then
                        For Each p In prms : cmd.Parameters.AddWithValue(p.Key, p.Value) : Next
                    End If
                    Using rd = cmd.ExecuteReader()
                        If rd.FieldCount > 0 Then count = SendRows(rd) Else count = rd.RecordsAffected
                    End Using
                End Using
                ' SET NOCOUNT is dropped by TSql.Translate, so every SELECT, INSERT, DELETE and
                ' UPDATE reports its row count, even where SQL Server would send none.
                Dim status = If(st.Cmd <> 0, &H10, 0)
                If inProc Then
                    Done(&HFF, status Or 1, st.Cmd, Math.Max(count, 0))
                Else
                    If Pending IsNot Nothing Then Done(&HFD, Pending(0) Or 1, Pending(1), Pending(2))
                    Pending = {status, st.Cmd, CInt(Math.Max(count, 0))}
                End If
            Next
            Return True
        Catch ex As Exception
            Console.Error.WriteLine("error: " & ex.Message & " in: " & sql)
            If Pending IsNot Nothing Then Done(&HFD, Pending(0) Or 1, Pending(1), Pending(2)) : Pending = Nothing
            SendError(ex.Message)
            Return False
        End Try
    End Function

    ' ---------- result sets ----------
    Private Function DeclType(table As String, column As String) As String
        Dim key = table & "." & column, res As String = Nothing
        If Not DeclTypes.TryGetValue(key, res) Then
            Using cmd As New SqliteCommand("SELECT name, type FROM pragma_table_info(@t)", Db)
                cmd.Parameters.AddWithValue("@t", table)
                Using r = cmd.ExecuteReader()
                    While r.Read() : DeclTypes(table & "." & r.GetString(0)) = r.GetString(1) : End While
                End Using
            End Using
            DeclTypes.TryGetValue(key, res)
        End If
        Return If(res, "")
    End Function

    Private Function SendRows(rd As SqliteDataReader) As Long
        Dim n = rd.FieldCount, schema = rd.GetSchemaTable()
        Dim rows As New List(Of Object())
        While rd.Read()
            Dim v(n - 1) As Object
            rd.GetValues(v)
            rows.Add(v)
        End While
        Dim kinds(n - 1) As Integer, scales(n - 1) As Integer
        For cc = 0 To n - 1
            Dim c = cc, baseTable = schema.Rows(c)("BaseTableName").ToString(), baseCol = schema.Rows(c)("BaseColumnName").ToString()
            Dim d = If(baseTable <> "", DeclType(baseTable, baseCol), "").ToLowerInvariant()
            Dim k = 0, sc = 0
            If d.StartsWith("bigint") Then
                k = KBig
            ElseIf d.Contains("int") Then
                k = KInt
            ElseIf d.StartsWith("bit") Then
                k = KBit
            ElseIf d.StartsWith("float") OrElse d.StartsWith("real") OrElse d.StartsWith("double") Then
                k = KFloat
            ElseIf d.StartsWith("decimal") OrElse d.StartsWith("numeric") Then
                k = KDec : sc = If(d.Contains(","), CInt(d.Split(","c)(1).Trim(" "c, ")"c)), 0)
            ElseIf d.Contains("money") Then
                k = KDec : sc = 4
            ElseIf d.StartsWith("date") OrElse d.StartsWith("smalldatetime") Then
                ' Every date-like declared type, date and datetime2 included, is sent as an 8-byte
                ' datetime, while SQL Server sends date and datetime2 columns in their own types.
                k = KDate
            ElseIf d.Contains("binary") OrElse d = "image" OrElse d = "blob" Then
                k = KBin
            ElseIf d <> "" Then
                k = KStr
            Else ' an expression: typed from its values
                Dim vals = rows.Select(Function(x) x(c)).Where(Function(x) Not TypeOf x Is DBNull).ToList()
                If vals.Count > 0 AndAlso vals.All(Function(x) TypeOf x Is Long) Then
                    k = KInt
                ElseIf vals.Count > 0 AndAlso vals.All(Function(x) TypeOf x Is Long OrElse TypeOf x Is Double) Then
                    k = KDec : sc = Math.Max(2, vals.Max(Function(x) If(TypeOf x Is Double, (CDbl(x).ToString("0.####", CultureInfo.InvariantCulture) & ".").Split("."c)(1).Length, 0)))
                ElseIf vals.Count > 0 AndAlso TypeOf vals(0) Is Byte() Then
                    k = KBin
                Else
                    Dim dt As DateTime
                    k = If(vals.Count > 0 AndAlso vals.All(Function(x) TypeOf x Is String AndAlso CStr(x).Length >= 19 AndAlso ParseDate(x, dt)), KDate, KStr)
                End If
            End If
            For Each row In rows : row(c) = ToClr(row(c), k, sc) : Next
            If k = KInt AndAlso rows.Any(Function(x) x(c) IsNot Nothing AndAlso (CLng(x(c)) > Integer.MaxValue OrElse CLng(x(c)) < Integer.MinValue)) Then k = KBig
            If k = KStr AndAlso rows.Any(Function(x) TypeOf x(c) Is String AndAlso CStr(x(c)).Length > 4000) Then k = KLongStr
            kinds(c) = k : scales(c) = sc
        Next
        ' COLMETADATA
        W.Write(CByte(&H81)) : W.Write(CUShort(n))
        For c = 0 To n - 1
            W.Write(0) : W.Write(CUShort(1))
            Select Case kinds(c)
                Case KInt, KBig : W.Write(CByte(&H26)) : W.Write(CByte(If(kinds(c) = KInt, 4, 8)))
                Case KBit : W.Write(CByte(&H68)) : W.Write(CByte(1))
                Case KFloat : W.Write(CByte(&H6D)) : W.Write(CByte(8))
                ' Decimal and money columns always go out as decimal(38, scale), money included,
                ' while SQL Server reports each column's declared precision and type.
                Case KDec : W.Write(CByte(&H6A)) : W.Write(CByte(17)) : W.Write(CByte(38)) : W.Write(CByte(scales(c)))
                Case KDate : W.Write(CByte(&H6F)) : W.Write(CByte(8))
                ' Strings go out as nvarchar of 8000 bytes or nvarchar(max), whatever length or
                ' varchar type the column declares, unlike SQL Server, which reports the declared
                ' type.
                Case KStr : W.Write(CByte(&HE7)) : W.Write(CUShort(8000)) : W.Write(Collation)
                Case KLongStr : W.Write(CByte(&HE7)) : W.Write(CUShort(&HFFFF)) : W.Write(Collation)
                Case KBin : W.Write(CByte(&HA5)) : W.Write(CUShort(&HFFFF))
            End Select
            Dim name = rd.GetName(c)
            ' Names holding a parenthesis go out empty, as SQL Server does for unnamed
            ' expressions, but an alias holding one is blanked too.
            BVarChar(If(name.Contains("("), "", name))
        Next
        ' ROWs
        For Each row In rows
            W.Write(CByte(&HD1))
            For c = 0 To n - 1
                Dim v = row(c)
                Select Case kinds(c)
                    Case KInt : If v Is Nothing Then W.Write(CByte(0)) Else W.Write(CByte(4)) : W.Write(CInt(v))
                    Case KBig : If v Is Nothing Then W.Write(CByte(0)) Else W.Write(CByte(8)) : W.Write(CLng(v))
                    Case KBit : If v Is Nothing Then W.Write(CByte(0)) Else W.Write(CByte(1)) : W.Write(CByte(If(CBool(v), 1, 0)))
                    Case KFloat : If v Is Nothing Then W.Write(CByte(0)) Else W.Write(CByte(8)) : W.Write(CDbl(v))
                    Case KDec
                        If v Is Nothing Then
                            W.Write(CByte(0))
                        Else
                            Dim m = New BigInteger(Math.Round(CDec(v), scales(c), MidpointRounding.AwayFromZero) * CDec(Math.Pow(10, scales(c))))
                            Dim b = BigInteger.Abs(m).ToByteArray()
                            W.Write(CByte(17)) : W.Write(CByte(If(m.Sign < 0, 0, 1))) : W.Write(b.Concat(New Byte(15) {}).Take(16).ToArray())
                        End If
                    Case KDate
                        If v Is Nothing Then
                            W.Write(CByte(0))
                        Else
                            Dim d = CDate(v)
                            W.Write(CByte(8)) : W.Write(CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)) : W.Write(CUInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                        End If
                    Case KStr
                        If v Is Nothing Then W.Write(CUShort(&HFFFF)) Else W.Write(CUShort(CStr(v).Length * 2)) : W.Write(Encoding.Unicode.GetBytes(CStr(v)))
                    Case KLongStr, KBin
                        If v Is Nothing Then
                            W.Write(UInt64.MaxValue)
                        Else
                            Dim b = If(kinds(c) = KBin, CType(v, Byte()), Encoding.Unicode.GetBytes(CStr(v)))
                            W.Write(CULng(b.Length))
                            If b.Length > 0 Then W.Write(b.Length) : W.Write(b)
                            W.Write(0)
                        End If
                End Select
            Next
        Next
        Return rows.Count
    End Function

    ' A stored SQLite value as the .NET value of the column's SQL Server type (Nothing for NULL).
    Private Shared Function ToClr(v As Object, k As Integer, scale As Integer) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        Dim s = TryCast(v, String)
        Try
            Select Case k
                Case KInt, KBig
                    If s IsNot Nothing Then Return If(s.Trim() = "", 0L, CLng(Num(s)))
                    Return CLng(v)
                Case KBit
                    ' Bit text other than 1, 0, true or false reads as NULL, and any conversion
                    ' failure in this function gives NULL instead of SQL Server's conversion
                    ' error.
                    If s IsNot Nothing Then Return If(BitValue(s) < 0, Nothing, BitValue(s) = 1)
                    Return CDbl(v) <> 0
                Case KFloat : Return If(s IsNot Nothing, CDbl(Num(s)), CDbl(v))
                Case KDec : Return If(s IsNot Nothing, Num(s), CDec(v))
                Case KDate
                    Dim d As DateTime
                    Return If(ParseDate(v, d), CType(d, Object), Nothing)
                Case KBin : Return If(TypeOf v Is Byte(), v, Encoding.Unicode.GetBytes(v.ToString()))
                Case Else
                    If TypeOf v Is Double Then Return CDbl(v).ToString(CultureInfo.InvariantCulture)
                    If TypeOf v Is Byte() Then Return Encoding.Unicode.GetString(CType(v, Byte()))
                    Return v.ToString()
            End Select
        Catch ex As Exception
            Return Nothing
        End Try
    End Function

    ' Number text as stored, with "." or the Brazilian "," as decimal separator.
    Private Shared Function Num(s As String) As Decimal
        s = s.Trim()
        If s.Contains(",") Then s = s.Replace(".", "").Replace(",", ".")
        Return Decimal.Parse(s, NumberStyles.Float, CultureInfo.InvariantCulture)
    End Function
End Class
