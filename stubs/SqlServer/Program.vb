' Stand-in for SQL Server, for running MinoDor on this machine (Linux, Mono). It is not SQL Server: it speaks
' enough TDS 7.4 (no encryption) for Mono's System.Data.SqlClient and runs the statements on SQLite (Motor.vb).
' Usage: mono SqlServer.exe [port, 1433] [data folder, <exe folder>/data] [script folder, src/Database]
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text
Imports System.Threading

Module Program
    Public DataDir As String
    ' Collation announced to the client: LCID 0x0C0A (Spanish), so varchar travels in code page 1252.
    ReadOnly Coll As Byte() = {&HA, &HC, &HD0, 0, 0}
    ReadOnly Ansi As Encoding = Encoding.GetEncoding(1252)

    Sub Main(args As String())
        Dim exeDir = AppDomain.CurrentDomain.BaseDirectory
        Dim port = If(args.Length > 0, CInt(args(0)), 1433)
        DataDir = Path.GetFullPath(If(args.Length > 1, args(1), Path.Combine(exeDir, "data")))
        Directory.CreateDirectory(DataDir)
        Dim scripts = If(args.Length > 2, args(2), Nothing)
        Dim d = exeDir
        While scripts Is Nothing AndAlso d IsNot Nothing
            If Directory.Exists(Path.Combine(d, "src", "Database")) Then scripts = Path.Combine(d, "src", "Database")
            d = Path.GetDirectoryName(d.TrimEnd("/"c))
        End While
        Motor.Init(scripts)
        Dim l As New TcpListener(IPAddress.Loopback, port)
        l.Start()
        Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" & port & ", data in " & DataDir)
        Do
            Dim t As New Thread(AddressOf Serve) With {.IsBackground = True}
            t.Start(l.AcceptTcpClient())
        Loop
    End Sub

    Sub Serve(o As Object)
        Dim db As String = Nothing, typ As Integer
        Try
            Using c As TcpClient = o, s = c.GetStream()
                Do
                    Dim m = ReadMsg(s, typ)
                    If m Is Nothing Then Exit Do
                    Dim w As New Tok
                    Select Case typ
                        Case &H12 ' PRELOGIN: version, encryption not supported, instance ok, no MARS
                            w.Write(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                                                12, 0, 7, &HD0, 0, 0, 2, 0, 0})
                        Case &H10 : db = Login(m, w)
                        Case 1 : Answer(w, db, Encoding.Unicode.GetString(m, BitConverter.ToInt32(m, 0), m.Length - BitConverter.ToInt32(m, 0)), Nothing, False)
                        Case 3 : Rpc(m, w, db)
                        ' Messages are handled one at a time, so by the time an attention arrives
                        ' the statement has already finished: it is acknowledged but nothing is
                        ' cancelled.
                        Case 6 : w.Done(&HFD, &H20, 0, 0)
                        Case Else : w.Err(50000, "Tipo de paquete TDS no soportado: " & typ) : w.Done(&HFD, 2, 0, 0)
                    End Select
                    Send(s, w.ToArray())
                Loop
            End Using
        Catch ex As Exception
            Console.Error.WriteLine(ex.Message)
        End Try
    End Sub

    Function ReadMsg(s As Stream, ByRef typ As Integer) As Byte()
        Dim ms As New MemoryStream, h(7) As Byte
        Do
            If Not Fill(s, h, 8) Then Return Nothing
            typ = h(0)
            Dim b(h(2) * 256 + h(3) - 9) As Byte
            If Not Fill(s, b, b.Length) Then Return Nothing
            ms.Write(b, 0, b.Length)
            If (h(1) And 1) = 1 Then Return ms.ToArray()
        Loop
    End Function

    Function Fill(s As Stream, b As Byte(), n As Integer) As Boolean
        Dim p = 0
        While p < n
            Dim k = s.Read(b, p, n - p)
            If k <= 0 Then Return False
            p += k
        End While
        Return True
    End Function

    Sub Send(s As Stream, data As Byte())
        Dim pos = 0, id = 1, last = False
        Do
            ' Packets carry at most 4088 data bytes (4096 with the header), whatever packet size
            ' the client asked for in LOGIN7.
            Dim n = Math.Min(4088, data.Length - pos)
            last = pos + n >= data.Length
            Dim h As Byte() = {4, If(last, 1, 0), (n + 8) >> 8, (n + 8) And 255, 0, 0, id And 255, 0}
            s.Write(h, 0, 8)
            s.Write(data, pos, n)
            pos += n : id += 1
        Loop Until last
    End Sub

    ' LOGIN7: any login is accepted; the database name is at offset 68 (offset, length in characters).
    Function Login(m As Byte(), w As Tok) As String
        Dim db = Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, 68), BitConverter.ToUInt16(m, 70) * 2)
        If db = "" OrElse db.Equals("master", StringComparison.OrdinalIgnoreCase) Then
            db = "master"
        ElseIf Motor.DbFile(db) Is Nothing Then
            w.Err(4060, "Cannot open database """ & db & """ requested by the login. The login failed.")
            w.Done(&HFD, 2, 0, 0)
            Return Nothing
        Else
            db = Path.GetFileNameWithoutExtension(Motor.DbFile(db))
        End If
        Dim e As New Tok
        e.Write(CByte(1)) : e.BV(db) : e.BV("master")
        w.Sized(&HE3, e)
        e = New Tok
        e.Write(CByte(7)) : e.Write(CByte(5)) : e.Write(Coll) : e.Write(CByte(0))
        w.Sized(&HE3, e)
        e = New Tok
        e.Write(New Byte() {1, &H74, 0, 0, 4}) : e.BV("Microsoft SQL Server") : e.Write(New Byte() {12, 0, 7, &HD0})
        w.Sized(&HAD, e)
        w.Done(&HFD, 0, 0, 0)
        Return db
    End Function

    ' RPC: only sp_executesql (statement, declarations, then the parameters in the order the client added them).
    Sub Rpc(m As Byte(), w As Tok, db As String)
        Dim r As New BinaryReader(New MemoryStream(m))
        r.ReadBytes(r.ReadInt32() - 4)
        Dim n = r.ReadUInt16()
        Dim proc = If(n = &HFFFF, "#" & r.ReadUInt16(), Encoding.Unicode.GetString(r.ReadBytes(n * 2)))
        r.ReadUInt16()
        Dim sql As String = Nothing, p As New Dictionary(Of String, Object), k = 0
        Try
            While r.BaseStream.Position < m.Length
                Dim name = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2)).ToLowerInvariant()
                r.ReadByte()
                Dim v = ReadVal(r)
                ' Only the statement and the values from the third parameter on are kept, and the
                ' declaration string is skipped, so the types declared there are never checked.
                If k = 0 Then sql = v Else If k > 1 Then p(name) = v
                k += 1
            End While
            If proc <> "#10" AndAlso Not proc.ToLowerInvariant().EndsWith("sp_executesql") Then Throw New Exception("Could not find stored procedure '" & proc & "'.")
        Catch ex As Exception
            w.Err(50000, ex.Message) : w.Done(&HFE, 2, 0, 0)
            Return
        End Try
        Answer(w, db, sql, p, True)
    End Sub

    Function ReadVal(r As BinaryReader) As Object
        Dim t = r.ReadByte(), b As Byte() = Nothing
        Select Case t
            Case &H26, &H68, &H6D, &H6F ' INTN, BITN, FLTN, DATETIMN
                r.ReadByte()
                b = r.ReadBytes(r.ReadByte())
                If b.Length = 0 Then Return Nothing
                If t = &H68 Then Return b(0) <> 0
                If t = &H6D Then Return If(b.Length = 4, BitConverter.ToSingle(b, 0), BitConverter.ToDouble(b, 0))
                If t = &H6F Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3))
                Return If(b.Length = 1, CLng(b(0)), If(b.Length = 2, BitConverter.ToInt16(b, 0), If(b.Length = 4, BitConverter.ToInt32(b, 0), BitConverter.ToInt64(b, 0))))
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD ' varchar, char, nvarchar, nchar, varbinary, binary
                Dim max = r.ReadUInt16()
                If t <> &HA5 AndAlso t <> &HAD Then r.ReadBytes(5)
                If max = &HFFFF Then
                    If r.ReadUInt64() = UInt64.MaxValue Then Return Nothing
                    Dim ms As New MemoryStream
                    Do
                        Dim n = r.ReadInt32()
                        If n = 0 Then Exit Do
                        ms.Write(r.ReadBytes(n), 0, n)
                    Loop
                    b = ms.ToArray()
                Else
                    Dim n = r.ReadUInt16()
                    If n = &HFFFF Then Return Nothing
                    b = r.ReadBytes(n)
                End If
            Case &H23, &H63, &H22 ' text, ntext, image
                r.ReadInt32()
                If t <> &H22 Then r.ReadBytes(5)
                Dim n = r.ReadInt32()
                If n = -1 Then Return Nothing
                b = r.ReadBytes(n)
            Case Else
                Throw New Exception("Tipo de parametro TDS no soportado: 0x" & Hex(t))
        End Select
        If t = &HE7 OrElse t = &HEF OrElse t = &H63 Then Return Encoding.Unicode.GetString(b)
        If t = &HA5 OrElse t = &HAD OrElse t = &H22 Then Return b
        Return Ansi.GetString(b)
    End Function

    ' Results of every statement; a batch ends each with DONE, an RPC with DONEINPROC, RETURNSTATUS, DONEPROC.
    Sub Answer(w As Tok, db As String, sql As String, p As Dictionary(Of String, Object), rpc As Boolean)
        Dim res = If(db Is Nothing, New List(Of Res) From {New Res With {.Err = "Login failed.", .ErrNo = 18456}}, Motor.Run(db, sql, p))
        Dim failed = False
        For i = 0 To res.Count - 1
            Dim r = res(i)
            If r.Err IsNot Nothing Then w.Err(r.ErrNo, r.Err) : failed = True
            If r.Names IsNot Nothing Then Rows(w, r)
            Dim st = If(r.Count >= 0, &H10, 0) Or If(failed, 2, 0) Or If(rpc OrElse i < res.Count - 1, 1, 0)
            w.Done(If(rpc, &HFF, &HFD), st, If(r.Names Is Nothing, 0, &HC1), Math.Max(r.Count, 0))
        Next
        If rpc Then
            ' The return status is always 0 and no output parameter values are sent back, unlike a
            ' real sp_executesql call with OUTPUT parameters.
            w.Write(CByte(&H79)) : w.Write(0)
            w.Done(&HFE, If(failed, 2, 0), 0, 0)
        ElseIf res.Count = 0 Then
            w.Done(&HFD, 0, 0, 0)
        End If
    End Sub

    Sub Rows(w As Tok, r As Res)
        w.Write(CByte(&H81)) : w.Write(CUShort(r.Names.Length))
        For i = 0 To r.Names.Length - 1
            w.Write(0) : w.Write(CUShort(1))
            Select Case r.Kinds(i)
                Case "i"c : w.Write(New Byte() {&H26, 4})
                Case "l"c : w.Write(New Byte() {&H26, 8})
                Case "b"c : w.Write(New Byte() {&H68, 1})
                Case "d"c : w.Write(New Byte() {&H6F, 8})
                Case "f"c : w.Write(New Byte() {&H6D, 8})
                ' Column metadata uses only these fixed types, so text of any declared type
                ' arrives as nvarchar(max) and binary as varbinary(max), whatever SQL Server would
                ' have reported.
                Case "x"c : w.Write(New Byte() {&HA5, &HFF, &HFF})
                Case Else : w.Write(New Byte() {&HE7, &HFF, &HFF}) : w.Write(Coll)
            End Select
            w.BV(r.Names(i))
        Next
        For Each row In r.Rows
            w.Write(CByte(&HD1))
            For i = 0 To row.Length - 1
                Dim v = row(i), k = r.Kinds(i)
                If v Is Nothing Then
                    If k = "x"c OrElse k = "s"c Then w.Write(UInt64.MaxValue) Else w.Write(CByte(0))
                    Continue For
                End If
                Select Case k
                    Case "i"c : w.Write(CByte(4)) : w.Write(CInt(v))
                    Case "l"c : w.Write(CByte(8)) : w.Write(CLng(v))
                    Case "b"c : w.Write(CByte(1)) : w.Write(CByte(If(v, 1, 0)))
                    Case "f"c : w.Write(CByte(8)) : w.Write(CDbl(v))
                    Case "d"c
                        Dim d As Date = v
                        w.Write(CByte(8)) : w.Write(CInt((d.Date - New Date(1900, 1, 1)).TotalDays))
                        w.Write(CInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3)))
                    Case "x"c : w.Plp(v)
                    Case Else : w.Plp(Encoding.Unicode.GetBytes(CStr(v)))
                End Select
            Next
        Next
    End Sub
End Module

' A TDS token stream (little-endian).
Class Tok
    Inherits BinaryWriter
    Sub New()
        MyBase.New(New MemoryStream)
    End Sub
    Function ToArray() As Byte()
        Return CType(BaseStream, MemoryStream).ToArray()
    End Function
    Sub BV(s As String) ' B_VARCHAR
        Write(CByte(s.Length)) : Write(Encoding.Unicode.GetBytes(s))
    End Sub
    Sub Sized(token As Byte, body As Tok)
        Dim b = body.ToArray()
        Write(token) : Write(CUShort(b.Length)) : Write(b)
    End Sub
    Sub Done(token As Byte, status As Integer, cmd As Integer, count As Long)
        Write(token) : Write(CUShort(status)) : Write(CUShort(cmd)) : Write(count)
    End Sub
    Sub Plp(b As Byte())
        Write(CLng(b.Length))
        If b.Length > 0 Then Write(b.Length) : Write(b)
        Write(0)
    End Sub
    Sub Err(number As Integer, msg As String)
        Dim e As New Tok
        e.Write(number) : e.Write(CByte(1)) : e.Write(CByte(16))
        e.Write(CUShort(msg.Length)) : e.Write(Encoding.Unicode.GetBytes(msg))
        e.BV("MinoDor") : e.BV("") : e.Write(1)
        Sized(&HAA, e)
    End Sub
End Class
