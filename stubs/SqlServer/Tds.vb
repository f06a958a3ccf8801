' Stands in for the shop's SQL Server (TDS wire protocol over SQLite).
' This file: the listener and the TDS 7.x messages as System.Data.SqlClient sends and reads them
' (PRELOGIN without TLS, LOGIN7, SQL batches, RPC sp_executesql, attention).
Module Program
    Public DataDir As String = "."

    Sub Main(args As String())
        Dim port As Integer = 14330
        For i = 0 To args.Length - 2
            If args(i) = "--port" Then port = CInt(args(i + 1))
            If args(i) = "--data" Then DataDir = args(i + 1)
        Next
        Directory.CreateDirectory(DataDir)
        Store.Init()
        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start()
        Console.WriteLine("SQL Server stand-in on 127.0.0.1:" & port & ", data in " & Path.GetFullPath(DataDir))
        Do
            Dim s As New Session(listener.AcceptTcpClient())
            Dim t As New Thread(AddressOf s.Run)
            t.IsBackground = True
            t.Start()
        Loop
    End Sub
End Module

Public Class Session
    Private Shared ReadOnly Collation As Byte() = {&H11, &H4, &HD0, 0, &H34} ' Japanese_CI_AS
    Private ReadOnly tcp As TcpClient
    Private ReadOnly net As NetworkStream
    Private ReadOnly buf As New MemoryStream
    Private ReadOnly w As BinaryWriter
    Private db As String = "master"
    Private loginDb As String = "master"
    Private packetSize As Integer = 4096

    Sub New(c As TcpClient)
        tcp = c
        net = c.GetStream()
        w = New BinaryWriter(buf)
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Byte, status As Byte
                Dim msg = ReadMessage(type, status)
                If msg Is Nothing Then Exit Do
                ' On a pooled connection reset only the current database is restored, while SQL
                ' Server also discards the session's other state, such as temporary tables and SET
                ' options.
                If (status And 8) <> 0 Then db = loginDb ' connection reset by the pool
                Select Case type
                    Case 18 : Prelogin()
                    Case 16 : Login(msg)
                    Case 1 : Batch(msg)
                    Case 3 : Rpc(msg)
                    Case 6 : Done(&HFD, &H20, 0, 0)
                    Case Else
                        ErrorToken(50000, "Request type " & type & " is not supported by this server.")
                        Done(&HFD, 2, 0, 0)
                End Select
                Flush()
            Loop
        Catch ex As IOException
        Catch ex As Exception
            Console.Error.WriteLine(ex)
        Finally
            tcp.Close()
        End Try
    End Sub

    Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim hdr(7) As Byte
        Dim first = True
        Do
            If Not ReadFull(hdr) Then Return Nothing
            If first Then type = hdr(0) : status = hdr(1) : first = False
            Dim body((hdr(2) * 256 + hdr(3)) - 9) As Byte
            If Not ReadFull(body) Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (hdr(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Function ReadFull(b As Byte()) As Boolean
        Dim n = 0
        While n < b.Length
            Dim r = net.Read(b, n, b.Length - n)
            If r <= 0 Then Return False
            n += r
        End While
        Return True
    End Function

    Private Sub Flush()
        Dim data = buf.ToArray()
        buf.SetLength(0)
        Dim pos = 0, id = 1
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim pkt(n + 7) As Byte
            pkt(0) = 4
            pkt(1) = If(last, 1, 0)
            pkt(2) = (n + 8) >> 8
            pkt(3) = (n + 8) And 255
            pkt(5) = 51
            pkt(6) = id And 255
            Buffer.BlockCopy(data, pos, pkt, 8, n)
            net.Write(pkt, 0, pkt.Length)
            pos += n
            id += 1
            If last Then Exit Do
        Loop
    End Sub

    ' ---- requests ----

    Private Sub Prelogin()
        ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS, then the data
        Dim lens = {6, 1, 1, 4, 1}
        ' Encryption is always answered as not supported, so no TLS handshake ever follows,
        ' whereas SQL Server can negotiate TLS at this step.
        Dim off = 5 * 5 + 1
        For i = 0 To 4
            w.Write(CByte(i)) : w.Write(CByte(off >> 8)) : w.Write(CByte(off And 255))
            w.Write(CByte(0)) : w.Write(CByte(lens(i)))
            off += lens(i)
        Next
        w.Write(CByte(&HFF))
        w.Write(New Byte() {15, 0, 7, &HD0, 0, 0, 2, 0, 0, 0, 0, 0, 0})
    End Sub

    Private Sub Login(m As Byte())
        Dim version = BitConverter.ToUInt32(m, 4)
        Dim size = BitConverter.ToInt32(m, 8)
        If size >= 512 AndAlso size <= 32767 Then packetSize = size
        Dim name = Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, 68), BitConverter.ToUInt16(m, 70) * 2).Trim()
        If name = "" Then name = "master"
        ' The user name and password in LOGIN7 are never read, so any login naming an existing
        ' database succeeds, unlike SQL Server, which authenticates the login first.
        If Not Store.Exists(name) Then
            ErrorToken(4060, "Cannot open database """ & name & """ requested by the login. The login failed.")
            Done(&HFD, 2, 0, 0)
            Return
        End If
        db = Store.ProperName(name)
        loginDb = db
        EnvChange(1, db, "master")
        w.Write(CByte(&HE3)) : w.Write(CUShort(8)) : w.Write(CByte(7)) : w.Write(CByte(5)) : w.Write(Collation) : w.Write(CByte(0))
        Dim prog = "Microsoft SQL Server"
        w.Write(CByte(&HAD)) : w.Write(CUShort(10 + prog.Length * 2)) : w.Write(CByte(1))
        w.Write(BitConverter.GetBytes(version).Reverse().ToArray())
        BVar(prog)
        w.Write(New Byte() {15, 0, 7, &HD0})
        EnvChange(4, packetSize.ToString(), packetSize.ToString())
        Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub Batch(m As Byte())
        Dim p = BitConverter.ToInt32(m, 0) ' ALL_HEADERS
        Execute(Encoding.Unicode.GetString(m, p, m.Length - p), Nothing, False)
    End Sub

    Private Sub Rpc(m As Byte())
        Dim p = BitConverter.ToInt32(m, 0)
        Dim nameLen = BitConverter.ToUInt16(m, p) : p += 2
        Dim proc As String
        If nameLen = &HFFFF Then
            proc = If(BitConverter.ToUInt16(m, p) = 10, "sp_executesql", "#" & BitConverter.ToUInt16(m, p))
            p += 2
        Else
            proc = Encoding.Unicode.GetString(m, p, nameLen * 2) : p += nameLen * 2
        End If
        p += 2 ' option flags
        Dim values As New List(Of KeyValuePair(Of String, Object))
        While p < m.Length AndAlso m(p) <> &H80 AndAlso m(p) <> &HFF
            Dim nl = m(p)
            Dim pname = Encoding.Unicode.GetString(m, p + 1, nl * 2)
            p += 2 + nl * 2 ' name and status flags
            values.Add(New KeyValuePair(Of String, Object)(pname, ReadValue(m, p)))
        End While
        ' Only sp_executesql, given by name or as procedure ID 10, is run; any other procedure
        ' gets error 2812, where SQL Server would execute it.
        If Not proc.ToLower().EndsWith("sp_executesql") OrElse values.Count = 0 Then
            ErrorToken(2812, "Could not find stored procedure '" & proc & "'.")
            Done(&HFE, 2, 0, 0)
            Return
        End If
        Dim pars As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        ' The parameter declaration string in the second argument is skipped, so values are not
        ' checked against the declared types as SQL Server does.
        For i = 2 To values.Count - 1
            pars(values(i).Key) = values(i).Value
        Next
        Execute(CStr(values(0).Value), pars, True)
    End Sub

    ' One parameter's TYPE_INFO and value.
    Private Function ReadValue(m As Byte(), ByRef p As Integer) As Object
        Dim t = m(p) : p += 1
        Dim l As Integer
        Select Case t
            Case &H26, &H68, &H6D, &H6F ' INTN BITN FLTN DATETIMN
                l = m(p + 1) : p += 2 + l
                Return If(l = 0, DBNull.Value, Fixed(t, l, m, p - l))
            Case &H6C ' NUMERICN
                Dim scale = m(p + 2)
                l = m(p + 3) : p += 4 + l
                If l = 0 Then Return DBNull.Value
                Dim b(11) As Byte
                Buffer.BlockCopy(m, p - l + 1, b, 0, Math.Min(12, l - 1))
                Return New Decimal(BitConverter.ToInt32(b, 0), BitConverter.ToInt32(b, 4), BitConverter.ToInt32(b, 8), m(p - l) = 0, scale)
            Case &HE7 ' NVARCHAR
                Dim maxLen = BitConverter.ToUInt16(m, p) : p += 7 ' and the collation
                Dim data As Byte()
                If maxLen = &HFFFF Then
                    data = ReadPlp(m, p)
                Else
                    l = BitConverter.ToUInt16(m, p) : p += 2
                    If l = &HFFFF Then Return DBNull.Value
                    data = New Byte(l - 1) {}
                    Buffer.BlockCopy(m, p, data, 0, l) : p += l
                End If
                If data Is Nothing Then Return DBNull.Value
                Return Encoding.Unicode.GetString(data)
        End Select
        ' Any parameter type not handled above throws here, and Run then closes the connection,
        ' while SQL Server accepts every TDS parameter type.
        Throw New NotSupportedException("parameter type 0x" & Hex(t))
    End Function

    Private Shared Function Fixed(t As Byte, l As Integer, m As Byte(), p As Integer) As Object
        Select Case t
            Case &H68 : Return m(p) <> 0
            Case &H6D : Return If(l = 4, CObj(BitConverter.ToSingle(m, p)), BitConverter.ToDouble(m, p))
            Case &H6F
                If l = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(m, p)).AddMinutes(BitConverter.ToUInt16(m, p + 2))
                Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(m, p)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(m, p + 4) * 10 / 3.0))
        End Select
        Select Case l
            Case 1 : Return m(p)
            Case 2 : Return BitConverter.ToInt16(m, p)
            Case 4 : Return BitConverter.ToInt32(m, p)
        End Select
        Return BitConverter.ToInt64(m, p)
    End Function

    Private Shared Function ReadPlp(m As Byte(), ByRef p As Integer) As Byte()
        Dim total = BitConverter.ToUInt64(m, p) : p += 8
        If total = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim l = BitConverter.ToInt32(m, p) : p += 4
            If l = 0 Then Exit Do
            ms.Write(m, p, l) : p += l
        Loop
        Return ms.ToArray()
    End Function

    ' ---- responses ----

    Private Sub Execute(text As String, pars As Dictionary(Of String, Object), inProc As Boolean)
        Dim results = Store.Run(db, text, pars)
        Dim tok As Byte = If(inProc, &HFF, &HFD)
        Dim failed = False
        For i = 0 To results.Count - 1
            Dim r = results(i)
            Dim more = If(i < results.Count - 1 OrElse inProc, 1, 0)
            If r.ErrText IsNot Nothing Then
                ErrorToken(r.ErrNum, r.ErrText)
                Done(tok, 2 Or more, 0, 0)
                failed = True
                Continue For
            End If
            If r.NewDb IsNot Nothing Then EnvChange(1, r.NewDb, r.NewDb)
            If r.Cols IsNot Nothing Then
                ColMetadata(r.Cols)
                For Each row In r.Rows
                    w.Write(CByte(&HD1))
                    For c = 0 To r.Cols.Count - 1
                        WriteValue(r.Cols(c), row(c))
                    Next
                Next
            End If
            Done(tok, more Or If(r.Count >= 0, &H10, 0), If(r.Cols IsNot Nothing, &HC1, &HC3), Math.Max(r.Count, 0))
        Next
        If inProc Then
            w.Write(CByte(&H79)) : w.Write(If(failed, 1, 0))
            Done(&HFE, If(failed, 2, 0), 0, 0)
        ElseIf results.Count = 0 Then
            Done(&HFD, 0, 0, 0)
        End If
    End Sub

    Private Sub ColMetadata(cols As List(Of Col))
        w.Write(CByte(&H81)) : w.Write(CUShort(cols.Count))
        For Each c In cols
            ' Every column is described as nullable with user type 0, whereas SQL Server reports
            ' each column's actual nullability.
            w.Write(0) : w.Write(CUShort(1)) ' user type, nullable
            Select Case c.Kind
                Case K.Int, K.SmallInt : w.Write(CByte(&H26)) : w.Write(CByte(If(c.Kind = K.Int, 4, 2)))
                Case K.Bit : w.Write(CByte(&H68)) : w.Write(CByte(1))
                Case K.Money : w.Write(CByte(&H6E)) : w.Write(CByte(8))
                Case K.Real : w.Write(CByte(&H6D)) : w.Write(CByte(4))
                Case K.DateTime : w.Write(CByte(&H6F)) : w.Write(CByte(8))
                Case Else : w.Write(CByte(&HE7)) : w.Write(CUShort(If(c.Max, &HFFFF, 8000))) : w.Write(Collation)
            End Select
            BVar(c.Name)
        Next
    End Sub

    Private Sub WriteValue(c As Col, v As Object)
        If c.Kind = K.Str Then
            If v Is DBNull.Value Then
                If c.Max Then w.Write(&HFFFFFFFFFFFFFFFFUL) Else w.Write(CUShort(&HFFFF))
                Return
            End If
            Dim b = Encoding.Unicode.GetBytes(CStr(v))
            If c.Max Then
                w.Write(CULng(b.Length))
                If b.Length > 0 Then w.Write(b.Length) : w.Write(b)
                w.Write(0)
            Else
                w.Write(CUShort(b.Length)) : w.Write(b)
            End If
            Return
        End If
        If v Is DBNull.Value Then w.Write(CByte(0)) : Return
        Select Case c.Kind
            Case K.Int : w.Write(CByte(4)) : w.Write(CInt(v))
            Case K.SmallInt : w.Write(CByte(2)) : w.Write(CShort(v))
            Case K.Bit : w.Write(CByte(1)) : w.Write(CByte(If(CBool(v), 1, 0)))
            Case K.Real : w.Write(CByte(4)) : w.Write(CSng(v))
            Case K.Money
                Dim n = CLng(Decimal.Round(CDec(v) * 10000D))
                w.Write(CByte(8)) : w.Write(CInt(n >> 32)) : w.Write(CUInt(n And &HFFFFFFFFL))
            Case K.DateTime
                Dim d = CDate(v)
                Dim days = (d.Date - New DateTime(1900, 1, 1)).Days
                Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                w.Write(CByte(8)) : w.Write(days) : w.Write(CUInt(ticks))
        End Select
    End Sub

    Private Sub BVar(s As String)
        w.Write(CByte(s.Length)) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub EnvChange(type As Byte, nv As String, ov As String)
        w.Write(CByte(&HE3)) : w.Write(CUShort(3 + 2 * (nv.Length + ov.Length))) : w.Write(type)
        BVar(nv) : BVar(ov)
    End Sub

    Private Sub ErrorToken(num As Integer, msg As String)
        If msg.Length > 4000 Then msg = msg.Substring(0, 4000)
        w.Write(CByte(&HAA)) : w.Write(CUShort(14 + msg.Length * 2))
        w.Write(num) : w.Write(CByte(1)) : w.Write(CByte(16))
        w.Write(CUShort(msg.Length)) : w.Write(Encoding.Unicode.GetBytes(msg))
        BVar("") : BVar("") : w.Write(1)
    End Sub

    Private Sub Done(tok As Byte, status As Integer, curCmd As Integer, count As Long)
        w.Write(tok) : w.Write(CUShort(status)) : w.Write(CUShort(curCmd)) : w.Write(count)
    End Sub
End Class
