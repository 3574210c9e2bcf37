' Stand-in for Microsoft SQL Server: listens on 127.0.0.1:1433, speaks the part of TDS 7.4 that
' System.Data.SqlClient uses (PRELOGIN without encryption, LOGIN7, SQL batches, RPC calls of stored
' procedures and of sp_executesql) and hands every call on to MariaDB through MySqlConnector.
' Written from the public protocol documentation (MS-TDS). It does no work of its own.
Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text
Imports System.Threading
Imports MySqlConnector

Module SqlServerMain
    Sub Main()
        CultureInfo.DefaultThreadCurrentCulture = CultureInfo.InvariantCulture
        Encoding.RegisterProvider(CodePagesEncodingProvider.Instance)
        Dim listener As New TcpListener(IPAddress.Loopback, 1433)
        listener.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1:1433")
        Do
            Dim client = listener.AcceptTcpClient()
            Dim t As New Thread(Sub() Call New TdsSession(client).Run())
            t.IsBackground = True
            t.Start()
        Loop
    End Sub
End Module

' TYPE_INFO of a column or parameter
Class TdsType
    Public Token As Byte, Len As Integer, Prec As Byte, Scale As Byte, Coll As Byte()
End Class

Class RpcParam
    Public Name As String, Status As Byte, Type As TdsType, Value As Object
End Class

