' Stand-in for Microsoft SQL Server: one client connection (a TDS session) with its own SQLite connection.
' It answers pre-login, login, SQL batches, RPC (sp_executesql), transaction-manager requests and attention.
Imports System.Globalization
Imports System.Net.Sockets
Imports System.Numerics
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite
Imports Microsoft.SqlServer.TransactSql.ScriptDom

Namespace SqlServer

    ''' <summary>A T-SQL error that goes back to the client as an ERROR token.</summary>
    Public Class TsqlException
        Inherits Exception
        Public ReadOnly Number As Integer
        Public ReadOnly Severity As Byte
        Public Sub New(number As Integer, message As String, Optional severity As Byte = 16)
            MyBase.New(message)
            Me.Number = number
            Me.Severity = severity
        End Sub
    End Class

    Public Class Session
        Implements IDisposable

        Private Const DONE_MORE = &H1, DONE_ERROR = &H2, DONE_COUNT = &H10, DONE_ATTN = &H20
        Private Const CMD_SELECT = &HC1, CMD_INSERT = &HC3, CMD_DELETE = &HC4, CMD_UPDATE = &HC5

        Private ReadOnly _client As TcpClient
        Private ReadOnly _tds As TdsStream
        Private _conn As SqliteConnection
        Private _database As String
        Private _inTransaction As Boolean
        Private _tranId As Long
        Private Shared _nextTran As Long = 1

        ''' <summary>Variables and parameters of the running batch (lower-case names with @) and their declared types.</summary>
        Private ReadOnly _vars As New Dictionary(Of String, Object)
        Private ReadOnly _varTypes As New Dictionary(Of String, String)
        Private _textColumns As Dictionary(Of String, Boolean)

        ' reply state of the running request
        Private _w As TdsWriter
        Private _doneToken As Byte
        Private _lastDonePos As Long = -1

        Public Sub New(client As TcpClient)
            _client = client
            _tds = New TdsStream(client.GetStream())
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            If _conn IsNot Nothing Then
                Try
                    If _inTransaction Then Exec("ROLLBACK")
                Catch
                End Try
                _conn.Dispose()
            End If
        End Sub

        Private Class Message
            Public Type As Byte
            Public Status As Byte
            Public Data As Byte()
        End Class

        ' an attention (cancel) can come while a request runs: a reader thread takes every message
        Private ReadOnly _inbox As New Concurrent.BlockingCollection(Of Message)
        Private _attention As Boolean
        Private _runningCmd As SqliteCommand
        Private ReadOnly _cancelLock As New Object()

        Private Sub ReadLoop()
            Try
                Do
                    Dim m As New Message()
                    m.Data = _tds.ReadMessage(m.Type, m.Status)
                    If m.Data Is Nothing Then Exit Do
                    If m.Type = &H6 Then
                        SyncLock _cancelLock
                            _attention = True
                            Try
                                If _runningCmd IsNot Nothing Then _runningCmd.Cancel()
                            Catch
                            End Try
                        End SyncLock
                    End If
                    _inbox.Add(m)
                Loop
            Catch ex As Exception
                Log("read ended: " & ex.Message)
            Finally
                _inbox.CompleteAdding()
            End Try
        End Sub

        Public Sub Run()
            Dim reader As New Threading.Thread(AddressOf ReadLoop)
            reader.IsBackground = True
            reader.Start()
            For Each m In _inbox.GetConsumingEnumerable()
                If (m.Status And &H8) <> 0 OrElse (m.Status And &H10) <> 0 Then ResetConnection()
                Select Case m.Type
                    Case &H12 : PreLogin(m.Data)
                    Case &H10 : If Not Login(m.Data) Then Return
                    Case &H1 : SqlBatch(m.Data)
                    Case &H3 : Rpc(m.Data)
                    Case &HE : TransactionManager(m.Data)
                    Case &H6
                        SyncLock _cancelLock
                            _attention = False
                        End SyncLock
                        Dim w As New TdsWriter()
                        w.Done(&HFD, DONE_ATTN, 0, 0)
                        _tds.WriteMessage(4, w.ToArray())
                    Case Else
                        Log("unknown message type " & m.Type)
                        Return
                End Select
            Next
        End Sub

        ''' <summary>Sends a reply, unless the client cancelled the request (it then waits only for the attention's DONE).</summary>
        Private Sub Reply(data As Byte())
            SyncLock _cancelLock
                _runningCmd = Nothing
                If _attention Then Return
            End SyncLock
            _tds.WriteMessage(4, data)
        End Sub

        Private Sub ResetConnection()
            If _inTransaction Then
                Try
                    Exec("ROLLBACK")
                Catch
                End Try
                _inTransaction = False
            End If
            _vars.Clear()
            _fmtOnly = False
        End Sub

        ' ---------------- pre-login and login ----------------

        Private Sub PreLogin(msg As Byte())
            ' VERSION, ENCRYPTION (not supported), INSTOPT, THREADID, MARS
            Dim w As New TdsWriter()
            Dim opts As New List(Of Tuple(Of Byte, Byte()))
            opts.Add(Tuple.Create(CByte(0), New Byte() {13, 0, 7, &HD0, 0, 0}))
            ' The ENCRYPTION answer is the not-supported value, so every session runs unencrypted,
            ' unlike SQL Server, which can encrypt the login or the whole session.
            opts.Add(Tuple.Create(CByte(1), New Byte() {2}))
            opts.Add(Tuple.Create(CByte(2), New Byte() {0}))
            opts.Add(Tuple.Create(CByte(3), New Byte() {}))
            opts.Add(Tuple.Create(CByte(4), New Byte() {0}))
            Dim offset = opts.Count * 5 + 1
            For Each o In opts
                w.B(o.Item1)
                w.B(CByte(offset >> 8)) : w.B(CByte(offset And &HFF))
                w.B(0) : w.B(CByte(o.Item2.Length))
                offset += o.Item2.Length
            Next
            w.B(&HFF)
            For Each o In opts
                w.Bytes(o.Item2)
            Next
            _tds.WriteMessage(4, w.ToArray())
        End Sub

        Private Function Login(msg As Byte()) As Boolean
            Dim packetSize = BitConverter.ToInt32(msg, 8)
            Dim Field = Function(at As Integer) As String
                            Dim off = msg(at) Or (CInt(msg(at + 1)) << 8)
                            Dim len = msg(at + 2) Or (CInt(msg(at + 3)) << 8)
                            If len = 0 OrElse off + len * 2 > msg.Length Then Return ""
                            Return Encoding.Unicode.GetString(msg, off, len * 2)
                        End Function
            Dim user = Field(40)
            Dim pwdOff = msg(44) Or (CInt(msg(45)) << 8)
            Dim pwdLen = msg(46) Or (CInt(msg(47)) << 8)
            Dim pb(pwdLen * 2 - 1) As Byte
            For i = 0 To pwdLen * 2 - 1
                Dim b = msg(pwdOff + i) Xor &HA5
                pb(i) = CByte(((b And &HF) << 4) Or (b >> 4))
            Next
            Dim pwd = Encoding.Unicode.GetString(pb)
            Dim db = Field(68)
            Dim w As New TdsWriter()
            ' Only the one configured login is checked, with no per-database user or permission
            ' check as SQL Server makes.
            If Not String.Equals(user, Program.UserName, StringComparison.OrdinalIgnoreCase) OrElse pwd <> Program.Password Then
                Log("login refused for " & user)
                w.Error(18456, 14, "Login failed for user '" & user & "'.")
                w.Done(&HFD, DONE_ERROR, 0, 0)
                _tds.WriteMessage(4, w.ToArray())
                Return False
            End If
            If db = "" Then db = "master"
            Try
                OpenDatabase(db)
            Catch ex As Exception
                w.Error(4060, 11, "Cannot open database """ & db & """ requested by the login. The login failed. " & ex.Message)
                w.Done(&HFD, DONE_ERROR, 0, 0)
                _tds.WriteMessage(4, w.ToArray())
                Return False
            End Try
            If packetSize >= 512 AndAlso packetSize <= 32767 Then _tds.PacketSize = packetSize
            w.EnvChange(1, db, "master")
            w.EnvChangeBytes(7, TdsWriter.Collation, New Byte() {})
            w.EnvChange(2, "us_english", "")
            w.EnvChange(4, _tds.PacketSize.ToString(), "4096")
            w.LoginAck()
            w.Done(&HFD, 0, 0, 0)
            _tds.WriteMessage(4, w.ToArray())
            Log("login " & user & " database " & db)
            Return True
        End Function

        Private Sub OpenDatabase(name As String)
            Dim file = Program.DatabaseFile(name)
            Dim c As New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file, .Pooling = False, .DefaultTimeout = 30}.ToString())
            c.Open()
            TsqlFunctions.Register(c)
            Using cmd = c.CreateCommand()
                cmd.CommandText = "PRAGMA journal_mode=WAL; PRAGMA busy_timeout=30000;" &
                    "CREATE TEMP VIEW IF NOT EXISTS sys_tables AS SELECT name COLLATE NOCASE AS name, rowid AS object_id, 'U' AS type, 'USER_TABLE' AS type_desc, 1 AS schema_id FROM sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite_%';" &
                    "CREATE TEMP VIEW IF NOT EXISTS sys_objects AS SELECT name COLLATE NOCASE AS name, rowid AS object_id, CASE type WHEN 'view' THEN 'V' ELSE 'U' END AS type, 1 AS schema_id FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite_%';" &
                    "CREATE TEMP VIEW IF NOT EXISTS sys_columns AS SELECT m.rowid AS object_id, p.name COLLATE NOCASE AS name, p.cid + 1 AS column_id FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type='table';" &
                    "CREATE TEMP VIEW IF NOT EXISTS information_schema_tables AS SELECT 'master' AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, name COLLATE NOCASE AS TABLE_NAME, 'BASE TABLE' AS TABLE_TYPE FROM sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite_%';" &
                    "CREATE TEMP VIEW IF NOT EXISTS information_schema_columns AS SELECT 'dbo' AS TABLE_SCHEMA, m.name COLLATE NOCASE AS TABLE_NAME, p.name COLLATE NOCASE AS COLUMN_NAME, p.cid + 1 AS ORDINAL_POSITION, p.type AS DATA_TYPE, CASE p.""notnull"" WHEN 1 THEN 'NO' ELSE 'YES' END AS IS_NULLABLE FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type='table' AND m.name NOT LIKE 'sqlite_%';"
                cmd.ExecuteNonQuery()
            End Using
            If _conn IsNot Nothing Then _conn.Dispose()
            _conn = c
            _database = Program.DatabaseName(name)
            _textColumns = Nothing
        End Sub

        ' ---------------- transactions ----------------

        Private Sub TransactionManager(msg As Byte())
            Dim r As New TdsReader(msg)
            r.SkipAllHeaders()
            Dim kind = r.U16()
            Dim w As New TdsWriter()
            Try
                Select Case kind
                    Case 5 ' begin
                        BeginTran()
                        w.EnvChangeBytes(8, BitConverter.GetBytes(_tranId), New Byte() {})
                    Case 7, 8 ' commit, rollback
                        Dim old = BitConverter.GetBytes(_tranId)
                        If _inTransaction Then Exec(If(kind = 7, "COMMIT", "ROLLBACK"))
                        _inTransaction = False
                        w.EnvChangeBytes(If(kind = 7, CByte(9), CByte(10)), New Byte() {}, old)
                        ' commit/rollback ... with begin of a new one
                        If r.Pos < msg.Length Then
                            Dim nameLen = r.B()
                            r.Pos += nameLen * 2
                            If r.Pos < msg.Length AndAlso (r.B() And 1) <> 0 Then
                                BeginTran()
                                w.EnvChangeBytes(8, BitConverter.GetBytes(_tranId), New Byte() {})
                            End If
                        End If
                    Case Else
                        ' get DTC address, propagate: nothing to do
                End Select
                w.Done(&HFD, 0, 0, 0)
            Catch ex As Exception
                w.Error(3902, 16, ex.Message)
                w.Done(&HFD, DONE_ERROR, 0, 0)
            End Try
            Reply(w.ToArray())
        End Sub

        Private Sub BeginTran()
            ' A nested BEGIN TRAN is ignored here, so the first COMMIT ends everything, unlike SQL
            ' Server, where nesting raises @@TRANCOUNT and only the outermost COMMIT commits.
            If _inTransaction Then Return
            Exec("BEGIN IMMEDIATE")
            _inTransaction = True
            _tranId = Threading.Interlocked.Increment(_nextTran)
        End Sub

        Private Sub Exec(sql As String)
            Using cmd = _conn.CreateCommand()
                cmd.CommandText = sql
                cmd.ExecuteNonQuery()
            End Using
        End Sub

        ' ---------------- batches and RPC ----------------

        Private Sub SqlBatch(msg As Byte())
            Dim r As New TdsReader(msg)
            r.SkipAllHeaders()
            Dim sql = Encoding.Unicode.GetString(msg, r.Pos, msg.Length - r.Pos)
            _vars.Clear() : _varTypes.Clear()
            StartReply(&HFD)
            Dim ok = RunBatch(sql)
            FinishBatch(ok)
        End Sub

        Private Sub StartReply(doneToken As Byte)
            _w = New TdsWriter()
            _doneToken = doneToken
            _lastDonePos = -1
        End Sub

        Private Sub WriteDone(status As Integer, curCmd As Integer, count As Long)
            _lastDonePos = _w.Buf.Length
            _w.Done(_doneToken, status Or DONE_MORE, curCmd, count)
        End Sub

        Private Sub FinishBatch(ok As Boolean)
            If _lastDonePos < 0 Then
                _w.Done(&HFD, If(ok, 0, DONE_ERROR), 0, 0)
            Else
                ' the last DONE ends the reply
                Dim buf = _w.Buf.GetBuffer()
                Dim st = buf(_lastDonePos + 1) And Not DONE_MORE
                If Not ok Then st = st Or DONE_ERROR
                buf(_lastDonePos + 1) = CByte(st)
            End If
            Reply(_w.ToArray())
            _w = Nothing
        End Sub

        Private Sub Rpc(msg As Byte())
            Dim r As New TdsReader(msg)
            r.SkipAllHeaders()
            _vars.Clear() : _varTypes.Clear()
            Dim w As New TdsWriter()
            Dim nameLen = r.U16()
            Dim procName As String
            If nameLen = &HFFFF Then
                Dim id = r.U16()
                procName = Select10(id)
            Else
                procName = r.UniStr(nameLen)
            End If
            r.U16() ' option flags
            Dim positional As New List(Of Object)
            Try
                While Not r.AtEnd
                    Dim pname = r.BVarChar()
                    ' The status byte is read and dropped, so output parameters never come back,
                    ' unlike SQL Server, which returns their values after the call.
                    r.B() ' status
                    Dim declared As String = Nothing
                    Dim v = ReadParamValue(r, declared)
                    If pname = "" Then
                        positional.Add(v)
                    Else
                        positional.Add(v)
                        _vars(pname.ToLowerInvariant()) = v
                        _varTypes(pname.ToLowerInvariant()) = declared
                    End If
                End While
            Catch ex As Exception
                Log("bad RPC parameters: " & ex.Message)
            End Try
            StartReply(&HFF)
            Dim ok = True
            Dim proc = procName.ToLowerInvariant()
            If proc.StartsWith("dbo.") Then proc = proc.Substring(4)
            Select Case proc
                Case "sp_executesql"
                    Dim stmt = CStr(If(positional.Count > 0, positional(0), ""))
                    _vars.Remove("@stmt") : _vars.Remove("@params")
                    ok = RunBatch(stmt)
                Case "sp_reset_connection"
                    ResetConnection()
                ' sp_prepare, sp_execute, sp_prepexec and every other procedure end here with
                ' error 2812, where SQL Server would run them.
                Case Else
                    _w.Error(2812, 16, "Could not find stored procedure '" & procName & "'.")
                    ok = False
            End Select
            _w.ReturnStatus(If(ok, 0, 1))
            _w.Done(&HFE, If(ok, 0, DONE_ERROR), &HE0, 0)
            Reply(_w.ToArray())
            _w = Nothing
        End Sub

        Private Shared Function Select10(id As Integer) As String
            Select Case id
                Case 10 : Return "sp_executesql"
                Case 11 : Return "sp_prepare"
                Case 12 : Return "sp_execute"
                Case 13 : Return "sp_prepexec"
                Case 15 : Return "sp_unprepare"
                Case Else : Return "sp_" & id
            End Select
        End Function

        ''' <summary>Reads a TYPE_INFO and a value of an RPC parameter; the value comes back as SQLite stores it.</summary>
        Private Function ReadParamValue(r As TdsReader, ByRef declared As String) As Object
            Dim t = r.B()
            Select Case t
                Case &H26, &H68, &H6D, &H6E, &H6F, &H24 ' INTN BITN FLTN MONEYN DATETIMEN GUID
                    r.B()
                    Dim len = r.B()
                    If len = 0 Then declared = TypeNameOf(t) : Return Nothing
                    Dim b = r.Bytes(len)
                    Select Case t
                        Case &H26
                            declared = If(len = 8, "bigint", "int")
                            Select Case len
                                Case 1 : Return CLng(b(0))
                                Case 2 : Return CLng(BitConverter.ToInt16(b, 0))
                                Case 4 : Return CLng(BitConverter.ToInt32(b, 0))
                                Case Else : Return BitConverter.ToInt64(b, 0)
                            End Select
                        Case &H68 : declared = "bit" : Return If(b(0) <> 0, 1L, 0L)
                        Case &H6D : declared = "float" : Return If(len = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                        Case &H6E
                            declared = "money"
                            If len = 4 Then Return BitConverter.ToInt32(b, 0) / 10000.0
                            Dim hi = BitConverter.ToInt32(b, 0), lo = BitConverter.ToUInt32(b, 4)
                            Return ((CLng(hi) << 32) Or lo) / 10000.0
                        Case &H6F
                            declared = "datetime"
                            If len = 4 Then Return FormatDate(New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2)))
                            Return FormatDate(New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) / 0.3)))
                        Case Else : declared = "uniqueidentifier" : Return New Guid(b).ToString().ToUpperInvariant()
                    End Select
                Case &H30 : declared = "tinyint" : Return CLng(r.B())
                Case &H34 : declared = "smallint" : Return CLng(BitConverter.ToInt16(r.Bytes(2), 0))
                Case &H38 : declared = "int" : Return CLng(r.I32())
                Case &H7F : declared = "bigint" : Return r.I64()
                Case &H32 : declared = "bit" : Return If(r.B() <> 0, 1L, 0L)
                Case &H3E : declared = "float" : Return BitConverter.ToDouble(r.Bytes(8), 0)
                Case &H3B : declared = "real" : Return CDbl(BitConverter.ToSingle(r.Bytes(4), 0))
                Case &H6A, &H6C ' DECIMALN NUMERICN
                    r.B() : r.B()
                    Dim scale = r.B()
                    declared = "decimal"
                    Dim len = r.B()
                    If len = 0 Then Return Nothing
                    Dim sign = r.B()
                    Dim mag = r.Bytes(len - 1)
                    Dim bi As New BigInteger(mag.Concat(New Byte() {0}).ToArray())
                    Dim d = CDbl(bi) / Math.Pow(10, scale)
                    Return If(sign = 0, -d, d)
                Case &H28
                    declared = "date"
                    Dim len = r.B()
                    If len = 0 Then Return Nothing
                    Dim b = r.Bytes(3)
                    Return FormatDate(New Date(1, 1, 1).AddDays(b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)))
                Case &H29, &H2A, &H2B ' TIMEN DATETIME2N DATETIMEOFFSETN
                    Dim scale = r.B()
                    declared = If(t = &H29, "time", "datetime")
                    Dim len = r.B()
                    If len = 0 Then Return Nothing
                    Dim b = r.Bytes(len)
                    Dim tlen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                    Dim units As Long = 0
                    For i = tlen - 1 To 0 Step -1
                        units = (units << 8) Or b(i)
                    Next
                    Dim ticks = units * CLng(Math.Pow(10, 7 - scale))
                    If t = &H29 Then Return New TimeSpan(ticks).ToString("c")
                    Dim days = b(tlen) Or (CInt(b(tlen + 1)) << 8) Or (CInt(b(tlen + 2)) << 16)
                    Dim d = New Date(1, 1, 1).AddDays(days).AddTicks(ticks)
                    If t = &H2B Then d = d.AddMinutes(BitConverter.ToInt16(b, tlen + 3))
                    Return FormatDate(d)
                Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD ' (n)varchar, (n)char, varbinary, binary
                    Dim maxLen = r.U16()
                    Dim isText = t <> &HA5 AndAlso t <> &HAD
                    If isText Then r.Bytes(5)
                    Dim unicode = (t = &HE7 OrElse t = &HEF)
                    declared = If(isText, If(unicode, "nvarchar", "varchar"), "varbinary")
                    Dim data As Byte()
                    If maxLen = &HFFFF Then
                        data = r.Plp()
                    Else
                        Dim len = r.U16()
                        data = If(len = &HFFFF, Nothing, r.Bytes(len))
                    End If
                    If data Is Nothing Then Return Nothing
                    If Not isText Then Return data
                    Return TextParam(If(unicode, Encoding.Unicode.GetString(data), Encoding.Latin1.GetString(data)))
                Case &H23, &H63, &H22 ' text, ntext, image
                    r.I32()
                    If t <> &H22 Then r.Bytes(5)
                    declared = If(t = &H22, "image", "text")
                    Dim len = r.I32()
                    If len = -1 Then Return Nothing
                    Dim data = r.Bytes(len)
                    If t = &H22 Then Return data
                    Return TextParam(If(t = &H63, Encoding.Unicode.GetString(data), Encoding.Latin1.GetString(data)))
                Case Else
                    Throw New TsqlException(8016, "The incoming TDS RPC protocol stream has an unsupported parameter type 0x" & t.ToString("X2") & ".")
            End Select
        End Function

        Private Shared ReadOnly UsDateParam As New Regex("^\d{1,2}/\d{1,2}/\d{4}( \d{1,2}:\d{2}(:\d{2})?( ?[AaPp][Mm])?)?$")

        ''' <summary>Text that is a 'MM/dd/yyyy' date goes in as the stored date form.</summary>
        Private Shared Function TextParam(s As String) As Object
            If s.Length >= 8 AndAlso s.Length <= 22 AndAlso UsDateParam.IsMatch(s) Then
                Dim d As Date
                If TryParseDate(s, d) Then Return FormatDate(d)
            End If
            Return s
        End Function

        Private Shared Function TypeNameOf(t As Byte) As String
            Select Case t
                Case &H26 : Return "int"
                Case &H68 : Return "bit"
                Case &H6D : Return "float"
                Case &H6E : Return "money"
                Case &H6F : Return "datetime"
                Case Else : Return "uniqueidentifier"
            End Select
        End Function

        ' ---------------- statements ----------------

        ''' <summary>Runs a batch; writes its results to the reply. False when it stopped on an error.</summary>
        Private Function RunBatch(sql As String) As Boolean
            Log("SQL: " & sql.Replace(vbCr, " ").Replace(vbLf, " "))
            Dim errors As IList(Of ParseError) = Nothing
            Dim script = Translator.Parse(sql, errors)
            If errors IsNot Nothing AndAlso errors.Count > 0 Then
                Dim e = errors(0)
                _w.Error(102, 15, "Incorrect syntax near line " & e.Line & ", column " & e.Column & ": " & e.Message)
                _lastDonePos = _w.Buf.Length
                _w.Done(_doneToken, DONE_ERROR, 0, 0)
                Return False
            End If
            For Each batch In script.Batches
                Dim tr As New Translator(batch, AddressOf IsTextColumn, Function(v) _varTypes.ContainsKey(v) AndAlso Translator.IsTextType(If(_varTypes(v), "")))
                For Each st In batch.Statements
                    Try
                        RunStatement(tr, st)
                    Catch ex As Exception
                        Dim te = ToTsql(ex)
                        Log("error " & te.Number & ": " & te.Message)
                        _w.Error(te.Number, te.Severity, te.Message)
                        _lastDonePos = _w.Buf.Length
                        _w.Done(_doneToken, DONE_ERROR, 0, 0)
                        Return False
                    End Try
                Next
            Next
            Return True
        End Function

        Private Sub RunStatement(tr As Translator, st As TSqlStatement)
            Select Case True
                Case TypeOf st Is SelectStatement AndAlso DirectCast(st, SelectStatement).Into Is Nothing
                    Dim sel = DirectCast(st, SelectStatement)
                    Dim qs = TryCast(sel.QueryExpression, QuerySpecification)
                    If qs IsNot Nothing AndAlso qs.SelectElements.All(Function(e) TypeOf e Is SelectSetVariable) Then
                        SelectAssign(tr, qs)
                    Else
                        Query(tr.Text(st), CMD_SELECT, ColumnNames(tr, sel.QueryExpression))
                    End If
                Case TypeOf st Is InsertStatement : Query(tr.Text(st), CMD_INSERT)
                Case TypeOf st Is UpdateStatement : Query(tr.Text(st), CMD_UPDATE)
                Case TypeOf st Is DeleteStatement : Query(tr.Text(st), CMD_DELETE)
                Case TypeOf st Is DeclareVariableStatement
                    For Each d In DirectCast(st, DeclareVariableStatement).Declarations
                        Dim n = d.VariableName.Value.ToLowerInvariant()
                        _varTypes(n) = tr.Raw(d.DataType)
                        _vars(n) = If(d.Value Is Nothing, Nothing, Scalar(tr.Text(d.Value)))
                    Next
                Case TypeOf st Is SetVariableStatement
                    Dim s = DirectCast(st, SetVariableStatement)
                    Dim n = s.Variable.Name.ToLowerInvariant()
                    Dim v = Scalar(tr.Text(s.Expression))
                    Select Case s.AssignmentKind
                        Case AssignmentKind.AddEquals
                            Dim cur = If(_vars.ContainsKey(n), _vars(n), Nothing)
                            v = Scalar("SELECT @a " & If(Translator.IsTextType(If(_varTypes.GetValueOrDefault(n), "")), "||", "+") & " @b", cur, v)
                    End Select
                    If _varTypes.ContainsKey(n) AndAlso v IsNot Nothing Then v = TsqlFunctions.Convert(v, _varTypes(n), 0)
                    _vars(n) = v
                Case TypeOf st Is IfStatement
                    Dim s = DirectCast(st, IfStatement)
                    ' the predicate's own range can miss a leading EXISTS: take all from after IF
                    Dim cond = Scalar("SELECT CASE WHEN " & tr.Text(s.FirstTokenIndex + 1, s.Predicate.LastTokenIndex) & " THEN 1 ELSE 0 END")
                    If cond IsNot Nothing AndAlso CLng(cond) = 1 Then
                        RunStatement(tr, s.ThenStatement)
                    ElseIf s.ElseStatement IsNot Nothing Then
                        RunStatement(tr, s.ElseStatement)
                    End If
                Case TypeOf st Is BeginEndBlockStatement
                    For Each s In DirectCast(st, BeginEndBlockStatement).StatementList.Statements
                        RunStatement(tr, s)
                    Next
                Case TypeOf st Is CreateTableStatement
                    Dim s = DirectCast(st, CreateTableStatement)
                    NonQuery(tr.CreateTableSql(s))
                    For Each c In s.Definition.ColumnDefinitions
                        DateTriggers(tr, s.SchemaObjectName.BaseIdentifier.Value, c)
                    Next
                    _textColumns = Nothing
                Case TypeOf st Is AlterTableAddTableElementStatement
                    Dim s = DirectCast(st, AlterTableAddTableElementStatement)
                    Dim table = s.SchemaObjectName.BaseIdentifier.Value
                    For Each c In s.Definition.ColumnDefinitions
                        Dim constant = Translator.IsConstantDefault(c)
                        Dim ddl = tr.ColumnDdl(c, constant)
                        ' SQLite adds no NOT NULL column without a constant default
                        If c.DefaultConstraint Is Nothing OrElse Not constant Then ddl = ddl.Replace(" NOT NULL", "")
                        NonQuery("ALTER TABLE [" & table & "] ADD COLUMN " & ddl)
                        Dim notNull = c.Constraints.OfType(Of NullableConstraintDefinition)().Any(Function(k) Not k.Nullable)
                        If Not constant AndAlso notNull Then Exec("UPDATE [" & table & "] SET [" & c.ColumnIdentifier.Value & "] = " & tr.Text(c.DefaultConstraint.Expression))
                        DateTriggers(tr, table, c)
                    Next
                    _textColumns = Nothing
                Case TypeOf st Is AlterTableAlterColumnStatement, TypeOf st Is AlterTableConstraintModificationStatement
                    ' column types are loose in SQLite: nothing to change
                Case TypeOf st Is DropTableStatement
                    For Each o In DirectCast(st, DropTableStatement).Objects
                        NonQuery("DROP TABLE " & If(DirectCast(st, DropTableStatement).IsIfExists, "IF EXISTS ", "") & "[" & o.BaseIdentifier.Value & "]")
                    Next
                    _textColumns = Nothing
                Case TypeOf st Is CreateIndexStatement
                    Dim s = DirectCast(st, CreateIndexStatement)
                    ' IF NOT EXISTS keeps an existing index of the same name without an error,
                    ' unlike SQL Server, which refuses a duplicate index name.
                    NonQuery("CREATE " & If(s.Unique, "UNIQUE ", "") & "INDEX IF NOT EXISTS [" & s.Name.Value & "] ON [" & s.OnName.BaseIdentifier.Value & "] (" &
                             String.Join(", ", s.Columns.Select(Function(c) "[" & c.Column.MultiPartIdentifier.Identifiers.Last().Value & "]")) & ")")
                Case TypeOf st Is TriggerStatementBody
                    ' a DML trigger: a SQLite row trigger for each of its actions, with inserted and deleted as the row's NEW and OLD
                    Dim s = DirectCast(st, TriggerStatementBody)
                    Dim table = s.TriggerObject.Name.BaseIdentifier.Value
                    Dim columns As New List(Of String)
                    Using cmd = Command("SELECT name FROM pragma_table_info('" & table.Replace("'", "''") & "')"), rd = cmd.ExecuteReader()
                        While rd.Read() : columns.Add(rd.GetString(0)) : End While
                    End Using
                    For Each r In tr.RowTables.Where(Function(x) x.FirstTokenIndex > s.FirstTokenIndex AndAlso x.LastTokenIndex <= s.LastTokenIndex)
                        tr.RowTable(r, columns)
                    Next
                    Dim body = String.Concat(s.StatementList.Statements.Where(Function(b) TypeOf b Is InsertStatement OrElse TypeOf b Is UpdateStatement OrElse TypeOf b Is DeleteStatement).Select(Function(b) tr.Text(b).Trim().TrimEnd(";"c) & "; "))
                    For Each a In s.TriggerActions
                        Dim name = s.Name.BaseIdentifier.Value & If(s.TriggerActions.Count > 1, "_" & a.TriggerActionType.ToString(), "")
                        If Not TypeOf st Is CreateTriggerStatement Then Exec("DROP TRIGGER IF EXISTS [" & name & "]")
                        ' The trigger fires once per row and keeps only the INSERT, UPDATE and
                        ' DELETE statements of the body, unlike SQL Server, which fires once per
                        ' statement with every affected row in inserted and deleted.
                        NonQuery("CREATE TRIGGER [" & name & "] AFTER " & a.TriggerActionType.ToString().ToUpperInvariant() & " ON [" & table & "] FOR EACH ROW BEGIN " & body & "END")
                    Next
                Case TypeOf st Is BeginTransactionStatement
                    BeginTran()
                Case TypeOf st Is CommitTransactionStatement
                    If _inTransaction Then Exec("COMMIT")
                    _inTransaction = False
                Case TypeOf st Is RollbackTransactionStatement
                    If _inTransaction Then Exec("ROLLBACK")
                    _inTransaction = False
                Case TypeOf st Is UseStatement
                    Dim n = DirectCast(st, UseStatement).DatabaseName.Value
                    ' USE master, and USE of a database that has no file, leave the session where
                    ' it was without an error, unlike SQL Server, which switches to master or
                    ' reports a database that does not exist.
                    If Not n.Equals("master", StringComparison.OrdinalIgnoreCase) AndAlso File.Exists(Program.DatabaseFile(n)) AndAlso Not _inTransaction Then
                        OpenDatabase(n)
                        _w.EnvChange(1, n, _database)
                    End If
                Case TypeOf st Is CreateDatabaseStatement
                    Dim n = DirectCast(st, CreateDatabaseStatement).DatabaseName.Value
                    If File.Exists(Program.DatabaseFile(n)) Then Throw New TsqlException(1801, "Database '" & n & "' already exists. Choose a different database name.")
                    Using c As New SqliteConnection("Data Source=" & Program.DatabaseFile(n))
                        c.Open()
                        Using cmd = c.CreateCommand()
                            cmd.CommandText = "PRAGMA user_version=1"
                            cmd.ExecuteNonQuery()
                        End Using
                    End Using
                Case TypeOf st Is BackupDatabaseStatement
                    Dim s = DirectCast(st, BackupDatabaseStatement)
                    Backup(DbNameOf(tr, s.DatabaseName), DeviceOf(tr, s.Devices))
                Case TypeOf st Is RestoreStatement
                    Dim s = DirectCast(st, RestoreStatement)
                    Restore(DbNameOf(tr, s.DatabaseName), DeviceOf(tr, s.Devices))
                Case TypeOf st Is PredicateSetStatement AndAlso (DirectCast(st, PredicateSetStatement).Options And SetOptions.FmtOnly) <> 0
                    ' SET FMTONLY ON: result sets give their columns only, nothing changes (schema-only readers)
                    _fmtOnly = DirectCast(st, PredicateSetStatement).IsOn
                Case TypeOf st Is AlterDatabaseStatement, TypeOf st Is SetCommandStatement, TypeOf st Is PredicateSetStatement,
                     TypeOf st Is SetTransactionIsolationLevelStatement, TypeOf st Is SetRowCountStatement, TypeOf st Is SetOnOffStatement,
                     TypeOf st Is SetIdentityInsertStatement, TypeOf st Is SetStatisticsStatement, TypeOf st Is SetTextSizeStatement
                    ' accepted: ALTER DATABASE ... SET SINGLE_USER/MULTI_USER, SET NOCOUNT, SET DATEFORMAT ...
                Case TypeOf st Is PrintStatement
                    Dim v = Scalar("SELECT " & tr.Text(DirectCast(st, PrintStatement).Expression))
                    _w.Error(0, 0, CStr(If(v, "")), True)
                Case TypeOf st Is ExecuteStatement
                    ' stored procedures: none exist in the stand-in's databases
                    Throw New TsqlException(2812, "Could not find stored procedure '" & tr.Raw(st).Trim() & "'.")
                Case Else
                    Query(tr.Text(st), 0)
            End Select
        End Sub

        ''' <summary>A date column keeps no time of day, as in SQL Server.</summary>
        Private Sub DateTriggers(tr As Translator, table As String, c As ColumnDefinition)
            If c.DataType Is Nothing OrElse Not tr.DdlType(c.DataType).Equals("date", StringComparison.OrdinalIgnoreCase) Then Return
            Dim col = "[" & c.ColumnIdentifier.Value & "]"
            Dim t = "[" & table & "]"
            Dim body = " WHEN length(NEW." & col & ") > 10 AND NEW." & col & " GLOB '[0-9][0-9][0-9][0-9]-[0-9][0-9]-[0-9][0-9]*' BEGIN UPDATE " & t & " SET " & col & " = substr(NEW." & col & ", 1, 10) WHERE rowid = NEW.rowid; END"
            Dim name = (table & "_" & c.ColumnIdentifier.Value).Replace("]", "_")
            Exec("CREATE TRIGGER IF NOT EXISTS [tsql_date_i_" & name & "] AFTER INSERT ON " & t & " FOR EACH ROW" & body)
            Exec("CREATE TRIGGER IF NOT EXISTS [tsql_date_u_" & name & "] AFTER UPDATE OF " & col & " ON " & t & " FOR EACH ROW" & body)
        End Sub

        Private Sub SelectAssign(tr As Translator, qs As QuerySpecification)
            ' SELECT @a = x, @b = y FROM ...: the last row's values
            Dim exprs = qs.SelectElements.Cast(Of SelectSetVariable)().ToList()
            Dim sql = "SELECT " & String.Join(", ", exprs.Select(Function(e) tr.Text(e.Expression))) &
                If(qs.FirstTokenIndex >= 0 AndAlso qs.FromClause IsNot Nothing, " " & tr.Text(qs.FromClause.FirstTokenIndex, qs.LastTokenIndex), "")
            Using cmd = Command(sql)
                Using rd = cmd.ExecuteReader()
                    While rd.Read()
                        For i = 0 To exprs.Count - 1
                            _vars(exprs(i).Variable.Name.ToLowerInvariant()) = If(rd.IsDBNull(i), Nothing, rd.GetValue(i))
                        Next
                    End While
                End Using
            End Using
            WriteDone(0, CMD_SELECT, 0)
        End Sub

        Private Function DbNameOf(tr As Translator, n As IdentifierOrValueExpression) As String
            If n Is Nothing Then Return _database
            If n.Identifier IsNot Nothing Then Return n.Identifier.Value
            Return CStr(Scalar("SELECT " & tr.Text(n.ValueExpression)))
        End Function

        Private Function DeviceOf(tr As Translator, devices As IList(Of DeviceInfo)) As String
            If devices Is Nothing OrElse devices.Count = 0 Then Throw New TsqlException(3201, "No backup device was given.")
            Dim d = devices(0)
            If d.PhysicalDevice IsNot Nothing Then Return CStr(Scalar("SELECT " & tr.Text(d.PhysicalDevice)))
            Return d.LogicalDevice.Value
        End Function

        ''' <summary>A backup path as the client wrote it, as a path on this machine.</summary>
        Private Shared Function LocalPath(p As String) As String
            p = If(p, "").Trim()
            If Path.DirectorySeparatorChar = "/"c Then
                p = p.Replace("\", "/")
                If Regex.IsMatch(p, "^[A-Za-z]:/") Then p = p.Substring(2)
            End If
            Return p
        End Function

        ''' <summary>The file of a named database; a name that has no file (a LocalDB .mdf path) means the session's own.</summary>
        Private Function TargetFile(name As String) As String
            Dim f = Program.DatabaseFile(name)
            If File.Exists(f) Then Return f
            Return Program.DatabaseFile(_database)
        End Function

        Private Sub Backup(name As String, device As String)
            Dim dest = LocalPath(device)
            Dim dir = Path.GetDirectoryName(Path.GetFullPath(dest))
            If Not Directory.Exists(dir) Then Throw New TsqlException(3201, "Cannot open backup device '" & device & "'. Operating system error 3(The system cannot find the path specified.).")
            Dim src = TargetFile(name)
            If File.Exists(dest) Then File.Delete(dest)
            Using s As New SqliteConnection("Data Source=" & src & ";Pooling=False"), d As New SqliteConnection("Data Source=" & dest & ";Pooling=False")
                s.Open() : d.Open()
                s.BackupDatabase(d)
            End Using
            ' The page count is only the backup file's size over 8192 plus one, not the count SQL
            ' Server reports.
            Dim pages = CLng(New FileInfo(dest).Length \ 8192) + 1
            _w.Error(4035, 0, "Processed " & pages & " pages for database '" & Program.DatabaseName(name) & "', file '" & Program.DatabaseName(name) & "' on file 1.", True)
            _w.Error(3014, 0, "BACKUP DATABASE successfully processed " & pages & " pages.", True)
            WriteDone(0, 0, 0)
        End Sub

        Private Sub Restore(name As String, device As String)
            Dim src = LocalPath(device)
            If Not File.Exists(src) Then Throw New TsqlException(3201, "Cannot open backup device '" & device & "'. Operating system error 2(The system cannot find the file specified.).")
            Dim target = TargetFile(name)
            Using s As New SqliteConnection("Data Source=" & src & ";Mode=ReadOnly;Pooling=False")
                s.Open()
                If target = Program.DatabaseFile(_database) Then
                    s.BackupDatabase(_conn)
                Else
                    Using d As New SqliteConnection("Data Source=" & target & ";Pooling=False")
                        d.Open()
                        s.BackupDatabase(d)
                    End Using
                End If
            End Using
            _textColumns = Nothing
            _w.Error(3014, 0, "RESTORE DATABASE successfully processed.", True)
            WriteDone(0, 0, 0)
        End Sub

        ' ---------------- SQLite execution ----------------

        Private Function Command(sql As String) As SqliteCommand
            Dim cmd = _conn.CreateCommand()
            cmd.CommandText = sql
            SyncLock _cancelLock
                If _attention Then Throw New TsqlException(3980, "The request failed to run because the batch is aborted (cancelled by the client).")
                _runningCmd = cmd
            End SyncLock
            For Each kv In _vars
                Dim p = cmd.CreateParameter()
                p.ParameterName = kv.Key
                p.Value = If(kv.Value Is Nothing, DBNull.Value, kv.Value)
                cmd.Parameters.Add(p)
            Next
            Return cmd
        End Function

        Private Function Scalar(sql As String, ParamArray args As Object()) As Object
            If Not sql.TrimStart().StartsWith("SELECT", StringComparison.OrdinalIgnoreCase) Then sql = "SELECT " & sql
            Log("  => " & sql)
            Using cmd = Command(sql)
                If args.Length > 0 Then
                    cmd.Parameters.AddWithValue("@a", If(args(0), DBNull.Value))
                    cmd.Parameters.AddWithValue("@b", If(args(1), DBNull.Value))
                End If
                Dim v = cmd.ExecuteScalar()
                Return If(TypeOf v Is DBNull, Nothing, v)
            End Using
        End Function

        Private Sub NonQuery(sql As String)
            Log("  -> " & sql)
            Using cmd = Command(sql)
                cmd.ExecuteNonQuery()
            End Using
            WriteDone(0, 0, 0)
        End Sub

        ''' <summary>Runs one translated statement; a result set when it has columns, else the row count.</summary>
        ''' <summary>Result column names as SQL Server gives them: the alias, the column's name, or "" for an expression.</summary>
        Private Function ColumnNames(tr As Translator, q As QueryExpression) As List(Of Tuple(Of String, String))
            While TypeOf q Is BinaryQueryExpression
                q = DirectCast(q, BinaryQueryExpression).FirstQueryExpression
            End While
            While TypeOf q Is QueryParenthesisExpression
                q = DirectCast(q, QueryParenthesisExpression).QueryExpression
            End While
            Dim qs = TryCast(q, QuerySpecification)
            If qs Is Nothing OrElse qs.SelectElements.Any(Function(e) Not TypeOf e Is SelectScalarExpression) Then Return Nothing
            Dim names As New List(Of Tuple(Of String, String))
            For Each e In qs.SelectElements.Cast(Of SelectScalarExpression)()
                Dim name = ""
                If e.ColumnName IsNot Nothing Then
                    name = Translator.Unbracket(e.ColumnName.Value)
                ElseIf TypeOf e.Expression Is ColumnReferenceExpression AndAlso DirectCast(e.Expression, ColumnReferenceExpression).MultiPartIdentifier IsNot Nothing Then
                    name = DirectCast(e.Expression, ColumnReferenceExpression).MultiPartIdentifier.Identifiers.Last().Value
                End If
                names.Add(Tuple.Create(name, TypeHint(tr, e.Expression)))
            Next
            Return names
        End Function

        ''' <summary>The T-SQL type of an expression where its form says it (CONVERT, CAST, COUNT), else "".</summary>
        Private Function TypeHint(tr As Translator, e As ScalarExpression) As String
            While TypeOf e Is ParenthesisExpression
                e = DirectCast(e, ParenthesisExpression).Expression
            End While
            Dim t As DataTypeReference = Nothing
            If TypeOf e Is ConvertCall Then t = DirectCast(e, ConvertCall).DataType
            If TypeOf e Is CastCall Then t = DirectCast(e, CastCall).DataType
            If TypeOf e Is TryConvertCall Then t = DirectCast(e, TryConvertCall).DataType
            If t IsNot Nothing Then
                Dim n = tr.Raw(t).Trim().ToLowerInvariant().Replace("[", "").Replace("]", "")
                Dim p = n.IndexOf("("c)
                Return If(p >= 0, n.Substring(0, p).Trim(), n)
            End If
            If TypeOf e Is ColumnReferenceExpression Then
                Dim c = DirectCast(e, ColumnReferenceExpression)
                If c.MultiPartIdentifier Is Nothing Then Return ""
                Return ColumnTypeOf(c.MultiPartIdentifier.Identifiers.Last().Value)
            End If
            If TypeOf e Is VariableReference Then
                Dim vt As String = Nothing
                If Not _varTypes.TryGetValue(DirectCast(e, VariableReference).Name.ToLowerInvariant(), vt) OrElse vt Is Nothing Then Return ""
                vt = vt.Trim().ToLowerInvariant()
                Dim cut = vt.IndexOfAny({"("c, " "c})
                Return If(cut >= 0, vt.Substring(0, cut), vt)
            End If
            If TypeOf e Is CoalesceExpression Then Return TypeHint(tr, DirectCast(e, CoalesceExpression).Expressions(0))
            If TypeOf e Is SearchedCaseExpression AndAlso DirectCast(e, SearchedCaseExpression).WhenClauses.Count > 0 Then Return TypeHint(tr, DirectCast(e, SearchedCaseExpression).WhenClauses(0).ThenExpression)
            If TypeOf e Is ScalarSubquery Then
                Dim qs = TryCast(DirectCast(e, ScalarSubquery).QueryExpression, QuerySpecification)
                If qs IsNot Nothing AndAlso qs.SelectElements.Count = 1 AndAlso TypeOf qs.SelectElements(0) Is SelectScalarExpression Then Return TypeHint(tr, DirectCast(qs.SelectElements(0), SelectScalarExpression).Expression)
            End If
            If TypeOf e Is FunctionCall Then
                Dim f = DirectCast(e, FunctionCall)
                Select Case f.FunctionName.Value.ToUpperInvariant()
                    Case "COUNT" : Return "int"
                    Case "COUNT_BIG" : Return "bigint"
                    Case "ISNULL", "SUM", "MAX", "MIN", "ROUND", "ABS", "AVG"
                        If f.Parameters.Count > 0 Then
                            Dim h = TypeHint(tr, f.Parameters(0))
                            If h = "bit" AndAlso f.FunctionName.Value.ToUpperInvariant() <> "ISNULL" Then Return "int"
                            Return h
                        End If
                    Case "GETDATE", "SYSDATETIME", "GETUTCDATE", "DATEADD" : Return "datetime"
                    Case "DATEPART", "DATEDIFF", "YEAR", "MONTH", "DAY", "LEN", "CHARINDEX" : Return "int"
                End Select
            End If
            Return ""
        End Function

        Private _fmtOnly As Boolean

        Private Sub Query(sql As String, curCmd As Integer, Optional names As List(Of Tuple(Of String, String)) = Nothing)
            Log("  -> " & sql)
            If _fmtOnly AndAlso curCmd <> CMD_SELECT Then
                WriteDone(0, curCmd, 0)
                Return
            End If
            Using cmd = Command(sql)
                Using rd = cmd.ExecuteReader()
                    If rd.FieldCount = 0 Then
                        Dim n = Math.Max(0, rd.RecordsAffected)
                        WriteDone(If(curCmd = 0, 0, DONE_COUNT), curCmd, n)
                        Return
                    End If
                    Dim decl(rd.FieldCount - 1) As String
                    For i = 0 To rd.FieldCount - 1
                        Try
                            ' INTEGER/REAL/TEXT/BLOB in capitals is how the provider names a value with no declared type
                            Dim dn = rd.GetDataTypeName(i)
                            decl(i) = If(dn = "INTEGER" OrElse dn = "REAL" OrElse dn = "TEXT" OrElse dn = "BLOB", "", dn.ToLowerInvariant())
                        Catch
                            decl(i) = ""
                        End Try
                    Next
                    Dim rows As New List(Of Object())
                    While Not _fmtOnly AndAlso rd.Read()
                        Dim vals(rd.FieldCount - 1) As Object
                        For i = 0 To rd.FieldCount - 1
                            vals(i) = If(rd.IsDBNull(i), Nothing, rd.GetValue(i))
                        Next
                        rows.Add(vals)
                    End While
                    Dim cols As New List(Of WireColumn)
                    For i = 0 To rd.FieldCount - 1
                        Dim known = names IsNot Nothing AndAlso names.Count = rd.FieldCount
                        If known AndAlso names(i).Item2 <> "" AndAlso (decl(i) = "" OrElse decl(i) = "integer" OrElse decl(i) = "real" OrElse decl(i) = "text" OrElse decl(i) = "blob") Then decl(i) = names(i).Item2
                        cols.Add(New WireColumn With {.Name = If(known, names(i).Item1, rd.GetName(i)), .Type = ColumnType(decl(i), rows, i)})
                    Next
                    _w.ColMetadata(cols)
                    For Each row In rows
                        For i = 0 To cols.Count - 1
                            row(i) = ToWire(row(i), cols(i).Type)
                        Next
                        _w.Row(cols, row)
                    Next
                    WriteDone(DONE_COUNT, CMD_SELECT, rows.Count)
                End Using
            End Using
        End Sub

        ''' <summary>The SQL Server type of a result column: the declared column type, else what the values are.</summary>
        Private Shared Function ColumnType(decl As String, rows As List(Of Object()), i As Integer) As WireType
            Select Case decl
                Case "int", "smallint", "tinyint"
                    Return If(rows.Any(Function(r) TypeOf r(i) Is Long AndAlso (CLng(r(i)) > Integer.MaxValue OrElse CLng(r(i)) < Integer.MinValue)), WireType.BigInt, WireType.Int)
                Case "bigint" : Return WireType.BigInt
                Case "bit" : Return WireType.Bit
                Case "float", "double" : Return WireType.Float
                Case "decimal", "numeric", "money", "smallmoney" : Return WireType.Decimal
                Case "varchar", "nvarchar", "char", "nchar", "text", "ntext", "sysname", "uniqueidentifier", "xml", "time"
                    Return WireType.NVarChar
                Case "varbinary", "binary", "image" : Return WireType.VarBinary
                Case "date" : Return WireType.Date
                Case "datetime", "datetime2", "smalldatetime", "datetimeoffset" : Return WireType.DateTime
            End Select
            ' an expression: judge by the values
            Dim hasLong = False, hasDouble = False, hasText = False, hasBlob = False, allDates = True, anyValue = False
            Dim big = False
            For Each r In rows
                Dim v = r(i)
                If v Is Nothing Then Continue For
                anyValue = True
                If TypeOf v Is Long Then
                    hasLong = True
                    If CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue Then big = True
                    allDates = False
                ElseIf TypeOf v Is Double Then
                    hasDouble = True : allDates = False
                ElseIf TypeOf v Is Byte() Then
                    hasBlob = True : allDates = False
                Else
                    hasText = True
                    If Not LooksIsoDate(CStr(v)) Then allDates = False
                End If
            Next
            ' A column with no values is typed int whatever its expression is, where SQL Server
            ' would report the expression's own type.
            If Not anyValue Then Return WireType.Int
            If hasBlob Then Return WireType.VarBinary
            If hasText Then Return If(allDates AndAlso Not hasLong AndAlso Not hasDouble, WireType.DateTime, WireType.NVarChar)
            If hasDouble Then Return WireType.Float
            Return If(big, WireType.BigInt, WireType.Int)
        End Function

        ''' <summary>A stored value as the .NET value of the column's wire type (Nothing when it does not convert).</summary>
        Private Shared Function ToWire(v As Object, t As WireType) As Object
            If v Is Nothing Then Return Nothing
            Try
                Select Case t
                    Case WireType.Int, WireType.BigInt
                        If TypeOf v Is Long Then Return v
                        If TypeOf v Is Double Then Return CLng(Math.Truncate(CDbl(v)))
                        Dim l As Long
                        If Long.TryParse(CStr(v), NumberStyles.Integer, CultureInfo.InvariantCulture, l) Then Return l
                        Return Nothing
                    Case WireType.Bit
                        If TypeOf v Is Long Then Return CLng(v) <> 0
                        If TypeOf v Is Double Then Return CDbl(v) <> 0
                        Dim s = CStr(v).Trim()
                        If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return True
                        If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return False
                        Dim d As Double
                        If Double.TryParse(s, NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d <> 0
                        Return Nothing
                    Case WireType.Float
                        If TypeOf v Is Double Then Return v
                        If TypeOf v Is Long Then Return CDbl(CLng(v))
                        Dim d As Double
                        If Double.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
                        Return Nothing
                    Case WireType.Decimal
                        If TypeOf v Is Double Then Return CDec(CDbl(v))
                        If TypeOf v Is Long Then Return CDec(CLng(v))
                        Dim d As Decimal
                        If Decimal.TryParse(CStr(v), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then Return d
                        Return Nothing
                    Case WireType.NVarChar
                        If TypeOf v Is String Then Return v
                        If TypeOf v Is Double Then Return CDbl(v).ToString("R", CultureInfo.InvariantCulture)
                        If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(DirectCast(v, Byte()))
                        Return System.Convert.ToString(v, CultureInfo.InvariantCulture)
                    Case WireType.VarBinary
                        If TypeOf v Is Byte() Then Return v
                        Return Encoding.UTF8.GetBytes(System.Convert.ToString(v, CultureInfo.InvariantCulture))
                    Case WireType.Date, WireType.DateTime
                        Dim d As Date
                        If TryParseDate(v, d) AndAlso d.Year >= 1753 OrElse (t = WireType.Date AndAlso TryParseDate(v, d)) Then Return d
                        Return Nothing
                End Select
            Catch
                Return Nothing
            End Try
            Return Nothing
        End Function

        Private _columnTypes As Dictionary(Of String, String)

        ''' <summary>The declared type of a column name across the database's tables ("" when the tables disagree).</summary>
        Private Function ColumnTypeOf(name As String) As String
            If _textColumns Is Nothing Then
                Dim m As New Dictionary(Of String, Boolean)(StringComparer.OrdinalIgnoreCase)
                Dim types As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                Using cmd = _conn.CreateCommand()
                    cmd.CommandText = "SELECT p.name, p.type FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type='table'"
                    Using rd = cmd.ExecuteReader()
                        While rd.Read()
                            Dim n = rd.GetString(0)
                            Dim t = If(rd.IsDBNull(1), "", rd.GetString(1)).ToLowerInvariant()
                            Dim cut = t.IndexOfAny({"("c, " "c})
                            If cut >= 0 Then t = t.Substring(0, cut)
                            Dim isText = Translator.IsTextType(t)
                            Dim cur As Boolean
                            ' a name that is text in one table and a number in another is judged a number
                            If m.TryGetValue(n, cur) Then m(n) = cur AndAlso isText Else m(n) = isText
                            Dim ct As String = Nothing
                            If types.TryGetValue(n, ct) Then
                                If ct <> t Then types(n) = ""
                            Else
                                types(n) = t
                            End If
                        End While
                    End Using
                End Using
                _textColumns = m
                _columnTypes = types
            End If
            Dim r As String = Nothing
            Return If(_columnTypes.TryGetValue(name, r), r, "")
        End Function

        Private Function IsTextColumn(name As String) As Boolean
            ColumnTypeOf(name)
            Dim r As Boolean
            Return _textColumns.TryGetValue(name, r) AndAlso r
        End Function

        ''' <summary>SQLite's errors as the SQL Server errors the client knows.</summary>
        Private Function ToTsql(ex As Exception) As TsqlException
            If TypeOf ex Is TsqlException Then Return DirectCast(ex, TsqlException)
            Dim msg = ex.Message
            Dim se = TryCast(ex, SqliteException)
            If se IsNot Nothing Then
                Dim m = Regex.Match(msg, "^SQLite Error \d+: '(.*)'\.?$", RegexOptions.Singleline)
                If m.Success Then msg = m.Groups(1).Value
            End If
            Dim x As Match
            x = Regex.Match(msg, "no such table: (?:main\.)?(.+)")
            If x.Success Then Return New TsqlException(208, "Invalid object name '" & x.Groups(1).Value & "'.")
            x = Regex.Match(msg, "no such column: (.+)")
            If x.Success Then Return New TsqlException(207, "Invalid column name '" & x.Groups(1).Value.Split("."c).Last() & "'.")
            x = Regex.Match(msg, "table .+ has no column named (.+)")
            If x.Success Then Return New TsqlException(207, "Invalid column name '" & x.Groups(1).Value & "'.")
            x = Regex.Match(msg, "NOT NULL constraint failed: ([^.]+)\.(.+)")
            If x.Success Then Return New TsqlException(515, "Cannot insert the value NULL into column '" & x.Groups(2).Value & "', table '" & _database & ".dbo." & x.Groups(1).Value & "'; column does not allow nulls. INSERT fails.")
            x = Regex.Match(msg, "UNIQUE constraint failed: ([^.]+)\.(.+)")
            If x.Success Then Return New TsqlException(2627, "Violation of PRIMARY KEY or UNIQUE KEY constraint. Cannot insert duplicate key in object 'dbo." & x.Groups(1).Value & "'.", 14)
            x = Regex.Match(msg, "table (.+) already exists")
            If x.Success Then Return New TsqlException(2714, "There is already an object named '" & Translator.Unbracket(x.Groups(1).Value.Trim(""""c)) & "' in the database.")
            x = Regex.Match(msg, "duplicate column name: (.+)")
            If x.Success Then Return New TsqlException(2705, "Column names in each table must be unique. Column name '" & x.Groups(1).Value & "' is specified more than once.")
            x = Regex.Match(msg, "Must add values for the following parameters: (.+)")
            If x.Success Then Return New TsqlException(137, "Must declare the scalar variable """ & x.Groups(1).Value.Split(","c)(0).Trim() & """.", 15)
            If msg.Contains("syntax error") Then Return New TsqlException(102, "Incorrect syntax: " & msg, 15)
            If msg.StartsWith("Conversion failed") OrElse msg.StartsWith("Error converting") Then Return New TsqlException(245, msg)
            ' Any SQLite error that matches none of the patterns above goes back as 50000, the
            ' number SQL Server gives to user-raised messages, so the client sees no specific
            ' error number.
            Return New TsqlException(50000, msg)
        End Function

    End Class

End Namespace
