' Stand-in for SQL Server, used because SQL Server cannot be installed here.
' This part speaks TDS 7.4 (the subset System.Data.SqlClient uses, without TLS) with one client connection.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Public Class TdsSession
    Private Shared nextSpid As Integer = 51

    Private ReadOnly client As TcpClient
    Private ReadOnly stream As NetworkStream
    Private ReadOnly dbFile As String
    Private ReadOnly spid As Integer
    Private packetSize As Integer = 4096
    Private loginPacketSize As Integer
    Private engine As SqlEngine
    Private tranId As Long

    Public Sub New(client As TcpClient, dbFile As String)
        Me.client = client
        Me.stream = client.GetStream()
        Me.dbFile = dbFile
        spid = Threading.Interlocked.Increment(nextSpid)
    End Sub

    Public Sub Run()
        Try
            Do
                Dim type As Byte, reset As Boolean
                Dim msg = ReadMessage(type, reset)
                If msg Is Nothing Then Exit Do
                Dim w As New TdsWriter
                Try
                    If reset AndAlso engine IsNot Nothing Then
                        Try
                            engine.Run("ROLLBACK")      ' a pooled connection was reopened: drop its open transaction
                        Catch ex As Exception
                        End Try
                        w.EnvChange(18, Nothing, Nothing)
                    End If
                    Select Case type
                        Case &H12 : PreLogin(w)
                        Case &H10 : Login(New TdsReader(msg), w)
                        Case &H1 : Batch(New TdsReader(msg), w)
                        Case &H3 : Rpc(New TdsReader(msg), w)
                        Case &HE : Transaction(New TdsReader(msg), w)
                        ' A request is read only after the reply to the one before has been sent,
                        ' so SqlCommand.Cancel cannot stop a running statement here as it can on
                        ' SQL Server; the attention only gets its acknowledgement.
                        Case &H6 : w.Done(&HFD, &H20, 0, 0)
                        Case Else : Throw New NotSupportedException("TDS message type " & type)
                    End Select
                Catch ex As Exception
                    w = New TdsWriter
                    w.ErrorToken(ex)
                    w.Done(&HFD, 2, 0, 0)
                End Try
                w.Send(stream, packetSize, spid)
                If type = &H10 AndAlso engine IsNot Nothing Then packetSize = loginPacketSize
            Loop
        Catch ex As Exception
            ' The client went away (or sent something unreadable): only this connection ends.
        Finally
            If engine IsNot Nothing Then engine.Dispose()
            client.Close()
        End Try
    End Sub

    ' One request: packets read up to the one with the end-of-message bit.
    Private Function ReadMessage(ByRef type As Byte, ByRef reset As Boolean) As Byte()
        Dim body As New MemoryStream
        Dim first = True
        Do
            Dim h = ReadExact(8, first)
            If h Is Nothing Then Return Nothing
            If first Then
                type = h(0)
                reset = (h(1) And &H18) <> 0
            End If
            first = False
            Dim len = (CInt(h(2)) << 8) Or h(3)
            Dim data = ReadExact(len - 8, False)
            body.Write(data, 0, data.Length)
            If (h(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    Private Function ReadExact(n As Integer, endOk As Boolean) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim r = stream.Read(b, got, n - got)
            If r = 0 Then
                If endOk AndAlso got = 0 Then Return Nothing
                Throw New IOException("connection closed")
            End If
            got += r
        End While
        Return b
    End Function

    Private Sub PreLogin(w As TdsWriter)
        ' VERSION 11.0.2100, ENCRYPTION = not supported (so the client sends everything in clear), INSTOPT, THREADID, MARS off
        w.Bytes({&H0, &H0, &H1A, &H0, &H6, &H1, &H0, &H20, &H0, &H1, &H2, &H0, &H21, &H0, &H1, &H3, &H0, &H22, &H0, &H0,
                 &H4, &H0, &H22, &H0, &H1, &HFF, &HB, &H0, &H8, &H34, &H0, &H0, &H2, &H0, &H0})
    End Sub

    Private Sub Login(r As TdsReader, w As TdsWriter)
        r.Pos = 8
        loginPacketSize = CInt(Math.Max(512UI, Math.Min(32767UI, r.U32())))
        r.Pos = 68
        Dim ib = r.U16(), cch = r.U16()
        r.Pos = ib
        Dim database = r.Ucs(cch)
        If database = "" Then database = "master"
        ' Any user and password are accepted; the program checks its own users in its own table.
        engine = New SqlEngine(dbFile)
        ' Every database name opens the same file, so a database that does not exist still logs
        ' in, where SQL Server would refuse the login.
        w.EnvChange(1, database, "master")
        w.EnvChangeBytes(7, TdsWriter.Collation, New Byte() {})
        w.EnvChange(2, "us_english", "")
        w.B(&HAD) : w.U16(50) : w.B(1) : w.Bytes({&H74, &H0, &H0, &H4}) : w.BVarChar("Microsoft SQL Server") : w.Bytes({&HB, &H0, &H8, &H34})
        w.EnvChange(4, loginPacketSize.ToString(), "4096")
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Private Shared Sub SkipHeaders(r As TdsReader)
        r.Pos = CInt(r.U32())
    End Sub

    Private Sub Batch(r As TdsReader, w As TdsWriter)
        SkipHeaders(r)
        Dim sql = r.Ucs((r.Length - r.Pos) \ 2)
        Dim results As New List(Of StatementResult)
        Dim err As Exception = Nothing
        Try
            ' Execute stops at the first failing statement, so the rest of the batch is not run,
            ' while SQL Server goes on after a statement-level error such as a constraint
            ' violation.
            engine.Execute(sql, New List(Of KeyValuePair(Of String, Object)), results)
        Catch ex As Exception
            err = ex
            Log(ex, sql)
        End Try
        For i = 0 To results.Count - 1
            WriteResult(w, results(i), &HFD, i < results.Count - 1 OrElse err IsNot Nothing)
        Next
        If err IsNot Nothing Then
            w.ErrorToken(err)
            w.Done(&HFD, 2, 0, 0)
        ElseIf results.Count = 0 Then
            w.Done(&HFD, 0, 0, 0)
        End If
    End Sub

    ' sp_executesql: statement text, declarations, then the parameters with their own types.
    Private Sub Rpc(r As TdsReader, w As TdsWriter)
        SkipHeaders(r)
        Dim nameLen = r.U16()
        Dim proc = If(nameLen = &HFFFF, If(r.U16() = 10, "sp_executesql", "?"), r.Ucs(nameLen))
        ' Any other procedure gets the not-found error, whereas SQL Server would run it if it
        ' exists.
        If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            Throw New TdsException(2812, "Could not find stored procedure '" & proc & "'.")
        End If
        r.U16()   ' option flags
        Dim sql As String = Nothing
        Dim params As New List(Of KeyValuePair(Of String, Object))
        Dim index = 0
        While r.Pos < r.Length
            Dim name = r.Ucs(r.B())
            r.B()     ' status flags
            Dim value = ReadValue(r)
            If index = 0 Then
                sql = CStr(value)
            ElseIf index > 1 Then
                params.Add(New KeyValuePair(Of String, Object)(name, value))
            End If
            index += 1
        End While
        Dim results As New List(Of StatementResult)
        Dim err As Exception = Nothing
        Try
            engine.Execute(sql, params, results)
        Catch ex As Exception
            err = ex
            Log(ex, sql)
        End Try
        For Each res In results
            WriteResult(w, res, &HFF, True)
        Next
        If err IsNot Nothing Then
            w.ErrorToken(err)
            w.Done(&HFE, 2, 0, 0)
        Else
            w.B(&H79) : w.I32(0)
            w.Done(&HFE, 0, 0, 0)
        End If
    End Sub

    Private Shared Sub WriteResult(w As TdsWriter, res As StatementResult, token As Byte, more As Boolean)
        If res.Columns IsNot Nothing Then
            w.ColMetadata(res.Columns)
            For Each row In res.Rows
                w.Row(res.Columns, row)
            Next
        End If
        w.Done(token, If(more, 1, 0) Or If(res.HasCount, &H10, 0), res.CurCmd, res.Count)
    End Sub

    ' Transaction-manager requests of SqlConnection.BeginTransaction / Commit / Rollback.
    Private Sub Transaction(r As TdsReader, w As TdsWriter)
        SkipHeaders(r)
        Dim kind = r.U16()
        Dim descriptor = BitConverter.GetBytes(tranId)
        Select Case kind
            Case 5
                ' BEGIN IMMEDIATE takes SQLite's write lock on the whole file at once, so writers
                ' on other connections wait, up to the 10-second busy timeout, until this
                ' transaction ends, unlike SQL Server's row and page locks.
                engine.Run("BEGIN IMMEDIATE")
                tranId += 1
                w.EnvChangeBytes(8, BitConverter.GetBytes(tranId), New Byte() {})
            Case 7
                engine.Run("COMMIT")
                w.EnvChangeBytes(9, New Byte() {}, descriptor)
            Case 8
                engine.Run("ROLLBACK")
                w.EnvChangeBytes(10, New Byte() {}, descriptor)
            ' Save points (SqlTransaction.Save) and the other requests fail here, though SQL
            ' Server accepts them.
            Case Else
                Throw New NotSupportedException("transaction request " & kind)
        End Select
        w.Done(&HFD, 0, 0, 0)
    End Sub

    Private Shared Function ReadValue(r As TdsReader) As Object
        Dim t = r.B()
        Select Case t
            Case &H26, &H68, &H6D, &H6E, &H6F     ' INTN BITN FLTN MONEYN DATETIMN
                r.B()
                Dim n = r.B()
                If n = 0 Then Return Nothing
                Dim b = r.Bytes(n)
                Select Case t
                    Case &H26 : Return If(n = 1, CLng(b(0)), If(n = 2, CLng(BitConverter.ToInt16(b, 0)), If(n = 4, CObj(BitConverter.ToInt32(b, 0)), CObj(BitConverter.ToInt64(b, 0)))))
                    Case &H68 : Return b(0) <> 0
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6E
                        If n = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                        Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
                    Case Else
                        If n = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0))
                End Select
            Case &H6A, &H6C                        ' DECIMALN NUMERICN
                r.B() : r.B()
                Dim scale = r.B()
                Dim n = r.B()
                If n = 0 Then Return Nothing
                Dim positive = r.B() = 1
                Dim m(15) As Byte
                Array.Copy(r.Bytes(n - 1), m, n - 1)
                Return New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), Not positive, scale)
            Case &HE7, &HEF, &HA7, &HAF            ' NVARCHAR NCHAR VARCHAR CHAR
                Dim max = r.U16()
                r.Bytes(5)
                Dim data As Byte()
                If max = &HFFFF Then
                    data = ReadPlp(r)
                Else
                    Dim n = r.U16()
                    data = If(n = &HFFFF, Nothing, r.Bytes(n))
                End If
                If data Is Nothing Then Return Nothing
                Return If(t = &HE7 OrElse t = &HEF, Encoding.Unicode.GetString(data), TdsWriter.Gbk.GetString(data))
            Case &H63, &H23                        ' NTEXT TEXT (long statement text)
                r.U32()
                r.Bytes(5)
                Dim n = r.U32()
                If n = &HFFFFFFFFUI Then Return Nothing
                Dim data = r.Bytes(CInt(n))
                Return If(t = &H63, Encoding.Unicode.GetString(data), TdsWriter.Gbk.GetString(data))
            ' Parameter types not listed above, such as uniqueidentifier, binary, date or
            ' datetime2, fail here though SQL Server accepts them.
            Case Else
                Throw New NotSupportedException("parameter type 0x" & t.ToString("X2"))
        End Select
    End Function

    Private Shared Function ReadPlp(r As TdsReader) As Byte()
        Dim total = r.U64()
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = CInt(r.U32())
            If n = 0 Then Exit Do
            Dim b = r.Bytes(n)
            ms.Write(b, 0, n)
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Sub Log(ex As Exception, sql As String)
        Console.Error.WriteLine("SQL error: " & TdsWriter.Message(ex) & " -- in: " & sql)
    End Sub
