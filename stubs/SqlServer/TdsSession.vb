' Stand-in for SQL Server's TDS endpoint: one client connection of Mono's System.Data.SqlClient.
' Handles PRELOGIN (no encryption), LOGIN7, SQL batches, RPC (sp_executesql and stored procedures
' read from RiskAnalysis/db/procedures), transaction manager requests (as SQLite savepoints),
' attention, and reports failures as ERROR tokens so the client throws SqlException with a number.
Imports System.Globalization
Imports System.IO
Imports System.Net.Sockets
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace SqlServerStandIn

    Public Class TdsSession
        Private Const DONE_MORE As Integer = 1, DONE_ERROR As Integer = 2, DONE_COUNT As Integer = &H10, DONE_ATTN As Integer = &H20
        Private Const TOKEN_DONE As Byte = &HFD, TOKEN_DONEPROC As Byte = &HFE, TOKEN_DONEINPROC As Byte = &HFF
        ' Japanese_CI_AS: varchar parameters arrive in code page 932
        Private Shared ReadOnly Collation As Byte() = {&H11, &H4, &H10, &H0, &H0}
        Private Shared ReadOnly Ansi As Encoding = Encoding.GetEncoding(932)
        Private Shared lastId As Integer

        Private ReadOnly id As Integer = Threading.Interlocked.Increment(lastId)
        Private ReadOnly client As TcpClient
        Private ReadOnly net As NetworkStream
        Private packetSize As Integer = 4096
        Private tran As String
        Private tranCount As Integer
        Private outp As New MemoryStream
        Private lastColumns As String()
        Private lastRow As Object()

        Private Structure ColumnType
            Public Kind As Char     ' S string, I int, B bit, D decimal, F float, T datetime
            Public Size As Byte
            Public Scale As Byte
        End Structure

        Private Class RpcParam
            Public Name As String
            Public Value As Object
            Public IsOutput As Boolean
        End Class

        Public Sub New(ByVal vclsClient As TcpClient)
            client = vclsClient
            net = client.GetStream()
        End Sub

        Public Sub Run()
            Try
                Do
                    Dim type, status As Byte
                    Dim msg As Byte() = ReadMessage(type, status)
                    If msg Is Nothing Then Exit Do
                    outp = New MemoryStream
                    Try
                        ' A reset request only rolls back this session's open transaction, whereas
                        ' SQL Server also resets session state such as SET options and temporary
                        ' tables.
                        If (status And 8) <> 0 Then SyncLock Db.Lock : EndTran(False) : End SyncLock ' reset connection
                        Select Case type
                            Case &H12 : PreLogin()
                            Case &H10 : Login(msg)
                            Case &H1 : Batch(msg)
                            Case &H3 : Rpc(msg)
                            Case &HE : TransactionRequest(msg)
                            ' Attention is answered with a DONE at once, because each request has
                            ' already run to its end here; SQL Server instead cancels the request
                            ' still running.
                            Case &H6 : Done(TOKEN_DONE, DONE_ATTN, 0, 0)
                            Case Else : Throw New NotSupportedException("TDS message type " & type & " is not supported.")
                        End Select
                    Catch ex As Exception
                        Console.Error.WriteLine(ex.ToString())
                        outp = New MemoryStream
                        ErrorToken(ErrorNumber(ex), ex.Message)
                        Done(TOKEN_DONE, DONE_ERROR, 0, 0)
                    End Try
                    Send()
                    If type = &H10 Then packetSize = newPacketSize
                Loop
            Catch ex As IOException
            Catch ex As SocketException
            Catch ex As ObjectDisposedException
            Finally
                SyncLock Db.Lock
                    EndTran(False)
                End SyncLock
                client.Close()
            End Try
        End Sub

