' Stands in for SQL Server: one client connection speaking the part of TDS 7.4 that Mono's
' System.Data.SqlClient uses (PRELOGIN, LOGIN7, SQL batch, RPC sp_executesql, ATTENTION).
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

''' <summary>
''' Imitates a SQL Server endpoint for one TCP client. Run reads each whole TDS message and picks a
''' handler by message type, and Send splits that handler's token stream into packets. Login sets
''' the packet size and the database that later replies use. SQL batches and sp_executesql calls are
''' run by SqlRunner, and its BatchResult is written back as column metadata, rows, DONE, error and
''' return-status tokens.
''' </summary>
Public Class TdsSession
    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private PacketSize As Integer = 4096
    Private PacketId As Byte = 0
    Private Database As String = "cafedb"
    ' SQL_Latin1_General_CP1_CI_AS
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private Const DoneMore As UShort = 1, DoneError As UShort = 2, DoneCount As UShort = &H10, DoneAttn As UShort = &H20

    Sub New(c As TcpClient)
        Client = c
        Client.NoDelay = True
        Net = c.GetStream()
    End Sub

    ''' <summary>Answers messages until the client goes away.</summary>
    Sub Run()
        Try
            Do
                Dim type As Byte
                Dim msg = ReadMessage(type)
                If msg Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Send(Prelogin())
                    Case &H10 : Login(msg)
                    Case 1 : Send(Batch(msg))
                    Case 3 : Send(Rpc(msg))
                    ' The attention message is acknowledged at once with an attention DONE, and
                    ' nothing is cancelled, because each request here is answered in full before
                    ' the next message is read; SQL Server stops the request that is running.
                    Case 6 : Send(Tokens(Sub(w) Done(w, &HFD, DoneAttn, 0, 0)))
                    Case Else : Send(Failed("Unsupported TDS message type " & type & ".", False))
                End Select
            Loop
        Catch ex As IOException
        Catch ex As SocketException
        Finally
            Client.Close()
        End Try
    End Sub

    ' ---- packets ----

    ''' <summary>Reads packets up to the end of one message; Nothing when the client closed.
    ''' The reset-connection status bits need nothing here: no session state is kept.</summary>
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim body As New MemoryStream
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            type = h(0)
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim data = ReadExact(len - 8)
            If data Is Nothing Then Return Nothing
            body.Write(data, 0, data.Length)
            If (h(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte, got = 0
        While got < n
            Dim k = Net.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ''' <summary>Sends a reply split into packets of the negotiated size.</summary>
    Private Sub Send(payload As Byte())
        Dim room = PacketSize - 8, pos = 0
        Do
            Dim n = Math.Min(room, payload.Length - pos)
            Dim last = pos + n >= payload.Length
            Dim h As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 51, PacketId, 0}
            PacketId = CByte((PacketId + 1) And &HFF)
            Net.Write(h, 0, 8)
            Net.Write(payload, pos, n)
            pos += n
            If last Then Exit Do
        Loop
        Net.Flush()
    End Sub

    ' ---- login ----

    Private Function Prelogin() As Byte()
        ' Options VERSION, ENCRYPTION (ENCRYPT_NOT_SUP), INSTOPT and MARS, then their data.
        Return {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF,
                15, 0, 7, &HD0, 0, 0, 2, 0, 0}
    End Function

    ''' <summary>Accepts any login: ENVCHANGE database, collation and packet size, LOGINACK, DONE.</summary>
    Private Sub Login(msg As Byte())
        Dim size = BitConverter.ToInt32(msg, 8)
        If size < 512 OrElse size > 32767 Then size = 4096
        Dim dbOff = BitConverter.ToUInt16(msg, 68), dbLen = BitConverter.ToUInt16(msg, 70)
        If dbLen > 0 Then Database = Encoding.Unicode.GetString(msg, dbOff, dbLen * 2)
        Send(Tokens(Sub(w)
                        Token(w, &HE3, Sub(b) EnvString(b, 1, Database, "master"))
                        Token(w, &HE3, Sub(b)
                                           b.Write(CByte(7)) : b.Write(CByte(5)) : b.Write(Collation) : b.Write(CByte(0))
                                       End Sub)
                        Token(w, &HE3, Sub(b) EnvString(b, 4, size.ToString(), "4096"))
                        Token(w, &HAD, Sub(b)
                                           b.Write(CByte(1)) : b.Write(New Byte() {&H74, 0, 0, 4})
                                           BVarChar(b, "Microsoft SQL Server") : b.Write(New Byte() {15, 0, 7, &HD0})
                                       End Sub)
                        Done(w, &HFD, 0, 0, 0)
                    End Sub))
        PacketSize = size
    End Sub

    ' ---- requests ----

    Private Function Batch(msg As Byte()) As Byte()
        Dim start = CInt(BitConverter.ToUInt32(msg, 0)) ' skip ALL_HEADERS
        Dim sql = Encoding.Unicode.GetString(msg, start, msg.Length - start)
        Return Reply(SqlRunner.Execute(sql, New Dictionary(Of String, Object)), False)
    End Function

    ''' <summary>An RPC call: only sp_executesql, whose first two parameters are the statement and
    ''' the parameter declarations.</summary>
    Private Function Rpc(msg As Byte()) As Byte()
        Try
            Dim pos = CInt(BitConverter.ToUInt32(msg, 0))
            Dim nameLen = BitConverter.ToUInt16(msg, pos) : pos += 2
            Dim proc As String
            If nameLen = &HFFFF Then
                proc = If(BitConverter.ToUInt16(msg, pos) = 10, "sp_executesql", "#" & BitConverter.ToUInt16(msg, pos)) : pos += 2
            Else
                proc = Encoding.Unicode.GetString(msg, pos, nameLen * 2) : pos += nameLen * 2
            End If
            If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                Return Failed("Could not find stored procedure '" & proc & "'.", True)
            End If
            pos += 2 ' option flags
            Dim values As New List(Of Object), ps As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            Dim missing As String = Nothing
            While pos < msg.Length
                Dim n = msg(pos)
                Dim name = Encoding.Unicode.GetString(msg, pos + 1, n * 2) : pos += 1 + n * 2
                Dim status = msg(pos) : pos += 1
                Dim v = ReadValue(msg, pos)
                values.Add(v)
                If values.Count > 2 Then
                    ps(name) = v
                    ' An input parameter whose value was Nothing comes as DEFAULT.
                    If (status And 2) <> 0 AndAlso missing Is Nothing Then missing = name
                End If
            End While
            If missing IsNot Nothing Then
                Dim r As New BatchResult With {.ErrorNumber = 8178, .ErrorText = "The parameterized query '(" & CStr(values(1)) & ")" &
                    CStr(values(0)) & "' expects the parameter '" & missing & "', which was not supplied."}
                Return Reply(r, True)
            End If
            Return Reply(SqlRunner.Execute(CStr(values(0)), ps), True)
        Catch ex As Exception When Not TypeOf ex Is IOException
            Return Failed(ex.Message, True)
        End Try
    End Function

    ''' <summary>Reads one RPC parameter's TYPE_INFO and value.</summary>
    Private Function ReadValue(b As Byte(), ByRef pos As Integer) As Object
        Dim t = b(pos) : pos += 1
        Select Case t
            Case &H26, &H68, &H6D, &H6F ' INTN, BITN, FLTN, DATETIMN
                pos += 1
                Dim l = b(pos) : pos += 1
                Dim at = pos : pos += l
                If l = 0 Then Return Nothing
                Select Case t
                    Case &H68 : Return b(at) <> 0
                    Case &H6D : Return If(l = 4, CDbl(BitConverter.ToSingle(b, at)), BitConverter.ToDouble(b, at))
                    Case &H6F
                        If l = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, at)).AddMinutes(BitConverter.ToUInt16(b, at + 2))
                        Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, at)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, at + 4) * 10 / 3.0))
                    Case Else
                        Select Case l
                            Case 1 : Return CInt(b(at))
                            Case 2 : Return CInt(BitConverter.ToInt16(b, at))
                            Case 4 : Return BitConverter.ToInt32(b, at)
                            Case Else : Return BitConverter.ToInt64(b, at)
                        End Select
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN: sign byte, then the magnitude little-endian
                Dim scale = b(pos + 2) : pos += 3
                Dim l = b(pos) : pos += 1
                Dim at = pos : pos += l
                If l = 0 Then Return Nothing
                Dim m(15) As Byte
                Array.Copy(b, at + 1, m, 0, Math.Min(l - 1, 12))
                Dim d As New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), b(at) = 0, scale)
                ' DECIMAL and NUMERIC values reach SqlRunner as Double, and at most 12 magnitude
                ' bytes are read, so large or very precise values are not kept exactly, unlike SQL
                ' Server.
                Return CDbl(d)
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, VARCHAR, CHAR
                Dim max = BitConverter.ToUInt16(b, pos) : pos += 2 + 5 ' collation
                Dim data As New MemoryStream
                If max = &HFFFF Then ' PLP: total length, then chunks up to a zero-length one
                    Dim total = BitConverter.ToUInt64(b, pos) : pos += 8
                    If total = UInt64.MaxValue Then Return Nothing
                    Do
                        Dim c = CInt(BitConverter.ToUInt32(b, pos)) : pos += 4
                        If c = 0 Then Exit Do
                        data.Write(b, pos, c) : pos += c
                    Loop
                Else
                    Dim l = BitConverter.ToUInt16(b, pos) : pos += 2
                    If l = &HFFFF Then Return Nothing
                    data.Write(b, pos, l) : pos += l
                End If
                Dim enc = If(t = &HE7 OrElse t = &HEF, Encoding.Unicode, Encoding.Latin1)
                Return enc.GetString(data.ToArray())
            Case Else
                ' Other parameter types end in an error reply here, while SQL Server accepts every
                ' type its protocol defines.
                Throw New NotSupportedException("The stand-in does not read parameters of TDS type 0x" & t.ToString("X2") & ".")
        End Select
    End Function

    ' ---- replies ----

    ''' <summary>Result sets, row counts and errors, closed by a final DONE (DONEPROC after RPC).</summary>
    Private Function Reply(r As BatchResult, rpc As Boolean) As Byte()
        Dim doneTok As Byte = If(rpc, &HFF, &HFD)
        Return Tokens(Sub(w)
                          For Each rs In r.Sets
                              ColMetadata(w, rs)
                              For Each row In rs.Rows
                                  w.Write(CByte(&HD1))
                                  For i = 0 To row.Length - 1
                                      WriteValue(w, rs.Kinds(i), row(i))
                                  Next
                              Next
                              Done(w, doneTok, DoneMore Or DoneCount, &HC1, rs.Rows.Count)
                          Next
                          If r.ErrorText IsNot Nothing Then
                              ErrorToken(w, r.ErrorNumber, r.ErrorText)
                          ElseIf r.Sets.Count = 0 AndAlso r.Affected >= 0 Then
                              Done(w, doneTok, DoneMore Or DoneCount, &HC5, r.Affected)
                          End If
                          Dim final As UShort = If(r.ErrorText Is Nothing, 0US, DoneError)
                          If rpc Then
                              w.Write(CByte(&H79)) : w.Write(If(r.ErrorText Is Nothing, 0, 1)) ' RETURNSTATUS
                              Done(w, &HFE, final, 0, 0)
                          Else
                              Done(w, &HFD, final, 0, 0)
                          End If
                      End Sub)
    End Function

    Private Function Failed(text As String, rpc As Boolean) As Byte()
        Return Reply(New BatchResult With {.ErrorText = text}, rpc)
    End Function

    Private Shared Sub ColMetadata(w As BinaryWriter, rs As ResultSet)
        w.Write(CByte(&H81)) : w.Write(CUShort(rs.Names.Length))
        For i = 0 To rs.Names.Length - 1
            ' Every column is declared nullable with user type 0, whatever SqlRunner returns; SQL
            ' Server reports each column's real nullability.
            w.Write(0UI) : w.Write(CUShort(1)) ' user type, flags: nullable
            Select Case rs.Kinds(i)
                Case "int" : w.Write(New Byte() {&H26, 4})
                Case "bigint" : w.Write(New Byte() {&H26, 8})
                Case "bit" : w.Write(New Byte() {&H68, 1})
                Case "float" : w.Write(New Byte() {&H6D, 8})
                Case "datetime" : w.Write(New Byte() {&H6F, 8})
                Case Else
                    w.Write(CByte(&HE7)) : w.Write(If(rs.Kinds(i) = "nvarcharmax", &HFFFFUS, 8000US)) : w.Write(Collation)
            End Select
            BVarChar(w, rs.Names(i))
        Next
    End Sub

    Private Shared Sub WriteValue(w As BinaryWriter, kind As String, v As Object)
        If kind = "nvarcharmax" Then
            If v Is Nothing Then w.Write(UInt64.MaxValue) : Return
            Dim s = Encoding.Unicode.GetBytes(CStr(v))
            w.Write(CULng(s.Length))
            If s.Length > 0 Then w.Write(CUInt(s.Length)) : w.Write(s)
            w.Write(0UI)
        ElseIf kind = "nvarchar" Then
            If v Is Nothing Then w.Write(&HFFFFUS) : Return
            Dim s = Encoding.Unicode.GetBytes(CStr(v))
            w.Write(CUShort(s.Length)) : w.Write(s)
        ElseIf v Is Nothing Then
            w.Write(CByte(0))
        Else
            Select Case kind
                Case "int" : w.Write(CByte(4)) : w.Write(CInt(v))
                Case "bigint" : w.Write(CByte(8)) : w.Write(CLng(v))
                Case "bit" : w.Write(CByte(1)) : w.Write(CByte(If(CBool(v), 1, 0)))
                Case "float" : w.Write(CByte(8)) : w.Write(CDbl(v))
                Case "datetime"
                    Dim d = CDate(v)
                    w.Write(CByte(8)) : w.Write((d.Date - New DateTime(1900, 1, 1)).Days)
                    w.Write(CUInt(Math.Min(25919999, Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))))
            End Select
        End If
    End Sub

    Private Shared Sub ErrorToken(w As BinaryWriter, number As Integer, text As String)
        Token(w, &HAA, Sub(b)
                           b.Write(number) : b.Write(CByte(1)) : b.Write(CByte(16))
                           b.Write(CUShort(text.Length)) : b.Write(Encoding.Unicode.GetBytes(text))
                           BVarChar(b, "SqlServer") : BVarChar(b, "") : b.Write(1)
                       End Sub)
    End Sub

    Private Shared Sub Done(w As BinaryWriter, tok As Byte, status As UShort, curCmd As UShort, count As Long)
        w.Write(tok) : w.Write(status) : w.Write(curCmd) : w.Write(count)
    End Sub

    Private Shared Sub EnvString(b As BinaryWriter, type As Byte, newValue As String, oldValue As String)
        b.Write(type) : BVarChar(b, newValue) : BVarChar(b, oldValue)
    End Sub

    Private Shared Sub BVarChar(w As BinaryWriter, s As String)
        w.Write(CByte(s.Length)) : w.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>A token with a USHORT length before its body.</summary>
    Private Shared Sub Token(w As BinaryWriter, tok As Byte, body As Action(Of BinaryWriter))
        Dim b = Tokens(body)
        w.Write(tok) : w.Write(CUShort(b.Length)) : w.Write(b)
    End Sub

    Private Shared Function Tokens(write As Action(Of BinaryWriter)) As Byte()
        Using ms As New MemoryStream, w As New BinaryWriter(ms)
            write(w)
            w.Flush()
            Return ms.ToArray()
        End Using
    End Function
End Class
