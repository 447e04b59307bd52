' Stand-in for Microsoft SQL Server (which cannot run here): the TDS side of one client session.
' It answers what the program's System.Data.SqlClient sends: PRELOGIN (no encryption), LOGIN7,
' SQL batches and RPC calls (sp_executesql and procedures by name), and writes the results back as
' column metadata, rows, done and error tokens. The SQL itself runs in Engine.vb.
Imports System.Net.Sockets

Public Class TdsSession
    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly engine As Engine
    Private ReadOnly reply As New MemoryStream()

    Public Sub New(ByVal tcp As TcpClient, ByVal server As Engine)
        client = tcp
        stream = tcp.GetStream()
        engine = server
    End Sub

    Public Sub Run()
        Using session As SessionContext = engine.OpenSession()
            Try
                Do
                    Dim type As Byte
                    Dim payload As Byte() = ReadMessage(type)
                    If payload Is Nothing Then Exit Do
                    Select Case type
                        Case &H12 : SendPreLogin()
                        ' The login is acknowledged without checking the user name or password,
                        ' which SQL Server would authenticate.
                        Case &H10 : SendLoginAck()
                        Case &H1 : RunBatch(session, payload)
                        Case &H3 : RunRpc(session, payload)
                        Case &H6 : WriteDone(&H20, 0) : Flush()
                        ' Any other request, such as the transaction manager requests that
                        ' SqlClient sends for BeginTransaction, gets an error here, so client-side
                        ' transactions are not supported.
                        Case Else : WriteError("Unsupported TDS message type " & type) : WriteDone(2, 0) : Flush()
                    End Select
                Loop
            Catch ex As IOException
            Catch ex As ObjectDisposedException
            End Try
        End Using
        client.Close()
    End Sub

    ' ---- reading ---------------------------------------------------------------------------

    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim body As New MemoryStream()
        Do
            Dim header As Byte() = ReadExact(8)
            If header Is Nothing Then Return Nothing
            type = header(0)
            Dim length As Integer = header(2) * 256 + header(3)
            Dim data As Byte() = ReadExact(length - 8)
            If data Is Nothing Then Return Nothing
            body.Write(data, 0, data.Length)
            If (header(1) And 1) = 1 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExact(ByVal count As Integer) As Byte()
        Dim buffer(count - 1) As Byte
        Dim done As Integer = 0
        While done < count
            Dim n As Integer = stream.Read(buffer, done, count - done)
            If n <= 0 Then Return Nothing
            done += n
        End While
        Return buffer
    End Function

    ' ---- login -----------------------------------------------------------------------------

    Private Sub SendPreLogin()
        ' VERSION, ENCRYPTION (2 = not supported), INSTOPT, THREADID, MARS, terminator.
        Dim options As Byte()() = {New Byte() {14, 0, 0, 0, 0, 0}, New Byte() {2}, New Byte() {0}, New Byte() {0, 0, 0, 0}, New Byte() {0}}
        Dim offset As Integer = options.Length * 5 + 1
        For i As Integer = 0 To options.Length - 1
            reply.WriteByte(CByte(i))
            reply.WriteByte(CByte(offset >> 8)) : reply.WriteByte(CByte(offset And 255))
            reply.WriteByte(0) : reply.WriteByte(CByte(options(i).Length))
            offset += options(i).Length
        Next
        reply.WriteByte(&HFF)
        For Each opt As Byte() In options
            reply.Write(opt, 0, opt.Length)
        Next
        Flush()
    End Sub

    Private Sub SendLoginAck()
        ' The database, then the server's collation, which SqlClient writes into every text parameter.
        Dim database As New MemoryStream()
        database.WriteByte(1)
        WriteBVarChar(database, engine.DatabaseName)
        WriteBVarChar(database, "master")
        For Each change As Byte() In {database.ToArray(), New Byte() {7, 5, 9, 4, &HD0, 0, &H34, 0}}
            reply.WriteByte(&HE3)
            WriteUShort(reply, change.Length)
            reply.Write(change, 0, change.Length)
        Next

        Dim ack As New MemoryStream()
        ack.WriteByte(1)
        ack.Write(New Byte() {&H74, 0, 0, 4}, 0, 4)
        WriteBVarChar(ack, "Microsoft SQL Server")
        ack.Write(New Byte() {14, 0, 0, 0}, 0, 4)
        reply.WriteByte(&HAD)
        WriteUShort(reply, CInt(ack.Length))
        ack.WriteTo(reply)
        WriteDone(0, 0)
        Flush()
    End Sub

    ' ---- requests --------------------------------------------------------------------------

    Private Shared Function SkipHeaders(ByVal payload As Byte()) As Integer
        Return BitConverter.ToInt32(payload, 0)
    End Function

    Private Sub RunBatch(ByVal session As SessionContext, ByVal payload As Byte())
        Dim start As Integer = SkipHeaders(payload)
        Dim text As String = Encoding.Unicode.GetString(payload, start, payload.Length - start)
        Execute(session, False, Function(sink) engine.RunBatch(session, text, New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase), sink))
    End Sub

    Private Sub RunRpc(ByVal session As SessionContext, ByVal payload As Byte())
        Dim pos As Integer = SkipHeaders(payload)
        Dim nameLength As Integer = BitConverter.ToUInt16(payload, pos) : pos += 2
        Dim procName As String
        If nameLength = &HFFFF Then
            Dim procId As Integer = BitConverter.ToUInt16(payload, pos) : pos += 2
            ' Only the procedure id of sp_executesql is recognised, so other system procedures
            ' called by id, such as sp_prepare, end with a not-found error here.
            procName = If(procId = 10, "sp_executesql", "#" & procId)
        Else
            procName = Encoding.Unicode.GetString(payload, pos, nameLength * 2) : pos += nameLength * 2
        End If
        pos += 2
        Dim names As New List(Of String)
        Dim values As New List(Of Object)
        While pos < payload.Length
            Dim n As Integer = payload(pos) : pos += 1
            names.Add(Encoding.Unicode.GetString(payload, pos, n * 2)) : pos += n * 2
            ' The status byte that marks output parameters is skipped, so no output values are
            ' ever returned.
            pos += 1
            values.Add(ReadValue(payload, pos))
        End While

        If procName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Dim args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            ' Values are bound with the types the client sent, and the declaration list in the
            ' second argument is ignored, unlike SQL Server, which converts each value to its
            ' declared type.
            For i As Integer = 2 To names.Count - 1
                args(names(i)) = values(i)
            Next
            Dim text As String = CStr(values(0))
            Execute(session, True, Function(sink) engine.RunBatch(session, text, args, sink))
        Else
            Execute(session, True, Function(sink) engine.RunProcedure(session, procName, names, values, sink))
        End If
    End Sub

    ' Runs the work, streaming each statement's result into the reply; an exception ends the
    ' request with an error token, as a failed statement does on SQL Server.
    Private Sub Execute(ByVal session As SessionContext, ByVal isRpc As Boolean, ByVal work As Func(Of ResultSink, Boolean))
        Dim sink As New ResultSink(Me, isRpc)
        Try
            work(sink)
            sink.Finish(Nothing)
        Catch ex As Exception
            sink.Finish(ex.Message.Replace("SQLite error", "").Trim())
        End Try
        Flush()
    End Sub

    ' Reads one parameter: TYPE_INFO followed by its value.
    Private Shared Function ReadValue(ByVal p As Byte(), ByRef pos As Integer) As Object
        Dim type As Byte = p(pos) : pos += 1
        Select Case type
            Case &H1F : Return DBNull.Value
            Case &H30, &H32 : pos += 1 : Return CLng(p(pos - 1))
            Case &H34 : pos += 2 : Return CLng(BitConverter.ToInt16(p, pos - 2))
            Case &H38 : pos += 4 : Return CLng(BitConverter.ToInt32(p, pos - 4))
            Case &H7F : pos += 8 : Return BitConverter.ToInt64(p, pos - 8)
            Case &H3E : pos += 8 : Return BitConverter.ToDouble(p, pos - 8)
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24
                pos += 1
                Dim len As Integer = p(pos) : pos += 1
                If len = 0 Then Return DBNull.Value
                pos += len
                Select Case type
                    Case &H26, &H68
                        Select Case len
                            Case 1 : Return CLng(p(pos - 1))
                            Case 2 : Return CLng(BitConverter.ToInt16(p, pos - 2))
                            Case 4 : Return CLng(BitConverter.ToInt32(p, pos - 4))
                            Case Else : Return BitConverter.ToInt64(p, pos - 8)
                        End Select
                    Case &H6D
                        If len = 4 Then Return CDbl(BitConverter.ToSingle(p, pos - 4))
                        Return BitConverter.ToDouble(p, pos - 8)
                    Case &H6F
                        Dim days As Integer = BitConverter.ToInt32(p, pos - 8)
                        Dim ticks As Long = BitConverter.ToUInt32(p, pos - 4)
                        ' Date and time parameters are passed on as text in this format, so their
                        ' sub-second part is dropped.
                        Return New DateTime(1900, 1, 1).AddDays(days).AddMilliseconds(ticks * 10 / 3).ToString("yyyy-MM-dd HH:mm:ss")
                    Case &H6E
                        Dim hi As Long = BitConverter.ToInt32(p, pos - 8)
                        Dim lo As Long = BitConverter.ToUInt32(p, pos - 4)
                        Return CDbl((hi << 32) + lo) / 10000
                    Case Else
                        Return New Guid(CType(New ArraySegment(Of Byte)(p, pos - 16, 16).ToArray(), Byte())).ToString()
                End Select
            Case &H6A, &H6C
                pos += 3
                Dim scale As Integer = p(pos - 1)
                Dim len As Integer = p(pos) : pos += 1
                If len = 0 Then Return DBNull.Value
                Dim sign As Integer = p(pos)
                Dim magnitude As Decimal = 0
                For i As Integer = len - 1 To 1 Step -1
                    magnitude = magnitude * 256 + p(pos + i)
                Next
                pos += len
                Dim number As Double = CDbl(magnitude) / Math.Pow(10, scale)
                Return If(sign = 1, number, -number)
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim maxLen As Integer = BitConverter.ToUInt16(p, pos) : pos += 2
                Dim isText As Boolean = type <> &HA5 AndAlso type <> &HAD
                If isText Then pos += 5
                Dim data As Byte()
                If maxLen = &HFFFF Then
                    Dim total As ULong = BitConverter.ToUInt64(p, pos) : pos += 8
                    If total = ULong.MaxValue Then Return DBNull.Value
                    Dim chunks As New MemoryStream()
                    Do
                        Dim chunk As Integer = BitConverter.ToInt32(p, pos) : pos += 4
                        If chunk = 0 Then Exit Do
                        chunks.Write(p, pos, chunk) : pos += chunk
                    Loop
                    data = chunks.ToArray()
                Else
                    Dim len As Integer = BitConverter.ToUInt16(p, pos) : pos += 2
                    If len = &HFFFF Then Return DBNull.Value
                    data = New ArraySegment(Of Byte)(p, pos, len).ToArray() : pos += len
                End If
                If Not isText Then Return data
                If type = &HE7 OrElse type = &HEF Then Return Encoding.Unicode.GetString(data)
                Return Encoding.UTF8.GetString(data)
            Case &H28
                Dim len As Integer = p(pos) : pos += 1
                If len = 0 Then Return DBNull.Value
                Dim days As Integer = p(pos) + p(pos + 1) * 256 + p(pos + 2) * 65536
                pos += len
                Return New DateTime(1, 1, 1).AddDays(days).ToString("yyyy-MM-dd")
            Case &H2A
                pos += 1
                Dim len As Integer = p(pos) : pos += 1
                If len = 0 Then Return DBNull.Value
                Dim timeLen As Integer = len - 3
                Dim units As Long = 0
                For i As Integer = timeLen - 1 To 0 Step -1
                    units = units * 256 + p(pos + i)
                Next
                Dim scale As Integer = p(pos - 2)
                Dim days As Integer = p(pos + timeLen) + p(pos + timeLen + 1) * 256 + p(pos + timeLen + 2) * 65536
                pos += len
                Return New DateTime(1, 1, 1).AddDays(days).AddTicks(CLng(units * Math.Pow(10, 7 - scale))).ToString("yyyy-MM-dd HH:mm:ss")
            Case Else
                Throw New NotSupportedException("Unsupported parameter type 0x" & Hex(type))
        End Select
    End Function

    ' ---- writing ---------------------------------------------------------------------------

    Friend Sub WriteResult(ByVal table As ResultTable, ByVal status As Integer, ByVal token As Byte)
        Dim kinds(table.Columns.Count - 1) As Integer
        For c As Integer = 0 To kinds.Length - 1
            kinds(c) = table.ColumnKind(c)
        Next
        reply.WriteByte(&H81)
        WriteUShort(reply, kinds.Length)
        For c As Integer = 0 To kinds.Length - 1
            reply.Write(New Byte() {0, 0, 0, 0, 9, 0}, 0, 6)
            ' Columns are described only as nullable bigint, float or nvarchar(4000), chosen from
            ' the values present, so a column holding only NULLs, or one mixing types, comes back
            ' with a different type than SQL Server would report.
            Select Case kinds(c)
                Case 1 : reply.WriteByte(&H26) : reply.WriteByte(8)
                Case 2 : reply.WriteByte(&H6D) : reply.WriteByte(8)
                Case Else
                    reply.WriteByte(&HE7) : WriteUShort(reply, 8000)
                    reply.Write(New Byte() {9, 4, &HD0, 0, &H34}, 0, 5)
            End Select
            WriteBVarChar(reply, table.Columns(c))
        Next
        For Each row As Object() In table.Rows
            reply.WriteByte(&HD1)
            For c As Integer = 0 To kinds.Length - 1
                Dim v As Object = row(c)
                Select Case kinds(c)
                    Case 1
                        If v Is Nothing OrElse v Is DBNull.Value Then reply.WriteByte(0) Else reply.WriteByte(8) : reply.Write(BitConverter.GetBytes(Convert.ToInt64(v)), 0, 8)
                    Case 2
                        If v Is Nothing OrElse v Is DBNull.Value Then reply.WriteByte(0) Else reply.WriteByte(8) : reply.Write(BitConverter.GetBytes(Convert.ToDouble(v)), 0, 8)
                    Case Else
                        If v Is Nothing OrElse v Is DBNull.Value Then
                            WriteUShort(reply, &HFFFF)
                        Else
                            Dim s As String = Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
                            ' Text longer than 4000 characters is cut off, where SQL Server would
                            ' return an nvarchar(max) value in full.
                            If s.Length > 4000 Then s = s.Substring(0, 4000)
                            Dim bytes As Byte() = Encoding.Unicode.GetBytes(s)
                            WriteUShort(reply, bytes.Length)
                            reply.Write(bytes, 0, bytes.Length)
                        End If
                End Select
            Next
        Next
        WriteDone(status Or &H10, table.Rows.Count, token)
    End Sub

    ' curCmd tells SqlClient what the count is of: rows read (SELECT, &HC1) or rows changed (&HC5),
    ' which ExecuteNonQuery adds up.
    Friend Sub WriteDone(ByVal status As Integer, ByVal count As Long, Optional ByVal token As Byte = &HFD, Optional ByVal curCmd As Integer = &HC1)
        reply.WriteByte(token)
        WriteUShort(reply, status)
        WriteUShort(reply, curCmd)
        reply.Write(BitConverter.GetBytes(count), 0, 8)
    End Sub

    Friend Sub WriteReturnStatus(ByVal value As Integer)
        reply.WriteByte(&H79)
        reply.Write(BitConverter.GetBytes(value), 0, 4)
    End Sub

    Friend Sub WriteError(ByVal message As String)
        Dim body As New MemoryStream()
        ' Every error carries number 50000 and severity 16 whatever the failure, where SQL Server
        ' sends the real error number, so a client that checks SqlException.Number sees only
        ' 50000.
        body.Write(BitConverter.GetBytes(50000), 0, 4)
        body.WriteByte(1) : body.WriteByte(16)
        Dim text As Byte() = Encoding.Unicode.GetBytes(message)
        WriteUShort(body, message.Length)
        body.Write(text, 0, text.Length)
        WriteBVarChar(body, "SqlServerStandIn")
        WriteBVarChar(body, "")
        body.Write(BitConverter.GetBytes(1), 0, 4)
        reply.WriteByte(&HAA)
        WriteUShort(reply, CInt(body.Length))
        body.WriteTo(reply)
    End Sub

    Private Shared Sub WriteUShort(ByVal target As Stream, ByVal value As Integer)
        target.WriteByte(CByte(value And 255))
        target.WriteByte(CByte((value >> 8) And 255))
    End Sub

    Private Shared Sub WriteBVarChar(ByVal target As Stream, ByVal value As String)
        Dim bytes As Byte() = Encoding.Unicode.GetBytes(value)
        target.WriteByte(CByte(value.Length))
        target.Write(bytes, 0, bytes.Length)
    End Sub

    ' Sends the reply as tabular-result packets of at most 4096 bytes.
    Private Sub Flush()
        Dim data As Byte() = reply.ToArray()
        reply.SetLength(0)
        Dim offset As Integer = 0
        Dim packetId As Integer = 1
        Do
            Dim size As Integer = Math.Min(4088, data.Length - offset)
            Dim last As Boolean = offset + size >= data.Length
            Dim header As Byte() = {4, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And 255), 0, 0, CByte(packetId And 255), 0}
            stream.Write(header, 0, 8)
            stream.Write(data, offset, size)
            offset += size
            packetId += 1
            If last Then Exit Do
        Loop
        stream.Flush()
    End Sub