#Region "packets and tokens"

        Private newPacketSize As Integer = 4096

        Private Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
            Dim body As New MemoryStream
            Dim first As Boolean = True
            Do
                Dim hdr As Byte() = ReadExact(8)
                If hdr Is Nothing Then Return Nothing
                If first Then type = hdr(0) : status = hdr(1) : first = False
                Dim data As Byte() = ReadExact(((CInt(hdr(2)) << 8) Or hdr(3)) - 8)
                If data Is Nothing Then Return Nothing
                body.Write(data, 0, data.Length)
                If (hdr(1) And 1) <> 0 Then Return body.ToArray()
            Loop
        End Function

        Private Function ReadExact(ByVal n As Integer) As Byte()
            Dim buf(n - 1) As Byte
            Dim got As Integer = 0
            While got < n
                Dim r As Integer = net.Read(buf, got, n - got)
                If r <= 0 Then Return Nothing
                got += r
            End While
            Return buf
        End Function

        Private Sub Send()
            Dim data As Byte() = outp.ToArray()
            Dim pos As Integer = 0
            Dim pkt As Integer = 1
            Do
                Dim n As Integer = Math.Min(packetSize - 8, data.Length - pos)
                Dim last As Boolean = pos + n >= data.Length
                Dim hdr As Byte() = {4, CByte(If(last, 1, 0)), CByte((n + 8) >> 8), CByte((n + 8) And &HFF), 0, 0, CByte(pkt And &HFF), 0}
                net.Write(hdr, 0, 8)
                net.Write(data, pos, n)
                pos += n
                pkt += 1
            Loop Until pos >= data.Length
        End Sub

        Private Sub B(ByVal ParamArray bytes() As Byte)
            outp.Write(bytes, 0, bytes.Length)
        End Sub

        Private Sub U16(ByVal v As Integer)
            B(CByte(v And &HFF), CByte((v >> 8) And &HFF))
        End Sub

        Private Sub I32(ByVal v As Integer)
            B(BitConverter.GetBytes(v))
        End Sub

        Private Sub BVarchar(ByVal s As String)
            B(CByte(s.Length))
            B(Encoding.Unicode.GetBytes(s))
        End Sub

        Private Function BV(ByVal s As String) As Byte()
            Return New Byte() {CByte(s.Length)}.Concat(Encoding.Unicode.GetBytes(s)).ToArray()
        End Function

        Private Function BB(ByVal bytes As Byte()) As Byte()
            Return New Byte() {CByte(bytes.Length)}.Concat(bytes).ToArray()
        End Function

        ''' <summary>Writes a token whose body is prefixed by its 2-byte length.</summary>
        Private Sub LengthToken(ByVal token As Byte, ByVal body As Action)
            Dim saved As MemoryStream = outp
            outp = New MemoryStream
            body()
            Dim bytes As Byte() = outp.ToArray()
            outp = saved
            B(token)
            U16(bytes.Length)
            B(bytes)
        End Sub

        Private Sub EnvChange(ByVal kind As Byte, ByVal newValue As Byte(), ByVal oldValue As Byte())
            LengthToken(&HE3, Sub()
                                  B(kind)
                                  B(newValue)
                                  B(oldValue)
                              End Sub)
        End Sub

        Private Sub Done(ByVal token As Byte, ByVal status As Integer, ByVal curCmd As Integer, ByVal count As Long)
            B(token)
            U16(status)
            U16(curCmd)
            B(BitConverter.GetBytes(count))
        End Sub

        Private Sub ErrorToken(ByVal number As Integer, ByVal text As String)
            text = Regex.Replace(text, "^SQLite error\s*", "")
            LengthToken(&HAA, Sub()
                                  I32(number)
                                  B(1, 16)
                                  U16(text.Length)
                                  B(Encoding.Unicode.GetBytes(text))
                                  BVarchar("SQLANALYSIS")
                                  BVarchar("")
                                  I32(1)
                              End Sub)
        End Sub

        Private Function ErrorNumber(ByVal ex As Exception) As Integer
            Dim m As String = ex.Message
            If m.Contains("no such table") Then Return 208
            If m.Contains("no such column") Then Return 207
            If m.Contains("UNIQUE constraint") Then Return 2627
            If m.Contains("NOT NULL constraint") Then Return 515
            If m.Contains("syntax error") OrElse TypeOf ex Is FormatException Then Return 102
            If TypeOf ex Is FileNotFoundException Then Return 3201
            Return 50000
        End Function

#End Region

#Region "requests"

        Private Sub PreLogin()
            ' VERSION, ENCRYPTION, INSTOPT, THREADID, MARS: offsets and lengths big-endian
            B(0, 0, 26, 0, 6, 1, 0, 32, 0, 1, 2, 0, 33, 0, 1, 3, 0, 34, 0, 4, 4, 0, 38, 0, 1, &HFF)
            B(11, 0, 8, &H34, 0, 0)
            B(2)            ' ENCRYPT_NOT_SUP
            B(0)
            B(0, 0, 0, 0)
            B(0)
        End Sub

        Private Sub Login(ByVal m As Byte())
            ' Login name and password in the LOGIN7 record are never read, so every login
            ' succeeds, unlike SQL Server, which rejects bad credentials with error 18456.
            Dim size As Integer = BitConverter.ToInt32(m, 8)
            ' Any packet size of 512 or more is taken as asked, while SQL Server accepts no more
            ' than 32767.
            If size >= 512 Then newPacketSize = size
            Dim dbName As String = Encoding.Unicode.GetString(m, BitConverter.ToUInt16(m, 68), BitConverter.ToUInt16(m, 70) * 2)
            ' An empty database name falls back to master, while SQL Server would use the login's
            ' default database.
            If dbName = "" Then dbName = "master"
            EnvChange(1, BV(dbName), BV("master"))
            EnvChange(7, BB(Collation), BB(New Byte() {}))
            EnvChange(4, BV(newPacketSize.ToString()), BV("4096"))
            LengthToken(&HAD, Sub()
                                  B(1, &H74, 0, 0, 4)
                                  BVarchar("Microsoft SQL Server")
                                  B(11, 0, 8, &H34)
                              End Sub)
            Done(TOKEN_DONE, 0, 0, 0)
        End Sub

        Private Sub Batch(ByVal m As Byte())
            Dim headers As Integer = BitConverter.ToInt32(m, 0)
            ExecuteStatements(Encoding.Unicode.GetString(m, headers, m.Length - headers), Nothing, TOKEN_DONE)
            Done(TOKEN_DONE, 0, 0, 0)
        End Sub

        Private Sub TransactionRequest(ByVal m As Byte())
            Dim request As Integer = BitConverter.ToUInt16(m, BitConverter.ToInt32(m, 0))
            SyncLock Db.Lock
                Select Case request
                    Case 5  ' begin
                        EndTran(False)
                        tranCount += 1
                        tran = "t" & id & "_" & tranCount
                        Db.Exec("SAVEPOINT " & tran)
                        EnvChange(8, BB(Descriptor()), BB(New Byte() {}))
                    Case 7, 8  ' commit, rollback
                        Dim old As Byte() = Descriptor()
                        EndTran(request = 7)
                        EnvChange(CByte(If(request = 7, 9, 10)), BB(New Byte() {}), BB(old))
                    ' Save-transaction and distributed-transaction requests end up here and fail,
                    ' while SQL Server supports them.
                    Case Else
                        Throw New NotSupportedException("Transaction request " & request & " is not supported.")
                End Select
            End SyncLock
            Done(TOKEN_DONE, 0, 0, 0)
        End Sub

        Private Function Descriptor() As Byte()
            Return BitConverter.GetBytes((CLng(id) << 32) Or tranCount)
        End Function

        ''' <summary>Ends this session's transaction (call under Db.Lock). A savepoint already released by
        ''' an enclosing one, or lost to a restore, is ignored.</summary>
        Private Sub EndTran(ByVal commit As Boolean)
            If tran Is Nothing Then Return
            If Not commit Then Db.Exec("ROLLBACK TO " & tran, True)
            Db.Exec("RELEASE " & tran, True)
            tran = Nothing
        End Sub

        Private Sub Rpc(ByVal m As Byte())
            Dim p As New Parser(m, BitConverter.ToInt32(m, 0))
            While Not p.Eof
                Dim nameLen As Integer = p.U16()
                Dim proc As String
                If nameLen = &HFFFF Then
                    ' Only procedure id 10 is recognised; any other id, such as those of
                    ' sp_prepare or sp_execute, becomes a '#' name that is looked up as a
                    ' procedure, while SQL Server runs those system procedures.
                    proc = If(p.U16() = 10, "sp_executesql", "#" & nameLen)
                Else
                    proc = p.UStr(nameLen)
                End If
                ' Option flags such as NoMetaData are read and ignored, while SQL Server honours
                ' them, for example by leaving out column metadata.
                p.U16()  ' option flags
                Dim pars As New List(Of RpcParam)
                While Not p.Eof AndAlso p.Data(p.Pos) <> &H80 AndAlso p.Data(p.Pos) <> &HFF
                    pars.Add(ReadParam(p))
                End While
                If Not p.Eof Then p.Pos += 1
                CallProcedure(proc, pars)
            End While
        End Sub

        Private Sub CallProcedure(ByVal proc As String, ByVal pars As List(Of RpcParam))
            Dim name As String = Regex.Replace(proc.Replace("[", "").Replace("]", ""), "^dbo\.", "", RegexOptions.IgnoreCase)
            Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            Dim ok As Boolean
            lastColumns = Nothing
            If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
                For k As Integer = 2 To pars.Count - 1
                    values(pars(k).Name) = SqliteValue(pars(k).Value)
                Next
                ok = ExecuteStatements(CStr(pars(0).Value), values, TOKEN_DONEINPROC)
            Else
                Dim text As String = Db.ProcedureText(name)
                If text Is Nothing Then
                    ErrorToken(2812, "Could not find stored procedure '" & name & "'.")
                    Done(TOKEN_DONEPROC, DONE_ERROR, 0, 0)
                    Return
                End If
                For Each par As RpcParam In pars
                    values(par.Name) = SqliteValue(par.Value)
                Next
                Dim sp As String = "p" & id
                SyncLock Db.Lock
                    Db.Exec("SAVEPOINT " & sp)
                    ok = ExecuteStatements(text, values, TOKEN_DONEINPROC)
                    If Not ok Then Db.Exec("ROLLBACK TO " & sp, True)
                    Db.Exec("RELEASE " & sp, True)
                End SyncLock
            End If
            If ok Then
                ' Return status is always 0 after a successful call, whereas SQL Server sends the
                ' value of the procedure's RETURN statement.
                B(&H79)
                I32(0)
                ' output parameters: a column of the last result row with the parameter's name, else the value sent
                For k As Integer = 0 To pars.Count - 1
                    If Not pars(k).IsOutput Then Continue For
                    Dim v As Object = pars(k).Value
                    Dim parName As String = pars(k).Name
                    ' Output values are not tracked through the procedure, so a same-named column
                    ' of the first row of the last result set stands in, else the value sent in;
                    ' SQL Server returns what the procedure assigned to the OUTPUT parameter.
                    Dim col As Integer = If(lastColumns Is Nothing, -1, Array.FindIndex(lastColumns, Function(c) ("@" & c).Equals(parName, StringComparison.OrdinalIgnoreCase)))
                    If col >= 0 Then v = lastRow(col)
                    B(&HAC)
                    U16(k)
                    BVarchar(pars(k).Name)
                    B(1)
                    I32(0)
                    U16(1)
                    ' Every output value goes back typed as varchar, while SQL Server sends it in
                    ' the parameter's declared type.
                    Dim str As New ColumnType With {.Kind = "S"c}
                    WriteTypeInfo(str)
                    B(ValueBytes(str, v))
                Next
            End If
            Done(TOKEN_DONEPROC, If(ok, 0, DONE_ERROR), &HE0, 0)
        End Sub

#End Region

#Region "statements"

        ''' <summary>Runs each statement of a batch; on the first error writes it and returns False.</summary>
        Private Function ExecuteStatements(ByVal text As String, ByVal params As Dictionary(Of String, Object), ByVal doneToken As Byte) As Boolean
            SyncLock Db.Lock
                For Each stmt As String In SplitStatements(text)
                    Try
                        ExecuteOne(stmt, params, doneToken)
                    Catch ex As Exception
                        Console.Error.WriteLine(stmt.Trim() & vbLf & "  -> " & ex.Message)
                        ErrorToken(ErrorNumber(ex), ex.Message)
                        Done(doneToken, DONE_ERROR, 0, 0)
                        ' The batch stops at the first failing statement, while in SQL Server many
                        ' errors, such as a constraint violation, end only that statement and the
                        ' batch goes on.
                        Return False
                    End Try
                Next
            End SyncLock
            Return True
        End Function

        Private Sub ExecuteOne(ByVal stmt As String, ByVal params As Dictionary(Of String, Object), ByVal doneToken As Byte)
            Dim m As Match = Regex.Match(stmt, "^\s*(BACKUP|RESTORE)\s+DATABASE\s.*?\s(?:TO|FROM)\s+DISK\s*=\s*N?'((?:[^']|'')*)'", _
                                         RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then
                Dim file As String = m.Groups(2).Value.Replace("''", "'")
                If m.Groups(1).Value.ToUpperInvariant() = "BACKUP" Then Db.Backup(file) Else Db.Restore(file)
                Done(doneToken, DONE_MORE, 0, 0)
                Return
            End If
            ' Every SET statement is acknowledged and does nothing, so SET NOCOUNT ON still leaves
            ' row counts in the DONE tokens, unlike SQL Server.
            If Regex.IsMatch(stmt, "^\s*SET\s", RegexOptions.IgnoreCase) Then
                Done(doneToken, DONE_MORE, 0, 0)
                Return
            End If
            Using cmd As SqliteCommand = Db.Conn.CreateCommand()
                cmd.CommandText = Rewrite(stmt)
                If params IsNot Nothing Then
                    For Each kv As KeyValuePair(Of String, Object) In params
                        If Regex.IsMatch(cmd.CommandText, Regex.Escape(kv.Key) & "\b", RegexOptions.IgnoreCase) Then
                            cmd.Parameters.Add(New SqliteParameter(kv.Key, kv.Value))
                        End If
                    Next
                End If
                Using r As SqliteDataReader = cmd.ExecuteReader()
                    If r.FieldCount > 0 Then
                        Done(doneToken, DONE_MORE Or DONE_COUNT, &HC1, WriteResultSet(r))
                    ElseIf r.RecordsAffected >= 0 Then
                        Done(doneToken, DONE_MORE Or DONE_COUNT, &HC3, r.RecordsAffected)
                    Else
                        Done(doneToken, DONE_MORE, 0, 0)
                    End If
                End Using
            End Using
        End Sub

        ''' <summary>Values for SQLite: dates in the stored text form, decimals as numbers, bits as 0/1.</summary>
        Private Function SqliteValue(ByVal v As Object) As Object
            If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
            If TypeOf v Is Decimal Then
                If CDec(v) = Decimal.Truncate(CDec(v)) AndAlso Math.Abs(CDec(v)) < 1.0E+18D Then Return CLng(v)
                Return CDbl(v)
            End If
            If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
            If TypeOf v Is Single Then Return CDbl(v)
            If TypeOf v Is Guid OrElse TypeOf v Is TimeSpan Then Return v.ToString()
            Return v
        End Function

#End Region

#Region "result sets"

        Private Function WriteResultSet(ByVal r As SqliteDataReader) As Long
            Dim n As Integer = r.FieldCount
            Dim rows As New List(Of Object())
            While r.Read()
                Dim vals(n - 1) As Object
                For i As Integer = 0 To n - 1
                    If r.IsDBNull(i) Then
                        vals(i) = DBNull.Value
                    Else
                        Try
                            vals(i) = r.GetValue(i)
                        Catch ex As FormatException   ' text that the declared type can't hold
                            vals(i) = r.GetString(i)
                        End Try
                    End If
                Next
                rows.Add(vals)
            End While
            Dim cols(n - 1) As ColumnType
            lastColumns = New String(n - 1) {}
            B(&H81)
            U16(n)
            For i As Integer = 0 To n - 1
                lastColumns(i) = r.GetName(i)
                cols(i) = ColumnFor(r.GetDataTypeName(i), rows, i)
                ' an expression named like a table column (ISNULL(BunsekiRenban, 0) AS BunsekiRenban) takes
                ' that column's type when its values fit it
                Dim schemaType As String = Nothing
                If String.IsNullOrEmpty(r.GetDataTypeName(i)) AndAlso Db.ColumnTypes.TryGetValue(lastColumns(i), schemaType) Then
                    Dim declared As ColumnType = ColumnFor(schemaType, rows, i)
                    Dim col As Integer = i
                    If Not rows.Any(Function(row) Not IsDBNull(row(col))) OrElse _
                       ("IF".Contains(cols(i).Kind) AndAlso "IDFB".Contains(declared.Kind)) Then cols(i) = declared
                End If
                I32(0)
                U16(1)  ' nullable
                WriteTypeInfo(cols(i))
                BVarchar(lastColumns(i))
            Next
            lastRow = If(rows.Count > 0, rows(0), Nothing)
            For Each row As Object() In rows
                B(&HD1)
                For i As Integer = 0 To n - 1
                    B(ValueBytes(cols(i), row(i)))
                Next
            Next
            If lastRow Is Nothing Then lastColumns = Nothing
            Return rows.Count
        End Function

        ''' <summary>The TDS type of a column: from its declared SQLite type, else from its values.</summary>
        Private Function ColumnFor(ByVal decl As String, ByVal rows As List(Of Object()), ByVal i As Integer) As ColumnType
            Dim t As String = If(decl, "").ToUpperInvariant()
            Dim c As New ColumnType
            If t.Contains("CHAR") OrElse t.Contains("TEXT") Then
                c.Kind = "S"c
            ElseIf t.StartsWith("BIGINT") Then
                c.Kind = "I"c : c.Size = 8
            ElseIf t.StartsWith("SMALLINT") Then
                c.Kind = "I"c : c.Size = 2
            ElseIf t.StartsWith("TINYINT") Then
                c.Kind = "I"c : c.Size = 1
            ElseIf t.StartsWith("INT") Then
                c.Kind = "I"c : c.Size = 4
            ElseIf t.StartsWith("BIT") Then
                c.Kind = "B"c
            ElseIf t.StartsWith("DEC") OrElse t.StartsWith("NUMERIC") OrElse t.StartsWith("MONEY") Then
                c.Kind = "D"c
                Dim m As Match = Regex.Match(t, "\(\s*\d+\s*,\s*(\d+)\s*\)")
                c.Scale = CByte(If(t.StartsWith("MONEY"), 4, If(m.Success, CInt(m.Groups(1).Value), 0)))
            ElseIf t.StartsWith("FLOAT") OrElse t.StartsWith("REAL") OrElse t.StartsWith("DOUBLE") Then
                c.Kind = "F"c
            ElseIf t.Contains("DATE") Then
                c.Kind = "T"c
            Else
                Dim vals As List(Of Object) = rows.Select(Function(row) row(i)).Where(Function(v) Not IsDBNull(v)).ToList()
                If vals.Count = 0 Then
                    c.Kind = "S"c
                ElseIf vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Short) Then
                    c.Kind = "I"c : c.Size = 4
                ElseIf vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Integer OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal) Then
                    c.Kind = "F"c
                ElseIf vals.All(Function(v) TypeOf v Is Boolean) Then
                    c.Kind = "B"c
                ElseIf vals.All(Function(v) TypeOf v Is Date OrElse Regex.IsMatch(CStr(v), "^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d$")) Then
                    c.Kind = "T"c
                Else
                    c.Kind = "S"c
                End If
            End If
            ' an int column holding values too wide for its size goes out as bigint
            If c.Kind = "I"c AndAlso rows.Any(Function(row) Not IsDBNull(row(i)) AndAlso TypeOf row(i) Is Long AndAlso _
                                              (CLng(row(i)) > Integer.MaxValue OrElse CLng(row(i)) < Integer.MinValue)) Then c.Size = 8
            Return c
        End Function

        Private Sub WriteTypeInfo(ByVal c As ColumnType)
            Select Case c.Kind
                Case "S"c : B(&HE7) : U16(8000) : B(Collation)
                Case "I"c : B(&H26, c.Size)
                Case "B"c : B(&H68, 1)
                Case "D"c : B(&H6C, 17, 38, c.Scale)
                Case "F"c : B(&H6D, 8)
                Case "T"c : B(&H6F, 8)
            End Select
        End Sub

        ''' <summary>One value in the column's type; NULL when the stored value can't be read as that type.</summary>
        Private Function ValueBytes(ByVal c As ColumnType, ByVal v As Object) As Byte()
            Dim nullBytes As Byte() = If(c.Kind = "S"c, New Byte() {&HFF, &HFF}, New Byte() {0})
            If v Is Nothing OrElse IsDBNull(v) Then Return nullBytes
            Dim inv As CultureInfo = CultureInfo.InvariantCulture
            Try
                Select Case c.Kind
                    Case "S"c
                        Dim s As String = If(TypeOf v Is Double, CDbl(v).ToString(inv), Convert.ToString(v, inv))
                        ' Text past 4000 characters is cut off, whereas SQL Server sends a longer
                        ' nvarchar(max) value whole.
                        If s.Length > 4000 Then s = s.Substring(0, 4000)
                        Return BitConverter.GetBytes(CShort(s.Length * 2)).Concat(Encoding.Unicode.GetBytes(s)).ToArray()
                    Case "I"c
                        Dim l As Long = CLng(Math.Round(Convert.ToDecimal(v, inv)))
                        Return New Byte() {c.Size}.Concat(BitConverter.GetBytes(l).Take(c.Size)).ToArray()
                    Case "B"c
                        Dim isOn As Boolean = If(TypeOf v Is String, CStr(v).Trim() = "1" OrElse CStr(v).Trim().ToLower() = "true", Convert.ToBoolean(v))
                        Return New Byte() {1, CByte(If(isOn, 1, 0))}
                    Case "F"c
                        Return New Byte() {8}.Concat(BitConverter.GetBytes(Convert.ToDouble(v, inv))).ToArray()
                    Case "D"c
                        Dim d As Decimal = Math.Round(Convert.ToDecimal(v, inv), c.Scale)
                        Dim mantissa As Decimal = Math.Abs(d)
                        For k As Integer = 1 To c.Scale
                            mantissa *= 10D
                        Next
                        Dim bits As Integer() = Decimal.GetBits(Decimal.Truncate(mantissa))
                        Return New Byte() {17, CByte(If(d < 0, 0, 1))}.Concat(BitConverter.GetBytes(bits(0))) _
                            .Concat(BitConverter.GetBytes(bits(1))).Concat(BitConverter.GetBytes(bits(2))).Concat(New Byte(3) {}).ToArray()
                    Case Else  ' T
                        Dim d As Date? = ParseDate(v)
                        If d Is Nothing Then Return nullBytes
                        Dim days As Integer = (d.Value.Date - New Date(1900, 1, 1)).Days
                        Dim ticks As Integer = CInt(Math.Round(d.Value.TimeOfDay.TotalMilliseconds * 0.3))
                        Return New Byte() {8}.Concat(BitConverter.GetBytes(days)).Concat(BitConverter.GetBytes(ticks)).ToArray()
                End Select
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Return nullBytes
            End Try
        End Function

#End Region

#Region "RPC parameters"

        Private Class Parser
            Public ReadOnly Data As Byte()
            Public Pos As Integer
            Public Sub New(ByVal d As Byte(), ByVal p As Integer)
                Data = d
                Pos = p
            End Sub
            Public ReadOnly Property Eof As Boolean
                Get
                    Return Pos >= Data.Length
                End Get
            End Property
            Public Function U8() As Integer
                Pos += 1
                Return Data(Pos - 1)
            End Function
            Public Function U16() As Integer
                Pos += 2
                Return BitConverter.ToUInt16(Data, Pos - 2)
            End Function
            Public Function Bytes(ByVal n As Integer) As Byte()
                Dim b(n - 1) As Byte
                Array.Copy(Data, Pos, b, 0, n)
                Pos += n
                Return b
            End Function
            Public Function UStr(ByVal chars As Integer) As String
                Pos += chars * 2
                Return Encoding.Unicode.GetString(Data, Pos - chars * 2, chars * 2)
            End Function
        End Class

        Private Function ReadParam(ByVal p As Parser) As RpcParam
            Dim par As New RpcParam
            par.Name = p.UStr(p.U8())
            par.IsOutput = (p.U8() And 1) <> 0
            par.Value = DBNull.Value
            Dim type As Integer = p.U8()
            Select Case type
                Case &H26, &H68, &H6D, &H6E, &H6F, &H24   ' INTN, BITN, FLTN, MONEYN, DATETIMN, GUID
                    p.U8()
                    Dim l As Integer = p.U8()
                    If l > 0 Then par.Value = FixedValue(type, p.Bytes(l))
                Case &H6A, &H6C                             ' DECIMALN, NUMERICN
                    p.U8()
                    p.U8()
                    Dim scale As Integer = p.U8()
                    Dim l As Integer = p.U8()
                    If l > 0 Then
                        Dim negative As Boolean = p.U8() = 0
                        Dim m(15) As Byte
                        Array.Copy(p.Bytes(l - 1), m, l - 1)
                        par.Value = New Decimal(BitConverter.ToInt32(m, 0), BitConverter.ToInt32(m, 4), BitConverter.ToInt32(m, 8), negative, CByte(scale))
                    End If
                Case &HE7, &HA7, &HEF, &HAF, &HA5, &HAD     ' (N)VARCHAR, (N)CHAR, VARBINARY, BINARY
                    Dim maxLen As Integer = p.U16()
                    If type <> &HA5 AndAlso type <> &HAD Then p.Bytes(5)
                    Dim raw As Byte() = Nothing
                    If maxLen = &HFFFF Then
                        If BitConverter.ToInt64(p.Data, p.Pos) <> -1 Then
                            p.Pos += 8
                            Dim ms As New MemoryStream
                            Do
                                Dim chunk As Integer = BitConverter.ToInt32(p.Data, p.Pos)
                                p.Pos += 4
                                If chunk = 0 Then Exit Do
                                ms.Write(p.Bytes(chunk), 0, chunk)
                            Loop
                            raw = ms.ToArray()
                        Else
                            p.Pos += 8
                        End If
                    Else
                        Dim l As Integer = p.U16()
                        If l <> &HFFFF Then raw = p.Bytes(l)
                    End If
                    If raw IsNot Nothing Then
                        Select Case type
                            Case &HE7, &HEF : par.Value = Encoding.Unicode.GetString(raw)
                            Case &HA7, &HAF : par.Value = Ansi.GetString(raw)
                            Case Else : par.Value = raw
                        End Select
                    End If
                Case &H28                                   ' DATEN
                    If p.U8() > 0 Then par.Value = New Date(1, 1, 1).AddDays(Days3(p.Bytes(3), 0))
                Case &H29, &H2A, &H2B                       ' TIMEN, DATETIME2N, DATETIMEOFFSETN
                    Dim scale As Integer = p.U8()
                    Dim l As Integer = p.U8()
                    If l > 0 Then
                        Dim b As Byte() = p.Bytes(l)
                        Dim tlen As Integer = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                        Dim t As Long = 0
                        For k As Integer = tlen - 1 To 0 Step -1
                            t = t * 256 + b(k)
                        Next
                        For k As Integer = scale To 6
                            t *= 10
                        Next
                        If type = &H29 Then
                            par.Value = New TimeSpan(t)
                        Else
                            par.Value = New Date(1, 1, 1).AddDays(Days3(b, tlen)).AddTicks(t)
                        End If
                    End If
                Case Else                                   ' fixed-length types
                    Dim sizes As New Dictionary(Of Integer, Integer) From {{&H30, 1}, {&H32, 1}, {&H34, 2}, {&H38, 4}, {&H7F, 8}, {&H3E, 8}, _
                        {&H3B, 4}, {&H3D, 8}, {&H3C, 8}, {&H7A, 4}, {&H3A, 4}, {&H1F, 0}}
                    ' Types missing from this table, such as text, ntext, image, xml and
                    ' table-valued parameters, throw here, while SQL Server accepts them.
                    If Not sizes.ContainsKey(type) Then Throw New NotSupportedException("Parameter type " & type & " is not supported.")
                    If sizes(type) > 0 Then par.Value = FixedValue(type, p.Bytes(sizes(type)))
            End Select
            Return par
        End Function

        Private Function Days3(ByVal b As Byte(), ByVal at As Integer) As Integer
            Return b(at) Or (CInt(b(at + 1)) << 8) Or (CInt(b(at + 2)) << 16)
        End Function

        Private Function FixedValue(ByVal type As Integer, ByVal b As Byte()) As Object
            Select Case type
                Case &H68, &H32
                    Return b(0) <> 0
                Case &H6D, &H3E, &H3B
                    If b.Length = 4 Then Return CDbl(BitConverter.ToSingle(b, 0))
                    Return BitConverter.ToDouble(b, 0)
                Case &H6E, &H3C, &H7A
                    If b.Length = 4 Then Return BitConverter.ToInt32(b, 0) / 10000D
                    Return ((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
                Case &H6F, &H3D, &H3A
                    If b.Length = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
                    Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3))
                Case &H24
                    Return New Guid(b)
                Case Else
                    Select Case b.Length
                        Case 1 : Return CLng(b(0))
                        Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                        Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                        Case Else : Return BitConverter.ToInt64(b, 0)
                    End Select
            End Select
        End Function

#End Region

    End Class

End Namespace
