' Stand-in for Microsoft SQL Server, written for this project: one client connection speaking TDS 7.4
' (PRELOGIN, LOGIN7 with SQL or integrated login, SQL batches, RPC, transaction-manager requests,
' attention), handing statements on to the SQL engine's Session (Engine*.vb).

Public Class TdsConnection
    Private Const PKT_SQLBATCH As Byte = 1
    Private Const PKT_RPC As Byte = 3
    Private Const PKT_REPLY As Byte = 4
    Private Const PKT_ATTENTION As Byte = 6
    Private Const PKT_TRANSACTION As Byte = 14
    Private Const PKT_LOGIN7 As Byte = 16
    Private Const PKT_SSPI As Byte = 17
    Private Const PKT_PRELOGIN As Byte = 18

    Private Shared _lastTransaction As Long

    Private ReadOnly _client As TcpClient
    Private ReadOnly _dataFolder As String
    Private ReadOnly _spid As Integer
    Private ReadOnly _io As TdsPacketStream
    Private _session As Session
    Private _loginDatabase As String = "master"
    Private _userName As String = ""
    Private _transaction As Long   ' descriptor of the open transaction, 0 when none

    Public Sub New(client As TcpClient, dataFolder As String, spid As Integer)
        _client = client
        _dataFolder = dataFolder
        _spid = spid
        _io = New TdsPacketStream(client.GetStream(), spid)
    End Sub

    Public Sub Run()
        Thread.CurrentThread.CurrentCulture = CultureInfo.InvariantCulture
        Try
            Do
                Dim m = _io.ReadMessage()
                If m Is Nothing OrElse Not Handle(m) Then Exit Do
            Loop
        Catch ex As IOException
            ' client went away
        Catch ex As Exception
            Console.Error.WriteLine("connection " & _spid & ": " & ex.ToString())
        Finally
            If _session IsNot Nothing Then
                Try
                    _session.Close()
                Catch ex As Exception
                End Try
            End If
            _client.Close()
        End Try
    End Sub

    Private Function Handle(m As TdsMessage) As Boolean
        Select Case m.Type
            Case PKT_PRELOGIN
                PreLogin()
                Return True
            Case PKT_LOGIN7
                Return Login(m.Data)
            Case PKT_SSPI
                ' only sent after an SSPI challenge, which this server never asks for
                Return True
            ' Messages are handled one at a time, so a batch the attention refers to has already
            ' finished and its results were sent; nothing is cancelled, unlike SQL Server, and
            ' only the DONE_ATTN acknowledgement is given.
            Case PKT_ATTENTION
                Dim w As New TdsWriter()
                WriteDone(w, DONE, DONE_ATTN, 0, 0)
                _io.WriteMessage(PKT_REPLY, w.ToArray())
                Return True
            Case PKT_SQLBATCH, PKT_RPC, PKT_TRANSACTION
                If _session Is Nothing Then Return False
                Dim w As New TdsWriter()
                If (m.Status And &H18) <> 0 Then ResetSession((m.Status And &H8) <> 0)
                Dim r As New TdsReader(m.Data)
                Try
                    r.ReadAllHeaders()
                    Select Case m.Type
                        Case PKT_SQLBATCH : Batch(w, Encoding.Unicode.GetString(r.ReadRest()))
                        Case PKT_RPC : Rpc(w, r)
                        Case Else : TransactionRequest(w, r)
                    End Select
                Catch ex As Exception
                    w = New TdsWriter()
                    WriteException(w, ex, "")
                    WriteDone(w, DONE, DONE_ERROR, 0, 0)
                End Try
                If _transaction <> 0 AndAlso Not _session.InTransaction Then
                    ' the engine ended the transaction itself: tell the client before the results
                    Dim ended As New TdsWriter()
                    WriteEnvChangeBytes(ended, 10, New Byte() {}, BitConverter.GetBytes(_transaction))
                    ended.Append(w)
                    w = ended
                    _transaction = 0
                End If
                _io.WriteMessage(PKT_REPLY, w.ToArray())
                Return True
            Case Else
                Return False
        End Select
    End Function

    ' ---- PRELOGIN: version, encryption not supported, no instance, no MARS ----
    Private Sub PreLogin()
        ' The reply is fixed whatever the client sent: encryption is always declined, so a client
        ' that requires encryption cannot connect, while SQL Server can negotiate TLS.
        Dim options As Byte()() = {
            New Byte() {13, 0, &HF, &HA1, 0, 0},  ' VERSION
            New Byte() {2},                       ' ENCRYPTION: ENCRYPT_NOT_SUP
            New Byte() {0},                       ' INSTOPT
            New Byte() {0}}                       ' MARS
        Dim tokens As Byte() = {0, 1, 2, 4}
        Dim w As New TdsWriter()
        Dim offset = options.Length * 5 + 1
        For i = 0 To options.Length - 1
            w.U8(tokens(i))
            w.U8(offset >> 8) : w.U8(offset)
            w.U8(options(i).Length >> 8) : w.U8(options(i).Length)
            offset += options(i).Length
        Next
        w.U8(&HFF)
        For Each o In options
            w.Bytes(o)
        Next
        _io.WriteMessage(PKT_REPLY, w.ToArray())
    End Sub

    ' ---- LOGIN7 ----
    Private Function Login(d As Byte()) As Boolean
        Dim packetSize = BitConverter.ToInt32(d, 8)
        Dim integrated = (d(25) And &H80) <> 0
        _userName = LoginString(d, 40)
        ' The password is decoded but never checked, and any user name or integrated login is
        ' accepted, unlike SQL Server, which rejects wrong credentials with error 18456.
        Dim password = DecodePassword(d, 44)
        Dim database = LoginString(d, 68)
        Dim sspiLength = BitConverter.ToUInt16(d, 80)
        If sspiLength > 0 Then integrated = True
        If database = "" Then database = "master"
        If packetSize < 512 OrElse packetSize > 32767 Then packetSize = 4096

        Dim w As New TdsWriter()
        Try
            Dim s As New Session(_dataFolder)
            s.Database = database
            _session = s
        Catch ex As Exception
            WriteException(w, ex, "")
            WriteError(w, 18456, 14, "Login failed for user '" & _userName & "'.", "")
            WriteDone(w, DONE, DONE_ERROR, 0, 0)
            _io.WriteMessage(PKT_REPLY, w.ToArray())
            Return False
        End Try
        _loginDatabase = database
        Console.WriteLine("login " & _spid & ": " & If(integrated, "integrated security", "user '" & _userName & "'") & ", database '" & database & "'")

        WriteEnvChange(w, 1, database, "master")
        WriteEnvChangeBytes(w, 7, Collation, New Byte() {})
        WriteEnvChange(w, 2, "us_english", "")
        WriteLoginAck(w)
        WriteEnvChange(w, 4, packetSize.ToString(CultureInfo.InvariantCulture), "4096")
        WriteDone(w, DONE, 0, 0, 0)
        _io.WriteMessage(PKT_REPLY, w.ToArray())
        _io.PacketSize = packetSize
        Return True
    End Function

    Private Shared Function LoginString(d As Byte(), at As Integer) As String
        Dim off = BitConverter.ToUInt16(d, at)
        Dim len = BitConverter.ToUInt16(d, at + 2)
        Return Encoding.Unicode.GetString(d, off, len * 2)
    End Function

    ''' <summary>LOGIN7 password: every byte had its nibbles swapped and was XORed with 0xA5.</summary>
    Private Shared Function DecodePassword(d As Byte(), at As Integer) As String
        Dim off = BitConverter.ToUInt16(d, at)
        Dim len = BitConverter.ToUInt16(d, at + 2)
        Dim b(len * 2 - 1) As Byte
        For i = 0 To b.Length - 1
            Dim x = d(off + i) Xor &HA5
            b(i) = CByte(((x << 4) And &HF0) Or (x >> 4))
        Next
        Return Encoding.Unicode.GetString(b)
    End Function

    ''' <summary>Reset-connection bit of a pooled connection: drop the open transaction, back to the login database.</summary>
    Private Sub ResetSession(rollback As Boolean)
        Try
            If rollback AndAlso _session.InTransaction Then _session.Rollback()
            If rollback Then _transaction = 0
            ' Only the transaction and the database are reset here; SQL Server's connection reset
            ' also drops temporary tables and restores SET options.
            If Not String.Equals(_session.Database, _loginDatabase, StringComparison.OrdinalIgnoreCase) Then _session.Database = _loginDatabase
        Catch ex As Exception
            Console.Error.WriteLine("connection " & _spid & ": reset: " & ex.Message)
        End Try
    End Sub

    ' ---- SQL batch ----
    Private Sub Batch(w As TdsWriter, sql As String)
        Dim results As List(Of StatementResult)
        Try
            results = _session.ExecuteBatch(sql, NewParams())
        Catch ex As Exception
            WriteException(w, ex, "")
            WriteDone(w, DONE, DONE_ERROR, 0, 0)
            Return
        End Try
        If Not WriteResults(w, results, DONE, "") Then
            WriteDone(w, DONE, DONE_ERROR, 0, 0)
        ElseIf results.Count = 0 Then
            WriteDone(w, DONE, 0, 0, 0)
        End If
    End Sub

    ' ---- RPC: sp_executesql (proc id 10 or by name) and procedures by name ----
    Private Class RpcParam
        Public Name As String
        Public IsDefault As Boolean
        Public Value As Object
    End Class

    Private Sub Rpc(w As TdsWriter, r As TdsReader)
        Dim nameLen = r.ReadUInt16()
        Dim procName As String
        If nameLen = &HFFFF Then
            Dim procId = r.ReadUInt16()
            ' Ids other than 10, such as 11 to 15 for sp_prepare and its relatives, are not
            ' recognised and go on to ExecuteProcedure under the name 'proc id N'.
            procName = If(procId = 10, "sp_executesql", "proc id " & procId)
        Else
            procName = r.ReadUnicode(nameLen)
        End If
        r.ReadUInt16() ' option flags
        Dim ps As New List(Of RpcParam)
        While Not r.AtEnd
            Dim p As New RpcParam()
            p.Name = r.ReadBVarchar()
            ' Only the default-value flag is read; the output flag is ignored and no RETURNVALUE
            ' tokens are written, so the client gets no output parameter values, unlike with SQL
            ' Server.
            p.IsDefault = (r.ReadByte() And &H2) <> 0
            p.Value = ReadParamValue(r)
            ps.Add(p)
        End While

        Dim isExecuteSql = procName.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) OrElse
                           procName.EndsWith(".sp_executesql", StringComparison.OrdinalIgnoreCase)
        Dim errorProc = If(isExecuteSql, "", procName)
        Dim results As List(Of StatementResult)
        Try
            Dim values = NewParams()
            If isExecuteSql Then
                If ps.Count = 0 Then Throw New SqlEngineException(201, "Procedure or function 'sp_executesql' expects parameter '@statement', which was not supplied.")
                Dim stmt = Convert.ToString(ps(0).Value)
                Dim decl = ""
                Dim first = 1
                If ps.Count > 1 AndAlso (ps(1).Name = "" OrElse ps(1).Name.Equals("@params", StringComparison.OrdinalIgnoreCase)) Then
                    decl = Convert.ToString(ps(1).Value)
                    first = 2
                End If
                For i = first To ps.Count - 1
                    If Not ps(i).IsDefault Then values(ps(i).Name) = ps(i).Value
                Next
                For Each m As Match In Regex.Matches(decl, "(?:^|,)\s*(@[\w@#$]+)")
                    Dim name = m.Groups(1).Value
                    If Not values.ContainsKey(name) Then
                        Throw New SqlEngineException(8178, "The parameterized query '(" & decl & ")" & stmt & "' expects the parameter '" & name & "', which was not supplied.")
                    End If
                Next
                results = _session.ExecuteBatch(stmt, values)
            Else
                For Each p In ps
                    If Not p.IsDefault Then values(p.Name) = p.Value
                Next
                results = _session.ExecuteProcedure(procName, values)
            End If
        Catch ex As Exception
            WriteException(w, ex, errorProc)
            WriteDone(w, DONEPROC, DONE_ERROR, 0, 0)
            Return
        End Try
        If WriteResults(w, results, DONEINPROC, errorProc) Then
            ' The return status is always 0 here, where SQL Server sends the procedure's RETURN
            ' value.
            WriteReturnStatus(w, 0)
            WriteDone(w, DONEPROC, 0, 0, 0)
        Else
            WriteDone(w, DONEPROC, DONE_ERROR, 0, 0)
        End If
    End Sub

    ''' <summary>Each result: a result set (COLMETADATA, ROWs) or a row count, closed by a DONE-kind token.
    ''' For DONE the last one has no MORE bit. False when a value could not be sent (an ERROR token was written).</summary>
    Private Function WriteResults(w As TdsWriter, results As List(Of StatementResult), token As Byte, procName As String) As Boolean
        For i = 0 To results.Count - 1
            Dim res = results(i)
            Dim more = If(token = DONE AndAlso i = results.Count - 1, 0, DONE_MORE)
            If res.Columns IsNot Nothing Then
                Dim part As New TdsWriter()
                Try
                    WriteResultSet(part, res.Columns, res.Rows)
                Catch ex As Exception
                    WriteError(w, 50000, 16, "Result value could not be sent: " & ex.Message, procName)
                    Return False
                End Try
                w.Append(part)
                WriteDone(w, token, more Or DONE_COUNT, CMD_SELECT, res.Rows.Count)
            ElseIf res.RowCount >= 0 Then
                WriteDone(w, token, more Or DONE_COUNT, CMD_DML, res.RowCount)
            Else
                WriteDone(w, token, more, 0, 0)
            End If
        Next
        Return True
    End Function

    ' ---- Transaction manager: begin 5, commit 7, rollback 8 ----
    Private Sub TransactionRequest(w As TdsWriter, r As TdsReader)
        Dim request = r.ReadUInt16()
        Try
            Select Case request
                Case 5
                    ' The isolation level and name that follow the request type are not read, so a
                    ' requested isolation level is not applied as SQL Server would apply it.
                    BeginTransaction(w)
                Case 7, 8
                    r.ReadBVarchar()
                    Dim flags = If(r.AtEnd, 0, r.ReadByte())
                    Dim old = BitConverter.GetBytes(_transaction)
                    If request = 7 Then
                        If Not _session.InTransaction Then Throw New SqlEngineException(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
                        _session.Commit()
                    Else
                        If Not _session.InTransaction Then Throw New SqlEngineException(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
                        _session.Rollback()
                    End If
                    _transaction = 0
                    WriteEnvChangeBytes(w, If(request = 7, 9, 10), New Byte() {}, old)
                    If (flags And 1) <> 0 Then BeginTransaction(w)
                Case Else
                    ' Save-transaction (9) and every other request raise an error here, where SQL
                    ' Server would set a savepoint for 9.
                    Throw New SqlEngineException(50000, "Transaction manager request " & request & " is not supported.")
            End Select
        Catch ex As Exception
            WriteException(w, ex, "")
            WriteDone(w, DONE, DONE_ERROR, 0, 0)
            Return
        End Try
        WriteDone(w, DONE, 0, 0, 0)
    End Sub

    Private Sub BeginTransaction(w As TdsWriter)
        _session.BeginTransaction()
        _transaction = Interlocked.Increment(_lastTransaction)
        WriteEnvChangeBytes(w, 8, BitConverter.GetBytes(_transaction), New Byte() {})
    End Sub

    ' ---- helpers ----
    Private Shared Function NewParams() As Dictionary(Of String, Object)
        Return New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    End Function

    Private Shared Sub WriteException(w As TdsWriter, ex As Exception, procName As String)
        Dim se = TryCast(ex, SqlEngineException)
        If se IsNot Nothing Then
            WriteError(w, se.Number, se.Severity, se.Message, procName)
        Else
            WriteError(w, 50000, 16, ex.Message, procName)
        End If
    End Sub
End Class