Class TdsSession
    Const INTN = &H26, BITN = &H68, FLTN = &H6D, MONEYN = &H6E, DATETIMN = &H6F, DECIMALN = &H6A, NUMERICN = &H6C
    Const GUIDT = &H24, DATEN = &H28, TIMEN = &H29, DATETIME2N = &H2A
    Const NVARCHAR = &HE7, BIGVARCHAR = &HA7, BIGCHAR = &HAF, NCHAR = &HEF, BIGVARBIN = &HA5, BIGBINARY = &HAD
    Const NTEXT = &H63, TEXT = &H23, IMAGE = &H22
    Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34} ' SQL_Latin1_General_CP1_CI_AS
    Shared ReadOnly Base1900 As New DateTime(1900, 1, 1)

    ReadOnly client As TcpClient
    ReadOnly net As NetworkStream
    Dim packetSize As Integer = 4096
    Dim packetId As Byte
    Dim db As MySqlConnection
    Dim out As BinaryWriter

    Sub New(c As TcpClient)
        client = c
        net = c.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim status As Byte
                Dim type As Byte
                Dim payload = ReadMessage(type, status)
                If payload Is Nothing Then Exit Do
                out = New BinaryWriter(New MemoryStream(), Encoding.Unicode)
                If (status And &H8) <> 0 Then Env(18, New Byte() {0}, New Byte() {0}) ' reset connection acknowledged
                Select Case type
                    Case 18 : PreLogin()
                    Case 16 : Login(payload)
                    Case 1 : Batch(payload)
                    Case 3 : Rpc(payload)
                    ' An attention gets a bare DONE with the attention flag, and nothing is
                    ' cancelled. Each request here has already finished before the next message is
                    ' read, whereas SQL Server stops the batch that is still running.
                    Case 6 : Done(&HFD, &H20, 0, 0)
                    Case Else
                        [Error](0, 16, "TDS message type " & type & " not supported")
                        Done(&HFD, 2, 0, 0)
                End Select
                Send(CType(out.BaseStream, MemoryStream).ToArray())
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine(ex)
        Finally
            If db IsNot Nothing Then db.Dispose()
            client.Close()
        End Try
    End Sub

    ' ---- packets ----
    Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream()
        Dim first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim body = ReadExact(h(2) * 256 + h(3) - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim k = net.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    Sub Send(data As Byte())
        Dim pos = 0
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            ' The SPID bytes of every packet header are always 0 in this stub, where SQL Server
            ' puts the session's process ID.
            Dim h As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, packetId, 0}
            packetId = CByte((packetId + 1) And 255)
            net.Write(h, 0, 8)
            net.Write(data, pos, n)
            pos += n
        Loop Until pos >= data.Length
    End Sub

    ' ---- login ----
    Sub PreLogin()
        ' VERSION, ENCRYPTION = ENCRYPT_NOT_SUP, INSTOPT, THREADID, MARS, terminator
        Dim opts As Byte()() = {New Byte() {12, 0, 7, &HD0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {}, New Byte() {0}}
        Dim off = opts.Length * 5 + 1
        For i = 0 To opts.Length - 1
            out.Write(CByte(i)) : out.Write(CByte(off >> 8)) : out.Write(CByte(off And 255))
            out.Write(CByte(0)) : out.Write(CByte(opts(i).Length))
            off += opts(i).Length
        Next
        out.Write(CByte(&HFF))
        For Each o In opts : out.Write(o) : Next
    End Sub

    Sub Login(p As Byte())
        Dim s = Function(at As Integer) Encoding.Unicode.GetString(p, BitConverter.ToUInt16(p, at), BitConverter.ToUInt16(p, at + 2) * 2)
        Dim user = s(40), database = s(68)
        Dim pw = New Byte(BitConverter.ToUInt16(p, 46) * 2 - 1) {}
        Array.Copy(p, BitConverter.ToUInt16(p, 44), pw, 0, pw.Length)
        For i = 0 To pw.Length - 1 ' undo the TDS password obfuscation
            Dim b = pw(i) Xor &HA5
            pw(i) = CByte(((b << 4) Or (b >> 4)) And 255)
        Next
        Dim wantSize = BitConverter.ToInt32(p, 8)
        Dim port = Environment.GetEnvironmentVariable("MARIADB_PORT")
        Dim csb As New MySqlConnectionStringBuilder With {
            .Server = "127.0.0.1", .Port = CUInt(If(String.IsNullOrEmpty(port), "3306", port)),
            .UserID = user, .Password = Encoding.Unicode.GetString(pw), .Database = database,
            .AllowUserVariables = True, .ConvertZeroDateTime = True}
        Try
            db = New MySqlConnection(csb.ConnectionString)
            db.Open()
        Catch ex As Exception
            ' A wrong password and any other MariaDB connection failure all give error 18456. The
            ' message carries MariaDB's own text, unlike SQL Server, which returns only its
            ' generic login-failed message to the client.
            [Error](18456, 14, "Login failed for user '" & user & "': " & ex.Message)
            Done(&HFD, 2, 0, 0)
            Return
        End Try
        Env(1, BVar(database), BVar(""))
        Env(7, New Byte() {5}.Concat(Collation).ToArray(), New Byte() {0})
        Dim prog = BVar("SqlServer stand-in")
        out.Write(CByte(&HAD)) : out.Write(CUShort(1 + 4 + prog.Length + 4))
        out.Write(CByte(1)) : out.Write(New Byte() {&H74, 0, 0, 4}) : out.Write(prog) : out.Write(New Byte() {12, 0, 7, &HD0})
        ' Any requested size of 512 or more is granted with no upper bound, unlike SQL Server,
        ' which caps the packet size at 32767. Below 512 the size stays 4096 and no packet-size
        ' ENVCHANGE is sent at all.
        If wantSize >= 512 Then
            Env(4, BVar(wantSize.ToString()), BVar(packetSize.ToString()))
            packetSize = wantSize
        End If
        Done(&HFD, 0, 0, 0)
    End Sub

    ' ---- requests ----
    Sub Batch(p As Byte())
        Dim skip = BitConverter.ToInt32(p, 0) ' ALL_HEADERS
        Dim sql = Encoding.Unicode.GetString(p, skip, p.Length - skip)
        Try
            Dim affected = Results(New MySqlCommand(ToMaria(sql), db), &HFD)
            Done(&HFD, If(affected >= 0, &H10, 0), &HC3, Math.Max(affected, 0))
        Catch ex As MySqlException When sql.TrimStart().StartsWith("SET ", StringComparison.OrdinalIgnoreCase)
            ' A SET statement that MariaDB rejects is reported as plain success with no error
            ' token. The client therefore cannot tell that the option never took effect, whereas
            ' SQL Server would have applied it.
            Done(&HFD, 0, 0, 0) ' session options of SQL Server that MariaDB does not know
        Catch ex As Exception
            ' Error numbers are MariaDB's, or 50000 for any other exception, rather than SQL
            ' Server's, and every error goes out with severity 16. Client code that tests for SQL
            ' Server error numbers will therefore not match them.
            [Error](If(TypeOf ex Is MySqlException, CType(ex, MySqlException).Number, 50000), 16, ex.Message)
            Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    Sub Rpc(p As Byte())
        Dim r As New BinaryReader(New MemoryStream(p), Encoding.Unicode)
        r.BaseStream.Position = r.ReadInt32() ' ALL_HEADERS
        While r.BaseStream.Position < p.Length
            Dim nameLen = r.ReadUInt16()
            ' Of the numbered system procedures, only 10 is recognised, as sp_executesql. Any
            ' other number becomes "?", which then fails as a CALL, whereas SQL Server runs those
            ' procedures too.
            Dim name As String = If(nameLen = &HFFFF, If(r.ReadUInt16() = 10, "sp_executesql", "?"), New String(r.ReadChars(nameLen)))
            r.ReadUInt16() ' option flags
            Dim ps As New List(Of RpcParam)
            While r.BaseStream.Position < p.Length AndAlso p(CInt(r.BaseStream.Position)) < &H80
                Dim pr As New RpcParam With {.Name = New String(r.ReadChars(r.ReadByte())), .Status = r.ReadByte()}
                pr.Type = ReadType(r)
                pr.Value = ReadValue(r, pr.Type)
                ps.Add(pr)
            End While
            CallProc(name, ps)
            If r.BaseStream.Position < p.Length Then r.ReadByte() ' batch separator
        End While
    End Sub

    Sub CallProc(name As String, ps As List(Of RpcParam))
        ' Bracket quoting and any database or schema qualifiers are stripped. The procedure is
        ' therefore looked up by bare name in the MariaDB database chosen at login, whereas SQL
        ' Server honours the qualifiers.
        name = name.Replace("[", "").Replace("]", "")
        name = name.Substring(name.LastIndexOf("."c) + 1)
        Try
            Dim outs As New List(Of Integer)
            Dim cmd As MySqlCommand
            If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                cmd = New MySqlCommand(ToMaria(CStr(ps(0).Value)), db)
                For i = 2 To ps.Count - 1
                    cmd.Parameters.AddWithValue(ps(i).Name, ps(i).Value)
                Next
            Else
                Dim args As New List(Of String)
                cmd = New MySqlCommand("", db)
                For i = 0 To ps.Count - 1
                    If (ps(i).Status And 1) <> 0 Then ' OUTPUT: passed through a session variable
                        Dim setv As New MySqlCommand("SET @_tds" & i & " = @p" & i, db)
                        setv.Parameters.AddWithValue("@p" & i, ps(i).Value)
                        setv.ExecuteNonQuery()
                        args.Add("@_tds" & i)
                        outs.Add(i)
                    Else
                        args.Add("@p" & i)
                        cmd.Parameters.AddWithValue("@p" & i, ps(i).Value)
                    End If
                Next
                cmd.CommandText = "CALL `" & name & "`(" & String.Join(", ", args) & ")"
            End If
            Dim affected = Results(cmd, &HFF)
            If affected >= 0 Then Done(&HFF, &H11, &HC3, affected)
            Dim vals(outs.Count - 1) As Object
            If outs.Count > 0 Then
                Using rd = New MySqlCommand("SELECT " & String.Join(", ", outs.Select(Function(i) "@_tds" & i)), db).ExecuteReader()
                    rd.Read()
                    rd.GetValues(vals)
                End Using
            End If
            ' The return status is always 0 in this stub, whereas SQL Server sends the value the
            ' procedure actually returned.
            out.Write(CByte(&H79)) : out.Write(0I) ' RETURNSTATUS 0
            For k = 0 To outs.Count - 1
                Dim pr = ps(outs(k))
                Dim t = pr.Type
                If t.Token = NTEXT OrElse t.Token = TEXT Then t = New TdsType With {.Token = NVARCHAR, .Len = &HFFFF, .Coll = Collation}
                out.Write(CByte(&HAC)) : out.Write(CUShort(outs(k))) : out.Write(BVar(pr.Name))
                out.Write(CByte(1)) : out.Write(0I) : out.Write(CUShort(1))
                WriteType(t)
                WriteValue(t, vals(k))
            Next
            Done(&HFE, 0, &HE0, 0)
        Catch ex As Exception
            [Error](If(TypeOf ex Is MySqlException, CType(ex, MySqlException).Number, 50000), 16, ex.Message)
            Done(&HFE, 2, &HE0, 0)
        End Try
    End Sub

    ' Runs a command on MariaDB and writes every result set; returns the rows affected (-1 if none)
    Function Results(cmd As MySqlCommand, doneToken As Byte) As Integer
        Using rd = cmd.ExecuteReader()
            Do
                If rd.FieldCount > 0 Then
                    Dim cols = rd.GetColumnSchema()
                    Dim types = cols.Select(Function(c) ColType(c)).ToArray()
                    out.Write(CByte(&H81)) : out.Write(CUShort(cols.Count))
                    For i = 0 To cols.Count - 1
                        ' Every column is flagged nullable with user type 0, unlike SQL Server,
                        ' which reports each column's real nullability and user type.
                        out.Write(0I) : out.Write(CUShort(1)) ' user type, flags: nullable
                        WriteType(types(i))
                        out.Write(BVar(If(cols(i).ColumnName, "")))
                    Next
                    Dim n = 0L
                    While rd.Read()
                        out.Write(CByte(&HD1))
                        For i = 0 To types.Length - 1
                            WriteValue(types(i), rd.GetValue(i))
                        Next
                        n += 1
                    End While
                    Done(doneToken, &H11, &HC1, n)
                End If
            Loop While rd.NextResult()
            Return rd.RecordsAffected
        End Using
    End Function

    ' [..] quoting to backquotes and the dbo. prefix dropped, outside string literals
    Shared Function ToMaria(sql As String) As String
        Dim sb As New StringBuilder()
        Dim q As Char = ChrW(0)
        Dim i = 0
        While i < sql.Length
            Dim c = sql(i)
            If q <> ChrW(0) Then
                If c = q Then q = ChrW(0)
                sb.Append(c) : i += 1 : Continue While
            End If
            Dim free = i = 0 OrElse Not (Char.IsLetterOrDigit(sql(i - 1)) OrElse "_@#$".Contains(sql(i - 1)))
            If free AndAlso String.Compare(sql, i, "[dbo].", 0, 6, True) = 0 Then i += 6 : Continue While
            If free AndAlso String.Compare(sql, i, "dbo.", 0, 4, True) = 0 Then i += 4 : Continue While
            If c = "'"c OrElse c = """"c Then q = c
            sb.Append(If(c = "["c OrElse c = "]"c, "`"c, c))
            i += 1
        End While
        Return sb.ToString()
    End Function

    ' ---- types ----
    Shared Function ColType(c As System.Data.Common.DbColumn) As TdsType
        Dim t = c.DataType
        If t Is GetType(Boolean) OrElse (t Is GetType(ULong) AndAlso c.DataTypeName = "BIT" AndAlso c.ColumnSize = 1) Then Return New TdsType With {.Token = BITN, .Len = 1}
        If t Is GetType(Byte) OrElse t Is GetType(SByte) Then Return New TdsType With {.Token = INTN, .Len = 1}
        If t Is GetType(Short) Then Return New TdsType With {.Token = INTN, .Len = 2}
        If t Is GetType(Integer) OrElse t Is GetType(UShort) Then Return New TdsType With {.Token = INTN, .Len = 4}
        If t Is GetType(Long) OrElse t Is GetType(UInteger) OrElse t Is GetType(ULong) Then Return New TdsType With {.Token = INTN, .Len = 8}
        If t Is GetType(Single) Then Return New TdsType With {.Token = FLTN, .Len = 4}
        If t Is GetType(Double) Then Return New TdsType With {.Token = FLTN, .Len = 8}
        If t Is GetType(DateTime) Then Return New TdsType With {.Token = DATETIMN, .Len = 8}
        If t Is GetType(Guid) Then Return New TdsType With {.Token = GUIDT, .Len = 16}
        If t Is GetType(Byte()) Then Return New TdsType With {.Token = BIGVARBIN, .Len = &HFFFF}
        If t Is GetType(Decimal) Then
            Dim p = CByte(Math.Min(Math.Max(If(c.NumericPrecision, 38), 1), 38))
            Dim s = CByte(Math.Min(If(c.NumericScale, 0), p))
            Return New TdsType With {.Token = DECIMALN, .Prec = p, .Scale = s, .Len = If(p <= 9, 5, If(p <= 19, 9, If(p <= 28, 13, 17)))}
        End If
        Dim size = If(c.ColumnSize, 0)
        Return New TdsType With {.Token = NVARCHAR, .Len = If(size > 0 AndAlso size <= 4000, size * 2, &HFFFF), .Coll = Collation}
    End Function

    Shared Function ReadType(r As BinaryReader) As TdsType
        Dim t As New TdsType With {.Token = r.ReadByte()}
        Select Case t.Token
            Case INTN, BITN, FLTN, MONEYN, DATETIMN, GUIDT : t.Len = r.ReadByte()
            Case DECIMALN, NUMERICN : t.Len = r.ReadByte() : t.Prec = r.ReadByte() : t.Scale = r.ReadByte()
            Case DATEN
            Case TIMEN, DATETIME2N : t.Scale = r.ReadByte()
            Case NVARCHAR, BIGVARCHAR, BIGCHAR, NCHAR : t.Len = r.ReadUInt16() : t.Coll = r.ReadBytes(5)
            Case BIGVARBIN, BIGBINARY : t.Len = r.ReadUInt16()
            Case NTEXT, TEXT : t.Len = r.ReadInt32() : t.Coll = r.ReadBytes(5)
            Case IMAGE : t.Len = r.ReadInt32()
            Case Else : Throw New NotSupportedException("TDS type 0x" & t.Token.ToString("X2"))
        End Select
        Return t
    End Function

    Sub WriteType(t As TdsType)
        out.Write(t.Token)
        Select Case t.Token
            Case INTN, BITN, FLTN, MONEYN, DATETIMN, GUIDT : out.Write(CByte(t.Len))
            Case DECIMALN, NUMERICN : out.Write(CByte(t.Len)) : out.Write(If(t.Prec = 0, CByte(38), t.Prec)) : out.Write(t.Scale)
            Case TIMEN, DATETIME2N : out.Write(t.Scale)
            Case NVARCHAR, BIGVARCHAR, BIGCHAR, NCHAR : out.Write(CUShort(t.Len)) : out.Write(t.Coll)
            Case BIGVARBIN, BIGBINARY : out.Write(CUShort(t.Len))
        End Select
    End Sub

    Shared Function ReadValue(r As BinaryReader, t As TdsType) As Object
        Dim b As Byte()
        Select Case t.Token
            Case NVARCHAR, BIGVARCHAR, BIGCHAR, NCHAR, BIGVARBIN, BIGBINARY
                If t.Len = &HFFFF Then ' PLP
                    If r.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
                    Dim ms As New MemoryStream()
                    Do
                        Dim n = r.ReadInt32()
                        If n = 0 Then Exit Do
                        ms.Write(r.ReadBytes(n), 0, n)
                    Loop
                    b = ms.ToArray()
                Else
                    Dim n = r.ReadUInt16()
                    If n = &HFFFF Then Return DBNull.Value
                    b = r.ReadBytes(n)
                End If
            Case NTEXT, TEXT, IMAGE
                Dim n = r.ReadInt32()
                If n < 0 Then Return DBNull.Value
                b = r.ReadBytes(n)
            Case Else
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                b = r.ReadBytes(n)
        End Select
        Select Case t.Token
            Case NVARCHAR, NCHAR, NTEXT : Return Encoding.Unicode.GetString(b)
            Case BIGVARCHAR, BIGCHAR, TEXT : Return Encoding.GetEncoding(1252).GetString(b)
            Case BIGVARBIN, BIGBINARY, IMAGE : Return b
            Case INTN : Return If(b.Length = 1, CObj(b(0)), If(b.Length = 2, CObj(BitConverter.ToInt16(b, 0)), If(b.Length = 4, CObj(BitConverter.ToInt32(b, 0)), BitConverter.ToInt64(b, 0))))
            Case BITN : Return b(0) <> 0
            Case FLTN : Return If(b.Length = 4, CObj(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
            Case MONEYN : Return If(b.Length = 4, BitConverter.ToInt32(b, 0), (CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
            Case DATETIMN
                If b.Length = 4 Then Return Base1900.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                Return Base1900.AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0))
            Case DECIMALN, NUMERICN
                Dim m(16) As Byte
                Array.Copy(b, m, b.Length)
                If BitConverter.ToInt32(m, 13) <> 0 Then Throw New OverflowException("decimal parameter too large")
                Return New Decimal(BitConverter.ToInt32(m, 1), BitConverter.ToInt32(m, 5), BitConverter.ToInt32(m, 9), b(0) = 0, t.Scale)
            Case GUIDT : Return New Guid(b)
            Case DATEN : Return Date3(b, 0)
            Case TIMEN, DATETIME2N
                Dim tl = If(t.Token = TIMEN, b.Length, b.Length - 3)
                Dim v = 0L
                For i = tl - 1 To 0 Step -1 : v = (v << 8) Or b(i) : Next
                Dim ts = TimeSpan.FromTicks(v * CLng(Math.Pow(10, 7 - t.Scale)))
                If t.Token = TIMEN Then Return ts
                Return Date3(b, tl).Add(ts)
        End Select
        Return DBNull.Value
    End Function

    Shared Function Date3(b As Byte(), at As Integer) As DateTime
        Return DateTime.MinValue.AddDays(b(at) Or (b(at + 1) << 8) Or (b(at + 2) << 16))
    End Function

    Sub WriteValue(t As TdsType, v As Object)
        Dim isLong = t.Len = &HFFFF AndAlso (t.Token = NVARCHAR OrElse t.Token = BIGVARCHAR OrElse t.Token = BIGVARBIN)
        If v Is Nothing OrElse IsDBNull(v) Then
            Select Case t.Token
                Case NVARCHAR, BIGVARCHAR, BIGCHAR, NCHAR, BIGVARBIN, BIGBINARY
                    If isLong Then out.Write(ULong.MaxValue) Else out.Write(UShort.MaxValue)
                Case Else : out.Write(CByte(0))
            End Select
            Return
        End If
        Select Case t.Token
            Case NVARCHAR, BIGVARCHAR, BIGCHAR, NCHAR, BIGVARBIN, BIGBINARY
                Dim b As Byte()
                If TypeOf v Is Byte() Then
                    b = CType(v, Byte())
                    If t.Token = NVARCHAR OrElse t.Token = NCHAR Then b = Encoding.Unicode.GetBytes(Encoding.UTF8.GetString(b))
                ElseIf t.Token = BIGVARBIN OrElse t.Token = BIGBINARY Then
                    b = Encoding.UTF8.GetBytes(Convert.ToString(v))
                Else
                    Dim s = If(TypeOf v Is DateTime, CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff"), Convert.ToString(v))
                    b = If(t.Token = NVARCHAR OrElse t.Token = NCHAR, Encoding.Unicode, Encoding.GetEncoding(1252)).GetBytes(s)
                End If
                If isLong Then
                    out.Write(CULng(b.Length))
                    If b.Length > 0 Then out.Write(b.Length) : out.Write(b)
                    out.Write(0I)
                Else
                    If b.Length > t.Len Then ReDim Preserve b(t.Len - 1)
                    out.Write(CUShort(b.Length)) : out.Write(b)
                End If
            Case INTN
                out.Write(CByte(t.Len))
                Select Case t.Len
                    Case 1 : out.Write(Convert.ToByte(v))
                    Case 2 : out.Write(Convert.ToInt16(v))
                    Case 4 : out.Write(Convert.ToInt32(v))
                    Case Else : out.Write(Convert.ToInt64(v))
                End Select
            Case BITN : out.Write(CByte(1)) : out.Write(CByte(If(Convert.ToBoolean(v), 1, 0)))
            Case FLTN
                out.Write(CByte(t.Len))
                If t.Len = 4 Then out.Write(Convert.ToSingle(v)) Else out.Write(Convert.ToDouble(v))
            Case MONEYN
                Dim m = CLng(Math.Round(Convert.ToDecimal(v) * 10000D))
                out.Write(CByte(t.Len))
                If t.Len = 4 Then out.Write(CInt(m)) Else out.Write(CInt(m >> 32)) : out.Write(CUInt(m And &HFFFFFFFFL))
            Case DATETIMN
                Dim d = Convert.ToDateTime(v)
                Dim days = (d.Date - Base1900).Days
                out.Write(CByte(t.Len))
                If t.Len = 4 Then
                    Dim mins = CInt(Math.Round(d.TimeOfDay.TotalMinutes))
                    If mins >= 1440 Then days += 1 : mins = 0
                    out.Write(CUShort(days)) : out.Write(CUShort(mins))
                Else
                    Dim t300 = CLng(Math.Round(d.TimeOfDay.Ticks * 3 / 100000.0))
                    If t300 >= 25920000 Then days += 1 : t300 = 0
                    out.Write(days) : out.Write(CUInt(t300))
                End If
            Case DECIMALN, NUMERICN
                Dim d = Math.Round(Convert.ToDecimal(v), Math.Min(CInt(t.Scale), 28))
                Dim bits = Decimal.GetBits(d)
                Dim mant = (New BigInteger(CUInt(bits(2))) << 64) + (New BigInteger(CUInt(bits(1))) << 32) + New BigInteger(CUInt(bits(0)))
                mant *= BigInteger.Pow(10, t.Scale - ((bits(3) >> 16) And 255))
                Dim mb(t.Len - 2) As Byte
                Dim src = mant.ToByteArray()
                Array.Copy(src, mb, Math.Min(src.Length, mb.Length))
                out.Write(CByte(t.Len)) : out.Write(CByte(If(d < 0, 0, 1))) : out.Write(mb)
            Case GUIDT
                out.Write(CByte(16)) : out.Write(If(TypeOf v Is Guid, CType(v, Guid), New Guid(Convert.ToString(v))).ToByteArray())
            Case DATEN, DATETIME2N, TIMEN
                Dim d As DateTime = If(TypeOf v Is TimeSpan, DateTime.MinValue.Add(CType(v, TimeSpan)), Convert.ToDateTime(v))
                Dim tl = If(t.Scale <= 2, 3, If(t.Scale <= 4, 4, 5))
                Dim tb = BitConverter.GetBytes(d.TimeOfDay.Ticks \ CLng(Math.Pow(10, 7 - t.Scale)))
                Dim db3 = BitConverter.GetBytes((d.Date - DateTime.MinValue).Days)
                Select Case t.Token
                    Case DATEN : out.Write(CByte(3)) : out.Write(db3, 0, 3)
                    Case TIMEN : out.Write(CByte(tl)) : out.Write(tb, 0, tl)
                    Case Else : out.Write(CByte(tl + 3)) : out.Write(tb, 0, tl) : out.Write(db3, 0, 3)
                End Select
        End Select
    End Sub

    ' ---- tokens ----
    Shared Function BVar(s As String) As Byte()
        If s.Length > 255 Then s = s.Substring(0, 255)
        Dim b = Encoding.Unicode.GetBytes(s)
        Dim r(b.Length) As Byte
        r(0) = CByte(s.Length)
        b.CopyTo(r, 1)
        Return r
    End Function

    Sub Env(type As Byte, newV As Byte(), oldV As Byte())
        out.Write(CByte(&HE3)) : out.Write(CUShort(1 + newV.Length + oldV.Length))
        out.Write(type) : out.Write(newV) : out.Write(oldV)
    End Sub

    Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        out.Write(token) : out.Write(CUShort(status)) : out.Write(CUShort(curCmd)) : out.Write(count)
    End Sub

    Sub [Error](number As Integer, severity As Byte, msg As String)
        out.Write(CByte(&HAA)) : out.Write(CUShort(4 + 1 + 1 + 2 + msg.Length * 2 + 1 + 1 + 4))
        out.Write(number) : out.Write(CByte(1)) : out.Write(severity)
        out.Write(CUShort(msg.Length)) : out.Write(Encoding.Unicode.GetBytes(msg))
        ' The server name and procedure name are always empty, and the line number is always 1, in
        ' this stub. SQL Server fills in its server name and, for errors inside a procedure, that
        ' procedure's name and line.
        out.Write(CByte(0)) : out.Write(CByte(0)) : out.Write(1I)
    End Sub
End Class
