' SqlServer: a stand-in for SQL Server, for local runs and tests only.
' It speaks the part of TDS 7.4 that Mono's managed System.Data.SqlClient uses (PRELOGIN without
' encryption, LOGIN7, SQL batches, RPC calls of sp_executesql and of stored procedures, attention)
' and hands the T-SQL on to SQLite (see Engine.vb), translating only what the project's own SQL uses.
' Run: dotnet SqlServer.dll --port 14330 --database FILE.sqlite --schema evocodb.sql
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text
Imports System.Threading

Module Program
    Public DbPath As String

    Function Main(args As String()) As Integer
        Dim port = 14330, schema As String = Nothing
        For i = 0 To args.Length - 2
            Select Case args(i)
                Case "--port" : port = CInt(args(i + 1))
                Case "--database" : DbPath = Path.GetFullPath(args(i + 1))
                Case "--schema" : schema = args(i + 1)
            End Select
        Next
        If DbPath Is Nothing Then
            Console.Error.WriteLine("usage: SqlServer --port N --database FILE.sqlite [--schema SCRIPT.sql]")
            Return 2
        End If
        Dim isNew = Not File.Exists(DbPath)
        Dim eng As Engine = Nothing
        Try
            eng = New Engine(DbPath)
            eng.Setup()
            If isNew AndAlso schema IsNot Nothing Then eng.RunScript(File.ReadAllText(schema))
            eng.Dispose()
        Catch ex As Exception
            If eng IsNot Nothing Then eng.Dispose()
            If isNew AndAlso File.Exists(DbPath) Then File.Delete(DbPath)
            Console.Error.WriteLine("schema failed: " & ex.Message)
            Return 1
        End Try
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("listening on 127.0.0.1:" & port)
        Console.Out.Flush()
        Do
            Dim c = listener.AcceptTcpClient()
            Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
            t.Start(c)
        Loop
    End Function

    Sub Serve(o As Object)
        Dim c = CType(o, TcpClient)
        Dim t As New Tds(c.GetStream())
        Try
            c.NoDelay = True
            t.Run()
        Catch ex As Exception
        Finally
            t.Close()
            c.Close()
        End Try
    End Sub
End Module

' Writes TDS tokens into a buffer.
Class Tw
    Inherits MemoryStream
    Public Shared ReadOnly Coll As Byte() = {&H9, &H4, &HD0, &H0, &H34} ' SQL_Latin1_General_CP1_CI_AS
    Public LastDone As Long = -1

    Sub B(v As Long)
        WriteByte(CByte(v And 255))
    End Sub
    Sub U16(v As Long)
        B(v) : B(v >> 8)
    End Sub
    Sub I32(v As Long)
        U16(v) : U16(v >> 16)
    End Sub
    Sub I64(v As Long)
        I32(v) : I32(v >> 32)
    End Sub
    Sub Bytes(a As Byte())
        Write(a, 0, a.Length)
    End Sub
    Sub BStr(s As String)
        B(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub UStr(s As String)
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    ' DONE (FD), DONEPROC (FE) or DONEINPROC (FF)
    Sub Done(tok As Integer, status As Integer, cmd As Integer, count As Long)
        B(tok)
        If tok = &HFD Then LastDone = Position
        U16(status) : U16(cmd) : I64(count)
    End Sub
    Sub Err(num As Integer, msg As String, Optional cls As Integer = 16)
        Dim t As New Tw
        t.I32(num) : t.B(1) : t.B(cls) : t.UStr(msg) : t.BStr("SqlServer") : t.BStr("") : t.I32(1)
        B(&HAA) : U16(t.Length) : Bytes(t.ToArray())
    End Sub
    Sub Env(type As Integer, nv As String, ov As String)
        Dim t As New Tw
        t.B(type) : t.BStr(nv) : t.BStr(ov)
        B(&HE3) : U16(t.Length) : Bytes(t.ToArray())
    End Sub
    ' the last DONE of a batch must not say that more follows
    Sub Finish()
        If LastDone >= 0 AndAlso LastDone + 12 = Length Then
            GetBuffer()(CInt(LastDone)) = GetBuffer()(CInt(LastDone)) And CByte(&HFE)
        Else
            Done(&HFD, 0, 0, 0)
        End If
    End Sub
End Class

' Reads little-endian values from a message.
Class Rd
    Public A As Byte(), P As Integer
    Function B() As Integer
        P += 1 : Return A(P - 1)
    End Function
    Function U16() As Integer
        P += 2 : Return BitConverter.ToUInt16(A, P - 2)
    End Function
    Function I32() As Integer
        P += 4 : Return BitConverter.ToInt32(A, P - 4)
    End Function
    Function Take(n As Integer) As Byte()
        Dim r(n - 1) As Byte
        Array.Copy(A, P, r, 0, n) : P += n
        Return r
    End Function
    Function Ucs(chars As Integer) As String
        Return Encoding.Unicode.GetString(Take(chars * 2))
    End Function
End Class

' One client connection.
Class Tds
    ReadOnly S As Stream
    Dim PacketSize As Integer = 4096
    Dim Eng As Engine

    Sub New(s As Stream)
        Me.S = s
    End Sub

    Sub Close()
        If Eng IsNot Nothing Then Eng.Dispose()
    End Sub

    Function ReadFull(buf As Byte(), n As Integer) As Boolean
        Dim got = 0
        While got < n
            Dim r = S.Read(buf, got, n - got)
            If r <= 0 Then Return False
            got += r
        End While
        Return True
    End Function

    ' a whole message: the type and status of its first packet, the payload of all its packets
    Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream, h(7) As Byte, first = True
        Do
            If Not ReadFull(h, 8) Then Return Nothing
            If first Then type = h(0) : status = h(1) : first = False
            Dim len = h(2) * 256 + h(3) - 8
            Dim body(Math.Max(len, 0) - 1) As Byte
            If Not ReadFull(body, body.Length) Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Sub Send(data As Byte())
        Dim max = PacketSize - 8, pos = 0, id = 1
        Do
            Dim n = Math.Min(max, data.Length - pos), last = pos + n >= data.Length
            Dim p(n + 7) As Byte
            p(0) = 4 : p(1) = If(last, 1, 0) : p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And 255)
            ' The SPID in every reply header is fixed at 51 in this stub, whereas SQL Server gives
            ' each session its own.
            p(5) = 51 : p(6) = CByte(id And 255)
            Array.Copy(data, pos, p, 8, n)
            S.Write(p, 0, p.Length)
            pos += n : id += 1
            If last Then Exit Do
        Loop
        S.Flush()
    End Sub

    Sub Run()
        Dim type As Byte, status As Byte
        Do
            Dim m = ReadMessage(type, status)
            If m Is Nothing Then Return
            Dim w As New Tw
            Select Case type
                Case 18 ' PRELOGIN
                    Send(Prelogin()) : Continue Do
                Case 16 ' LOGIN7
                    Login(m, w)
                    Send(w.ToArray())
                    Dim ps = BitConverter.ToInt32(m, 8)
                    If ps >= 512 AndAlso ps <= 32767 Then PacketSize = ps
                    Continue Do
                Case 1, 3 ' SQL batch, RPC
                    If Eng Is Nothing Then Return
                    If (status And &H18) <> 0 Then Eng.Reset()
                    Dim hdr = BitConverter.ToInt32(m, 0)
                    If type = 1 Then
                        Eng.Batch(Encoding.Unicode.GetString(m, hdr, m.Length - hdr), w)
                    Else
                        Rpc(New Rd With {.A = m, .P = hdr}, w)
                    End If
                Case 6 ' attention
                    ' Attention is only acknowledged with a DONE carrying the attention bit 0x20,
                    ' and each request has already run to its end before the next is read, so
                    ' nothing is cancelled, unlike SQL Server, which stops the running batch.
                    w.Done(&HFD, &H20, 0, 0)
                Case Else
                    ' Request types other than PRELOGIN, LOGIN7, batch, RPC and attention get
                    ' error 50000 here instead of being carried out.
                    w.Err(50000, "Request type " & type & " is not supported by this stand-in.")
                    w.Done(&HFD, 2, 0, 0)
            End Select
            Send(w.ToArray())
        Loop
    End Sub

    Function Prelogin() As Byte()
        ' Encryption is answered as 2 (not supported), so the client never starts TLS, whereas SQL
        ' Server can negotiate encryption.
        Dim ids = {0, 1, 2, 4} ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, MARS
        Dim data = {New Byte() {13, 0, 7, 208, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0}}
        Dim w As New Tw, off = ids.Length * 5 + 1
        For i = 0 To ids.Length - 1
            w.B(ids(i)) : w.B(off >> 8) : w.B(off) : w.B(0) : w.B(data(i).Length)
            off += data(i).Length
        Next
        w.B(&HFF)
        For Each d In data : w.Bytes(d) : Next
        Return w.ToArray()
    End Function

    Sub Login(m As Byte(), w As Tw)
        Dim dbOff = BitConverter.ToUInt16(m, 68), dbLen = BitConverter.ToUInt16(m, 70)
        Dim db = If(dbLen > 0, Encoding.Unicode.GetString(m, dbOff, dbLen * 2), "master")
        ' Any user name and password are accepted here, while SQL Server refuses bad credentials;
        ' the database named in LOGIN7 is only echoed in the ENVCHANGE, and every connection opens
        ' the one file given by --database.
        Eng = New Engine(DbPath)
        w.Env(1, db, "master")
        w.B(&HE3) : w.U16(8) : w.B(7) : w.B(5) : w.Bytes(Tw.Coll) : w.B(0)
        w.Env(2, "us_english", "")
        Dim name = "Microsoft SQL Server"
        w.B(&HAD) : w.U16(10 + name.Length * 2) : w.B(1) : w.Bytes({&H74, 0, 0, 4}) : w.BStr(name) : w.Bytes({13, 0, 7, 208})
        Dim ps = BitConverter.ToInt32(m, 8)
        If ps >= 512 AndAlso ps <= 32767 Then w.Env(4, ps.ToString(), PacketSize.ToString())
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Sub Rpc(r As Rd, w As Tw)
        Dim name As String
        Dim prms As New List(Of KeyValuePair(Of String, Object))
        Try
            Dim nl = r.U16()
            If nl = &HFFFF Then
                Dim id = r.U16()
                ' Only procedure id 10 gets a name; other well-known ids, which SQL Server would
                ' run, are passed on as "proc id N".
                name = If(id = 10, "sp_executesql", "proc id " & id)
            Else
                name = r.Ucs(nl)
            End If
            r.U16() ' option flags
            While r.P < r.A.Length AndAlso r.A(r.P) <> &H80 AndAlso r.A(r.P) <> &HFF
                Dim pn = r.Ucs(r.B())
                r.B() ' status flags
                prms.Add(New KeyValuePair(Of String, Object)(pn, ReadValue(r)))
            End While
        Catch ex As Exception
            w.Err(8016, "Cannot read the RPC request: " & ex.Message) : w.Done(&HFE, 2, 0, 0)
            Return
        End Try
        Eng.Rpc(name, prms, w)
    End Sub

    ' the value of one RPC parameter, as Long, Double, String (datetimes as 'yyyy-MM-dd HH:mm:ss.fff'), Byte() or Nothing
    Function ReadValue(r As Rd) As Object
        Dim t = r.B()
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F, &H24 ' INTN BITN FLTN MONEYN DATETIMN GUID
                r.B()
                Dim n = r.B()
                Return If(n = 0, Nothing, Fixed(t, r.Take(n)))
            Case &H30, &H32, &H7A, &H3A, &H3B : Return Fixed(t, r.Take(If(t = &H30 OrElse t = &H32, 1, 4)))
            Case &H34 : Return Fixed(t, r.Take(2))
            Case &H38 : Return Fixed(t, r.Take(4))
            Case &H7F, &H3C, &H3D, &H3E : Return Fixed(t, r.Take(8))
            Case &H6A, &H6C ' DECIMALN NUMERICN
                r.B() : r.B()
                Dim sc = r.B(), n = r.B()
                If n = 0 Then Return Nothing
                Dim sign = r.B(), mag = r.Take(n - 1)
                ' DECIMAL and NUMERIC parameters become Double here, so digits beyond a Double's
                ' precision are lost, unlike SQL Server's exact decimals.
                Dim d = CDbl(New BigInteger(mag.Concat({CByte(0)}).ToArray())) / 10 ^ sc
                Return If(sign = 0, -d, d)
            Case &H28 ' DATEN
                Dim n = r.B()
                If n = 0 Then Return Nothing
                Return Engine.Canon(New DateTime(1, 1, 1).AddDays(Le(r.Take(3), 0, 3)))
            Case &H2A ' DATETIME2N
                Dim sc = r.B(), n = r.B()
                If n = 0 Then Return Nothing
                Dim b = r.Take(n)
                Return Engine.Canon(New DateTime(Le(b, 0, n - 3) * CLng(10 ^ (7 - sc))).AddDays(Le(b, n - 3, 3)))
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD ' (N)VARCHAR (N)CHAR VARBINARY BINARY
                Dim max = r.U16(), bin = t = &HA5 OrElse t = &HAD
                If Not bin Then r.Take(5)
                Dim b As Byte()
                If max = &HFFFF Then
                    b = Plp(r)
                Else
                    Dim n = r.U16()
                    b = If(n = &HFFFF, Nothing, r.Take(n))
                End If
                If b Is Nothing OrElse bin Then Return b
                Return Engine.NormStr(If(t = &HE7 OrElse t = &HEF, Encoding.Unicode, Encoding.Latin1).GetString(b))
            Case &H63 ' NTEXT
                r.I32() : r.Take(5)
                Dim n = r.I32()
                Return If(n = -1, Nothing, Engine.NormStr(Encoding.Unicode.GetString(r.Take(n))))
        End Select
        Throw New Exception("parameter type 0x" & t.ToString("X2") & " is not supported")
    End Function

    Shared Function Le(b As Byte(), off As Integer, n As Integer) As Long
        Dim v As Long = 0
        For i = n - 1 To 0 Step -1 : v = (v << 8) Or b(off + i) : Next
        Return v
    End Function

    Shared Function Fixed(t As Integer, b As Byte()) As Object
        Select Case t
            Case &H26, &H30, &H34, &H38, &H7F
                Select Case b.Length
                    Case 1 : Return CLng(b(0))
                    Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                    Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                    Case Else : Return BitConverter.ToInt64(b, 0)
                End Select
            Case &H68, &H32 : Return If(b(0) <> 0, 1L, 0L)
            Case &H6D, &H3B, &H3E : Return If(b.Length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
            Case &H6E, &H3C, &H7A
                If b.Length = 4 Then Return BitConverter.ToInt32(b, 0) / 10000.0
                Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000.0
            Case &H6F, &H3D, &H3A
                Dim d = New DateTime(1900, 1, 1)
                If b.Length = 4 Then Return Engine.Canon(d.AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2)))
                Return Engine.Canon(d.AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0)))
            Case Else : Return New Guid(b).ToString().ToUpperInvariant()
        End Select
    End Function

    Shared Function Plp(r As Rd) As Byte()
        Dim lo = r.I32(), hi = r.I32()
        If lo = -1 AndAlso hi = -1 Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = r.I32()
            If n = 0 Then Exit Do
            ms.Write(r.Take(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function
End Class
