' Stands in for SQL Server's network side: one client connection speaking TDS 7.4 (no encryption),
' handed on to one PostgreSQL connection and its transaction.
Public Class Session
    Private Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private ReadOnly PgConnection As String
    Private Pg As NpgsqlConnection
    Private Tran As NpgsqlTransaction
    Private TranId As Long
    Private Database As String = "master"
    Private PacketSize As Integer = 4096
    Private ReadOnly Out As New MemoryStream
    Private ReadOnly W As New BinaryWriter(Out)

    Sub New(client As TcpClient, pgConnection As String)
        Me.Client = client
        Net = client.GetStream()
        Me.PgConnection = pgConnection
    End Sub

    Sub Run()
        Try
            Do
                Dim typ As Byte, status As Byte
                Dim data = ReadMessage(typ, status)
                If data Is Nothing Then Exit Do
                ' On a reset only the open transaction is rolled back and the search path
                ' restored; SQL Server's connection reset also clears other session state, such as
                ' SET options and temporary tables, which this stub does not track.
                If (status And &H8) <> 0 Then ResetConnection()
                Select Case typ
                    Case &H12 : PreLogin()
                    Case &H10 : Login(data)
                    Case &H1 : Batch(data)
                    Case &H3 : Rpc(data)
                    Case &HE : TransactionRequest(data)
                    ' Requests here run to completion before the next packet is read, so this
                    ' acknowledgement of an attention cancels nothing, whereas SQL Server stops
                    ' the request still running.
                    Case &H6 : Done(&HFD, &H20, 0, 0)
                End Select
                Send()
            Loop
        Catch ex As IOException
        Finally
            If Pg IsNot Nothing Then Pg.Dispose()
            Client.Close()
        End Try
    End Sub

    ' ---- packets ----

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim r = Net.Read(b, got, n - got)
            If r = 0 Then Return Nothing
            got += r
        End While
        Return b
    End Function

    ''' <summary>One request, its packets joined; Nothing when the client has gone.</summary>
    Private Function ReadMessage(ByRef typ As Byte, ByRef status As Byte) As Byte()
        Dim body As New MemoryStream
        Dim first = True
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            If first Then typ = h(0) : status = h(1) : first = False
            Dim p = ReadExact(h(2) * 256 + h(3) - 8)
            If p Is Nothing Then Return Nothing
            body.Write(p, 0, p.Length)
            If (h(1) And 1) <> 0 Then Return body.ToArray()
        Loop
    End Function

    ''' <summary>Sends what the tokens wrote as a tabular result, cut to the packet size.</summary>
    Private Sub Send()
        Dim all = Out.ToArray()
        Out.SetLength(0)
        Dim pos = 0
        Dim id = 1
        Do
            Dim n = Math.Min(PacketSize - 8, all.Length - pos)
            Dim last = pos + n >= all.Length
            Dim h As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And 255), 0, 0, CByte(id And 255), 0}
            Net.Write(h, 0, 8)
            Net.Write(all, pos, n)
            pos += n
            id += 1
        Loop Until pos >= all.Length
    End Sub

    ' ---- tokens ----

    Private Sub BVarChar(s As String)
        W.Write(CByte(s.Length))
        W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    Private Sub EnvChange(type As Byte, newValue As Byte(), oldValue As Byte())
        W.Write(CByte(&HE3))
        W.Write(CUShort(3 + newValue.Length + oldValue.Length))
        W.Write(type)
        W.Write(CByte(newValue.Length))
        W.Write(newValue)
        W.Write(CByte(oldValue.Length))
        W.Write(oldValue)
    End Sub

    Private Sub EnvChangeText(type As Byte, newValue As String, oldValue As String)
        W.Write(CByte(&HE3))
        W.Write(CUShort(3 + 2 * (newValue.Length + oldValue.Length)))
        W.Write(type)
        BVarChar(newValue)
        BVarChar(oldValue)
    End Sub

    Private Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        W.Write(token)
        W.Write(CUShort(status))
        W.Write(CUShort(curCmd))
        W.Write(count)
    End Sub

    Private Sub ErrorToken(number As Integer, message As String)
        Dim server = "stand-in"
        W.Write(CByte(&HAA))
        W.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4))
        W.Write(number)
        W.Write(CByte(1))
        W.Write(CByte(16))
        W.Write(CUShort(message.Length))
        W.Write(Encoding.Unicode.GetBytes(message))
        BVarChar(server)
        W.Write(CByte(0))
        W.Write(1)
    End Sub

    ' ---- requests ----

    Private Sub PreLogin()
        ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS; then their data.
        Dim options As Byte() = {0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 4, 4, 0, 38, 0, 1, &HFF}
        W.Write(options)
        W.Write(New Byte() {12, 0, 7, &HD0, 0, 0, 2, 0, 0, 0, 0, 0, 0})
    End Sub

    ''' <summary>
    ''' The login name and password in the packet are never read, so any login succeeds once the
    ''' PostgreSQL connection opens; SQL Server checks them and answers error 18456 when they do not
    ''' match.
    ''' </summary>
    Private Sub Login(data As Byte())
        Dim size = BitConverter.ToInt32(data, 8)
        If size >= 512 AndAlso size <= 32767 Then PacketSize = size
        Dim dbLength = BitConverter.ToUInt16(data, 70)
        If dbLength > 0 Then Database = Encoding.Unicode.GetString(data, BitConverter.ToUInt16(data, 68), dbLength * 2)
        Try
            Pg = New NpgsqlConnection(PgConnection)
            Pg.Open()
            SetSearchPath()
        Catch ex As Exception
            ErrorToken(18456, "Login failed: " & ex.Message)
            Done(&HFD, 2, 0, 0)
            Return
        End Try
        EnvChangeText(1, Database, "master")
        EnvChange(7, Collation, {})
        Dim prog = "Stand-in"
        W.Write(CByte(&HAD))
        W.Write(CUShort(1 + 4 + 1 + prog.Length * 2 + 4))
        W.Write(CByte(1))
        W.Write(New Byte() {&H74, 0, 0, 4})
        BVarChar(prog)
        W.Write(New Byte() {12, 0, 7, &HD0})
        EnvChangeText(4, PacketSize.ToString(Inv), PacketSize.ToString(Inv))
        Done(&HFD, 0, 0, 0)
    End Sub

    Private Sub SetSearchPath()
        Using cmd As New NpgsqlCommand("SET search_path TO " & Database, Pg)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>A pooled connection taken again: its transaction ends and the login's database is current again.</summary>
    Private Sub ResetConnection()
        If Tran IsNot Nothing Then
            Tran.Rollback()
            Tran = Nothing
        End If
        SetSearchPath()
    End Sub

    Private Sub Batch(data As Byte())
        Dim headers = BitConverter.ToInt32(data, 0)
        Execute(Encoding.Unicode.GetString(data, headers, data.Length - headers), New Dictionary(Of String, String), False)
    End Sub

    Private Sub Rpc(data As Byte())
        Dim r As New BinaryReader(New MemoryStream(data))
        r.BaseStream.Position = BitConverter.ToInt32(data, 0)
        Dim nameLength = r.ReadUInt16()
        Dim proc As String
        If nameLength = &HFFFF Then
            ' Only ProcID 10 is recognised; other well-known ProcIDs that SQL Server runs, such as
            ' sp_prepare or sp_execute, become an empty name here and end in error 2627's
            ' neighbour below, error 2812.
            proc = If(r.ReadUInt16() = 10, "sp_executesql", "")
        Else
            proc = Encoding.Unicode.GetString(r.ReadBytes(nameLength * 2))
        End If
        r.ReadUInt16()
        Dim names As New List(Of String)
        Dim values As New List(Of Object)
        While r.BaseStream.Position < data.Length AndAlso data(CInt(r.BaseStream.Position)) < &H80
            names.Add(Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2)))
            r.ReadByte()
            values.Add(ReadValue(r))
        End While
        Dim ok = False
        If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            ErrorToken(2812, "Could not find stored procedure '" & proc & "'.")
        Else
            Dim declared = Regex.Matches(If(values.Count > 1, CStr(values(1)), ""), "@[\w@#$]+")
            Dim pars As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            For k = 2 To values.Count - 1
                pars(If(names(k) <> "", names(k), declared(k - 2).Value)) = Literal(values(k))
            Next
            ok = Execute(CStr(values(0)), pars, True)
        End If
        W.Write(CByte(&H79))
        W.Write(If(ok, 0, -6))
        Done(&HFE, If(ok, 0, 2), &HE0, 0)
    End Sub

    Private Sub TransactionRequest(data As Byte())
        Dim p = BitConverter.ToInt32(data, 0)
        Dim request = BitConverter.ToUInt16(data, p)
        Try
            Select Case request
                Case 5
                    BeginTran()
                Case 7, 8
                    Dim beginAgain = (data(p + 3 + data(p + 2) * 2) And 1) <> 0
                    If request = 7 Then Tran.Commit() Else Tran.Rollback()
                    Tran = Nothing
                    EnvChange(CByte(If(request = 7, 9, 10)), {}, BitConverter.GetBytes(TranId))
                    If beginAgain Then BeginTran()
            End Select
            Done(&HFD, 0, 0, 0)
        Catch ex As Exception
            ErrorToken(3902, ex.Message)
            Done(&HFD, 2, 0, 0)
        End Try
    End Sub

    Private Sub BeginTran()
        Tran = Pg.BeginTransaction()
        TranId += 1
        EnvChange(8, BitConverter.GetBytes(TranId), {})
    End Sub

    ' ---- parameters ----

    Private Function ReadPlp(r As BinaryReader) As Byte()
        If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
        Dim m As New MemoryStream
        Do
            Dim chunk = r.ReadUInt32()
            If chunk = 0 Then Return m.ToArray()
            m.Write(r.ReadBytes(CInt(chunk)))
        Loop
    End Function

    ''' <summary>One parameter's TYPE_INFO and value, as the .NET value (Nothing for NULL).</summary>
    Private Function ReadValue(r As BinaryReader) As Object
        Dim t = r.ReadByte()
        Select Case t
            Case &H26, &H68, &H6F, &H6A, &H6C ' INTN BITN DATETIMN DECIMALN NUMERICN
                r.ReadByte()
                Dim scale As Byte = 0
                If t = &H6A OrElse t = &H6C Then r.ReadByte() : scale = r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return Nothing
                Dim b = r.ReadBytes(n)
                Select Case t
                    Case &H26
                        Select Case n
                            Case 1 : Return b(0)
                            Case 2 : Return BitConverter.ToInt16(b, 0)
                            Case 4 : Return BitConverter.ToInt32(b, 0)
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68 : Return b(0) <> 0
                    Case &H6F
                        If n = 4 Then Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                        Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddTicks(CLng(BitConverter.ToUInt32(b, 4)) * 100000L \ 3L)
                    Case Else
                        Dim m(16) As Byte
                        Array.Copy(b, m, n)
                        Return New Decimal(BitConverter.ToInt32(m, 1), BitConverter.ToInt32(m, 5), BitConverter.ToInt32(m, 9), b(0) = 0, scale)
                End Select
            Case &HE7 ' NVARCHAR
                Dim max = r.ReadUInt16()
                r.ReadBytes(5)
                Dim b As Byte()
                If max = &HFFFF Then
                    b = ReadPlp(r)
                Else
                    Dim n = r.ReadUInt16()
                    b = If(n = &HFFFF, Nothing, r.ReadBytes(n))
                End If
                If b Is Nothing Then Return Nothing
                Return Encoding.Unicode.GetString(b)
            Case Else
                Throw New NotSupportedException("parameter type 0x" & t.ToString("X2"))
        End Select
    End Function

    ''' <summary>
    ''' A parameter as PostgreSQL text: strings and dates as untyped quoted literals (PostgreSQL
    ''' then reads them as the column's type, as SQL Server converts them), numbers as numbers.
    ''' </summary>
    Private Shared Function Literal(v As Object) As String
        If v Is Nothing Then Return "NULL"
        If TypeOf v Is String Then Return "'" & CStr(v).Replace("'", "''") & "'"
        If TypeOf v Is Boolean Then Return If(CBool(v), "'1'", "'0'")
        If TypeOf v Is DateTime Then Return "'" & CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fffffff", Inv) & "'"
        Dim s = Convert.ToString(v, Inv)
        Return If(s.StartsWith("-"), "(" & s & ")", s)
    End Function

    ' ---- statements and results ----

    ''' <summary>Runs a batch statement by statement; the first failing one ends it with an ERROR token.</summary>
    Private Function Execute(sql As String, pars As Dictionary(Of String, String), inProc As Boolean) As Boolean
        Dim token As Byte = If(inProc, &HFF, &HFD)
        Dim statements As List(Of String)
        Try
            statements = Translate.Statements(sql, pars)
        Catch ex As Exception
            ErrorToken(102, "Incorrect syntax: " & ex.Message)
            Done(token, If(inProc, 3, 2), 0, 0)
            Return False
        End Try
        For k = 0 To statements.Count - 1
            Dim more = If(inProc OrElse k < statements.Count - 1, 1, 0)
            Dim q = statements(k)
            Try
                If Tran IsNot Nothing Then Tran.Save("stmt")
                Using cmd As New NpgsqlCommand(q, Pg, Tran), rd = cmd.ExecuteReader()
                    If rd.FieldCount > 0 Then
                        Done(token, more Or &H10, &HC1, WriteResult(rd))
                    Else
                        rd.Close()
                        Dim cur = Array.IndexOf({"SELECT", "", "INSERT", "DELETE", "UPDATE"}, q.Split(" "c)(0).ToUpperInvariant())
                        Done(token, more Or If(rd.RecordsAffected >= 0, &H10, 0), If(cur < 0, 0, &HC1 + cur), Math.Max(rd.RecordsAffected, 0))
                    End If
                End Using
                If Tran IsNot Nothing Then Tran.Release("stmt")
            Catch ex As Exception
                If Tran IsNot Nothing Then
                    Try
                        Tran.Rollback("stmt")
                    Catch
                    End Try
                End If
                Dim pe = TryCast(ex, PostgresException)
                ' Only a PostgreSQL unique violation (SQLSTATE 23505) keeps a SQL Server number,
                ' 2627; every other failure is reported as 50000, the number SQL Server gives to
                ' user RAISERROR messages.
                ErrorToken(If(pe IsNot Nothing AndAlso pe.SqlState = "23505", 2627, 50000), If(pe IsNot Nothing, pe.MessageText, ex.Message))
                Done(token, If(inProc, 3, 2), 0, 0)
                ' The rest of the batch is skipped after any failure, whereas SQL Server goes on
                ' with the next statement after statement-level errors such as 2627 unless
                ' XACT_ABORT is on.
                Return False
            End Try
        Next
        If statements.Count = 0 Then Done(token, If(inProc, 1, 0), 0, 0)
        Return True
    End Function

    ''' <summary>COLMETADATA and ROW tokens for a result; returns the row count.</summary>
    Private Function WriteResult(rd As NpgsqlDataReader) As Long
        Dim n = rd.FieldCount
        Dim rows As New List(Of Object())
        While rd.Read()
            Dim v(n - 1) As Object
            For c = 0 To n - 1
                v(c) = If(rd.IsDBNull(c), Nothing, rd.GetValue(c))
            Next
            rows.Add(v)
        End While
        ' Kinds: 4 int, b bit, d decimal, t datetime2, s nvarchar (any other type, as text); the
        ' tables hold no other types and no text over 4000 characters.
        Dim kinds(n - 1) As Char
        Dim scales(n - 1) As Byte
        W.Write(CByte(&H81))
        W.Write(CUShort(n))
        For c = 0 To n - 1
            Dim ft = rd.GetFieldType(c)
            kinds(c) = If(ft Is GetType(Integer), "4"c, If(ft Is GetType(Boolean), "b"c,
                       If(ft Is GetType(Decimal), "d"c, If(ft Is GetType(DateTime), "t"c, "s"c))))
            For Each row In rows
                If row(c) Is Nothing Then Continue For
                If kinds(c) = "s"c Then row(c) = Convert.ToString(row(c), Inv)
                If kinds(c) = "d"c Then scales(c) = Math.Max(scales(c), CByte((Decimal.GetBits(CDec(row(c)))(3) >> 16) And 255))
            Next
            W.Write(0)
            W.Write(CUShort(1))
            Select Case kinds(c)
                Case "4"c : W.Write(New Byte() {&H26, 4})
                Case "b"c : W.Write(New Byte() {&H68, 1})
                Case "d"c : W.Write(New Byte() {&H6A, 17, 38, scales(c)})
                ' Every column read back as DateTime, including one declared DATETIME
                ' (TIMESTAMP(3) after Translate), is described as datetime2(7), where SQL Server
                ' would describe a DATETIME column as DATETIMN.
                Case "t"c : W.Write(New Byte() {&H2A, 7})
                Case Else
                    W.Write(CByte(&HE7))
                    W.Write(CUShort(8000))
                    W.Write(Collation)
            End Select
            Dim name = rd.GetName(c)
            BVarChar(If(name = "?column?", "", name))
        Next
        For Each row In rows
            W.Write(CByte(&HD1))
            For c = 0 To n - 1
                WriteValue(kinds(c), scales(c), row(c))
            Next
        Next
        Return rows.Count
    End Function

    Private Sub WriteValue(kind As Char, scale As Byte, v As Object)
        If v Is Nothing Then
            If kind = "s"c Then W.Write(CUShort(&HFFFF)) Else W.Write(CByte(0))
            Return
        End If
        Select Case kind
            Case "4"c : W.Write(CByte(4)) : W.Write(CInt(v))
            Case "b"c : W.Write(CByte(1)) : W.Write(CByte(If(CBool(v), 1, 0)))
            Case "d"c
                Dim d = CDec(v)
                Dim bits = Decimal.GetBits(d)
                Dim m = (New BigInteger(CUInt(bits(2))) << 64) + (New BigInteger(CUInt(bits(1))) << 32) + New BigInteger(CUInt(bits(0)))
                m *= BigInteger.Pow(10, scale - ((bits(3) >> 16) And 255))
                Dim mb(15) As Byte
                Dim raw = m.ToByteArray()
                Array.Copy(raw, mb, Math.Min(16, raw.Length))
                W.Write(CByte(17))
                W.Write(CByte(If(d < 0, 0, 1)))
                W.Write(mb)
            Case "t"c
                Dim t = CDate(v)
                Dim ticks = BitConverter.GetBytes(t.TimeOfDay.Ticks)
                Dim days = BitConverter.GetBytes(CInt((t.Date - DateTime.MinValue).TotalDays))
                W.Write(CByte(8))
                W.Write(ticks, 0, 5)
                W.Write(days, 0, 3)
            Case Else
                Dim b = Encoding.Unicode.GetBytes(CStr(v))
                W.Write(CUShort(b.Length))
                W.Write(b)
        End Select
    End Sub
End Class