End Class

Public Class TdsException
    Inherits Exception
    Public ReadOnly Number As Integer
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

' Reads a request's payload (little-endian).
Public Class TdsReader
    Private ReadOnly data As Byte()
    Public Pos As Integer
    Public Sub New(data As Byte())
        Me.data = data
    End Sub
    Public ReadOnly Property Length As Integer
        Get
            Return data.Length
        End Get
    End Property
    Public Function Bytes(n As Integer) As Byte()
        If Pos + n > data.Length Then Throw New EndOfStreamException("TDS request shorter than announced")
        Dim b(n - 1) As Byte
        Array.Copy(data, Pos, b, 0, n)
        Pos += n
        Return b
    End Function
    Public Function B() As Byte
        Return Bytes(1)(0)
    End Function
    Public Function U16() As Integer
        Return BitConverter.ToUInt16(Bytes(2), 0)
    End Function
    Public Function U32() As UInteger
        Return BitConverter.ToUInt32(Bytes(4), 0)
    End Function
    Public Function U64() As ULong
        Return BitConverter.ToUInt64(Bytes(8), 0)
    End Function
    Public Function Ucs(chars As Integer) As String
        Return Encoding.Unicode.GetString(Bytes(chars * 2))
    End Function
End Class

' Builds a reply's tokens and sends them in packets of the negotiated size.
Public Class TdsWriter
    Public Shared ReadOnly Collation As Byte() = {&H4, &H8, &HD0, &H0, &H0}    ' Chinese_PRC_CI_AS: varchar is code page 936
    Public Shared ReadOnly Gbk As Encoding = Encoding.GetEncoding(936)
    Private ReadOnly ms As New MemoryStream

    Public Sub Bytes(b As Byte())
        ms.Write(b, 0, b.Length)
    End Sub
    Public Sub B(v As Integer)
        ms.WriteByte(CByte(v))
    End Sub
    Public Sub U16(v As Integer)
        Bytes(BitConverter.GetBytes(CUShort(v)))
    End Sub
    Public Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub U32(v As UInteger)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub BVarChar(s As String)
        B(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        If newValue Is Nothing Then          ' reset acknowledgement
            B(&HE3) : U16(3) : B(type) : B(0) : B(0)
            Return
        End If
        B(&HE3) : U16(3 + 2 * (newValue.Length + oldValue.Length)) : B(type) : BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    Public Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        B(&HE3) : U16(3 + newValue.Length + oldValue.Length) : B(type)
        B(newValue.Length) : Bytes(newValue) : B(oldValue.Length) : Bytes(oldValue)
    End Sub

    Public Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        B(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    Public Shared Function Message(ex As Exception) As String
        Dim text = ex.Message.Replace(vbCr, "")
        Dim lines = text.Split({vbLf}, StringSplitOptions.RemoveEmptyEntries)
        Return If(lines.Length = 0, ex.GetType().Name, lines(lines.Length - 1))
    End Function

    ' A SQL error (class 16): the client raises a SqlException and the connection stays usable.
    Public Sub ErrorToken(ex As Exception)
        Dim text = Message(ex)
        If text.Length > 4000 Then text = text.Substring(0, 4000)
        Dim number = 50000
        If TypeOf ex Is TdsException Then
            number = CType(ex, TdsException).Number
        ElseIf text.Contains("syntax error") Then
            number = 102
        ElseIf text.Contains("no such table") Then
            number = 208
        ElseIf text.Contains("no such column") Then
            number = 207
        ElseIf text.Contains("UNIQUE constraint") Then
            number = 2627
        ElseIf text.Contains("NOT NULL constraint") Then
            number = 515
        ElseIf text.Contains("Insufficient parameters") Then
            number = 137
        ElseIf TypeOf ex Is InvalidCastException Then
            number = 245
        End If
        Dim server = "SqlServer"
        B(&HAA) : U16(4 + 1 + 1 + 2 + 2 * text.Length + 1 + 2 * server.Length + 1 + 4)
        I32(number) : B(1) : B(16)
        U16(text.Length) : Bytes(Encoding.Unicode.GetBytes(text))
        BVarChar(server) : B(0) : I32(1)
    End Sub

    Public Sub ColMetadata(cols As List(Of ResultColumn))
        B(&H81) : U16(cols.Count)
        For Each c In cols
            I32(0) : U16(&H9)
            Select Case c.Kind
                Case ColKind.Int : B(&H26) : B(4)
                Case ColKind.BigInt : B(&H26) : B(8)
                Case ColKind.Bit : B(&H68) : B(1)
                Case ColKind.Float : B(&H6D) : B(8)
                Case ColKind.Money : B(&H6E) : B(8)
                Case ColKind.Dec : B(&H6A) : B(DecLength(c)) : B(c.Precision) : B(c.Scale)
                Case ColKind.DateTime : B(&H6F) : B(8)
                Case ColKind.NVarChar : B(&HE7) : U16(If(c.Size < 0, &HFFFF, c.Size * 2)) : Bytes(Collation)
                Case ColKind.VarChar : B(&HA7) : U16(If(c.Size < 0, &HFFFF, c.Size)) : Bytes(Collation)
            End Select
            BVarChar(c.Name)
        Next
    End Sub

    Private Shared Function DecLength(c As ResultColumn) As Integer
        Return If(c.Precision <= 9, 5, If(c.Precision <= 19, 9, If(c.Precision <= 28, 13, 17)))
    End Function

    Public Sub Row(cols As List(Of ResultColumn), values As Object())
        B(&HD1)
        For i = 0 To cols.Count - 1
            Dim c = cols(i), v = values(i)
            If v Is Nothing Then
                If c.Kind = ColKind.NVarChar OrElse c.Kind = ColKind.VarChar Then
                    If c.Size < 0 Then I64(-1) Else U16(&HFFFF)
                Else
                    B(0)
                End If
                Continue For
            End If
            Select Case c.Kind
                Case ColKind.Int : B(4) : I32(CInt(v))
                Case ColKind.BigInt : B(8) : I64(CLng(v))
                Case ColKind.Bit : B(1) : B(If(CBool(v), 1, 0))
                Case ColKind.Float : B(8) : Bytes(BitConverter.GetBytes(CDbl(v)))
                Case ColKind.Money
                    Dim x = CLng(Decimal.Round(CDec(v) * 10000D))
                    B(8) : I32(CInt(x >> 32)) : U32(CUInt(x And &HFFFFFFFFL))
                Case ColKind.Dec
                    Dim d = CDec(v)
                    Dim scaled = Math.Abs(d)
                    For k = 1 To c.Scale : scaled *= 10D : Next
                    Dim bits = Decimal.GetBits(Decimal.Truncate(scaled))
                    Dim len = DecLength(c)
                    B(len) : B(If(d < 0, 0, 1))
                    For k = 0 To (len - 1) \ 4 - 1
                        I32(If(k < 3, bits(k), 0))
                    Next
                Case ColKind.DateTime
                    Dim d = CDate(v)
                    Dim days = (d.Date - New Date(1900, 1, 1)).Days
                    Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                    If ticks >= 300L * 86400 Then days += 1 : ticks = 0
                    B(8) : I32(days) : U32(CUInt(ticks))
                Case Else
                    Dim data = If(c.Kind = ColKind.NVarChar, Encoding.Unicode.GetBytes(CStr(v)), Gbk.GetBytes(CStr(v)))
                    If c.Size < 0 Then
                        I64(data.Length)
                        If data.Length > 0 Then U32(CUInt(data.Length)) : Bytes(data)
                        U32(0)
                    Else
                        U16(data.Length) : Bytes(data)
                    End If
            End Select
        Next
    End Sub

    ' Splits the reply into packets (type 4, last one with the end-of-message bit).
    Public Sub Send(stream As Stream, packetSize As Integer, spid As Integer)
        Dim data = ms.ToArray()
        Dim pos = 0, id = 1
        Do
            Dim n = Math.Min(packetSize - 8, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = 4
            packet(1) = CByte(If(last, 1, 0))
            packet(2) = CByte((n + 8) >> 8) : packet(3) = CByte((n + 8) And &HFF)
            packet(4) = CByte(spid >> 8) : packet(5) = CByte(spid And &HFF)
            packet(6) = CByte(id And &HFF)
            Array.Copy(data, pos, packet, 8, n)
            stream.Write(packet, 0, packet.Length)
            pos += n : id += 1
            If last Then Exit Do
        Loop
    End Sub
End Class