End Class

' Collects the statements' results of one request and writes them with the right done tokens.
Public Class ResultSink
    Private ReadOnly tds As TdsSession
    Private ReadOnly isRpc As Boolean
    Private pending As ResultTable
    Private pendingCount As Long = -1

    Public Sub New(ByVal session As TdsSession, ByVal rpc As Boolean)
        tds = session
        isRpc = rpc
    End Sub

    Private Sub WritePending(ByVal more As Boolean)
        Dim token As Byte = If(isRpc, CByte(&HFF), CByte(&HFD))
        Dim status As Integer = If(more, 1, 0)
        If pending IsNot Nothing Then
            tds.WriteResult(pending, status, token)
        ElseIf pendingCount >= 0 Then
            tds.WriteDone(status Or &H10, pendingCount, token, &HC5)
        End If
        pending = Nothing
        pendingCount = -1
    End Sub

    Public Sub AddTable(ByVal table As ResultTable)
        WritePending(True)
        pending = table
    End Sub

    Public Sub AddCount(ByVal count As Long)
        WritePending(True)
        pendingCount = count
    End Sub

    Public Sub Finish(ByVal errorMessage As String)
        Dim failed As Boolean = errorMessage IsNot Nothing
        If failed Then
            WritePending(True)
            tds.WriteError(errorMessage)
        End If
        If isRpc Then
            WritePending(True)
            tds.WriteReturnStatus(If(failed, -6, 0))
            tds.WriteDone(If(failed, 2, 0), 0, &HFE)
        ElseIf pending Is Nothing AndAlso pendingCount < 0 Then
            tds.WriteDone(If(failed, 2, 0), 0)
        Else
            WritePending(False)
        End If
    End Sub
End Class

' One result set: column names and rows of plain values.
Public Class ResultTable
    Public ReadOnly Columns As New List(Of String)
    Public ReadOnly Rows As New List(Of Object())

    ' 1 = integer, 2 = float, 3 = text: the narrowest kind that holds every value in the column.
    Public Function ColumnKind(ByVal c As Integer) As Integer
        Dim kind As Integer = 0
        For Each row As Object() In Rows
            Dim v As Object = row(c)
            If v Is Nothing OrElse v Is DBNull.Value Then Continue For
            Dim k As Integer
            If TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte OrElse TypeOf v Is Boolean Then
                k = 1
            ElseIf TypeOf v Is Double OrElse TypeOf v Is Single OrElse TypeOf v Is Decimal Then
                k = 2
            Else
                k = 3
            End If
            kind = Math.Max(kind, k)
        Next
        Return If(kind = 0, 3, kind)
    End Function
End Class
