' Stand-in for Microsoft SQL Server, written for this project: the TDS 7.4 response tokens the server
' sends (LOGINACK, ENVCHANGE, COLMETADATA, ROW, DONE*, ERROR, RETURNSTATUS) and the decoding of RPC
' parameter values.

Public Module TdsTokens
    Public Const DONE As Byte = &HFD
    Public Const DONEPROC As Byte = &HFE
    Public Const DONEINPROC As Byte = &HFF
    Public Const DONE_MORE As Integer = &H1
    Public Const DONE_ERROR As Integer = &H2
    Public Const DONE_COUNT As Integer = &H10
    Public Const DONE_ATTN As Integer = &H20
    Public Const CMD_SELECT As Integer = &HC1
    Public Const CMD_DML As Integer = &HC3

    ''' <summary>SQL_Latin1_General_CP1_CI_AS.</summary>
    Public ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly Epoch1900 As New Date(1900, 1, 1)
    Private ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Public Sub WriteDone(w As TdsWriter, token As Byte, status As Integer, curCmd As Integer, count As Long)
        w.U8(token)
        w.U16(status)
        w.U16(curCmd)
        w.I64(count)
    End Sub

    Public Sub WriteError(w As TdsWriter, number As Integer, severity As Byte, message As String, procName As String)
        Dim body As New TdsWriter()
        body.I32(number)
        ' The state is fixed at 1, and so is the line number written below, while SQL Server sends
        ' the error's own state and the batch line that raised it.
        body.U8(1)
        body.U8(severity)
        body.UsVarchar(message)
        body.BVarchar(Environment.MachineName)
        body.BVarchar(procName)
        body.I32(1)
        w.U8(&HAA)
        w.U16(CInt(body.Length))
        w.Append(body)
    End Sub

    Public Sub WriteEnvChange(w As TdsWriter, type As Integer, newValue As String, oldValue As String)
        Dim body As New TdsWriter()
        body.U8(type)
        body.BVarchar(newValue)
        body.BVarchar(oldValue)
        w.U8(&HE3)
        w.U16(CInt(body.Length))
        w.Append(body)
    End Sub

    Public Sub WriteEnvChangeBytes(w As TdsWriter, type As Integer, newValue As Byte(), oldValue As Byte())
        w.U8(&HE3)
        w.U16(3 + newValue.Length + oldValue.Length)
        w.U8(type)
        w.U8(newValue.Length)
        w.Bytes(newValue)
        w.U8(oldValue.Length)
        w.Bytes(oldValue)
    End Sub

    Public Sub WriteLoginAck(w As TdsWriter)
        Dim body As New TdsWriter()
        body.U8(1)                                  ' interface: T-SQL
        body.Bytes(New Byte() {&H74, 0, 0, &H4})    ' TDS 7.4, high byte first
        body.BVarchar("Microsoft SQL Server")
        ' This build is sent for every login, while SQL Server reports its own build.
        body.Bytes(New Byte() {13, 0, &HF, &HA1})   ' 13.0.4001
        w.U8(&HAD)
        w.U16(CInt(body.Length))
        w.Append(body)
    End Sub

    Public Sub WriteReturnStatus(w As TdsWriter, value As Integer)
        w.U8(&H79)
        w.I32(value)
    End Sub

    Private Function DecimalBytes(precision As Integer) As Integer
        If precision <= 9 Then Return 4
        If precision <= 19 Then Return 8
        If precision <= 28 Then Return 12
        Return 16
    End Function

    ''' <summary>Column is sent as NVARCHAR(MAX) (PLP) when one of its strings is longer than 4000 characters.</summary>
    Private Function NeedsMax(rows As List(Of Object()), index As Integer) As Boolean
        For Each row In rows
            Dim v = row(index)
            If TypeOf v Is String AndAlso CStr(v).Length > 4000 Then Return True
        Next
        Return False
    End Function

    ''' <summary>COLMETADATA then one ROW token per row.</summary>
    Public Sub WriteResultSet(w As TdsWriter, cols As List(Of ColumnInfo), rows As List(Of Object()))
        Dim isMax(cols.Count - 1) As Boolean
        w.U8(&H81)
        w.U16(cols.Count)
        For i = 0 To cols.Count - 1
            Dim c = cols(i)
            w.I32(0)        ' user type
            ' Every column is flagged nullable, whereas SQL Server sets the flag from the column's
            ' definition.
            w.U16(&H1)      ' flags: nullable
            Select Case c.Type
                Case ColType.Int
                    w.U8(&H26) : w.U8(4)
                Case ColType.BigInt
                    w.U8(&H26) : w.U8(8)
                Case ColType.Decimal
                    w.U8(&H6A) : w.U8(DecimalBytes(c.Precision) + 1) : w.U8(c.Precision) : w.U8(c.Scale)
                Case ColType.Float
                    w.U8(&H6D) : w.U8(8)
                Case ColType.DateTime
                    w.U8(&H6F) : w.U8(8)
                Case ColType.Date
                    w.U8(&H28)
                Case ColType.Bit
                    w.U8(&H68) : w.U8(1)
                Case Else
                    isMax(i) = NeedsMax(rows, i)
                    ' A string column gets an 8000-byte length, or MAX only when its data needs
                    ' it, and always this fixed collation; SQL Server sends the column's declared
                    ' length and its own collation.
                    w.U8(&HE7) : w.U16(If(isMax(i), &HFFFF, 8000)) : w.Bytes(Collation)
            End Select
            w.BVarchar(c.Name)
        Next
        For Each row In rows
            w.U8(&HD1)
            For i = 0 To cols.Count - 1
                WriteValue(w, cols(i), isMax(i), If(i < row.Length, row(i), DBNull.Value))
            Next
        Next
    End Sub

    Private Sub WriteValue(w As TdsWriter, c As ColumnInfo, isMax As Boolean, v As Object)
        Dim isNull = v Is Nothing OrElse TypeOf v Is DBNull
        Select Case c.Type
            Case ColType.Int
                If isNull Then w.U8(0) Else w.U8(4) : w.I32(Convert.ToInt32(v, Inv))
            Case ColType.BigInt
                If isNull Then w.U8(0) Else w.U8(8) : w.I64(Convert.ToInt64(v, Inv))
            Case ColType.Decimal
                If isNull Then
                    w.U8(0)
                Else
                    Dim n = DecimalBytes(c.Precision)
                    Dim d = Math.Round(Convert.ToDecimal(v, Inv), Math.Min(CInt(c.Scale), 28), MidpointRounding.AwayFromZero)
                    Dim positive = d >= 0
                    d = Math.Abs(d)
                    For k = 1 To c.Scale
                        d *= 10D
                    Next
                    Dim bits = Decimal.GetBits(Decimal.Truncate(d))
                    w.U8(n + 1)
                    w.U8(If(positive, 1, 0))
                    For k = 0 To n \ 4 - 1
                        w.I32(If(k < 3, bits(k), 0))
                    Next
                End If
            Case ColType.Float
                If isNull Then w.U8(0) Else w.U8(8) : w.F64(Convert.ToDouble(v, Inv))
            Case ColType.DateTime
                If isNull Then
                    w.U8(0)
                Else
                    Dim d = ToDate(v)
                    Dim days = CInt((d.Date - Epoch1900).TotalDays)
                    Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                    If ticks >= 300L * 86400 Then days += 1 : ticks = 0
                    w.U8(8) : w.I32(days) : w.I32(CInt(ticks))
                End If
            Case ColType.Date
                If isNull Then
                    w.U8(0)
                Else
                    Dim days = CInt((ToDate(v).Date - Date.MinValue).TotalDays)
                    w.U8(3) : w.U8(days) : w.U8(days >> 8) : w.U8(days >> 16)
                End If
            Case ColType.Bit
                If isNull Then w.U8(0) Else w.U8(1) : w.U8(If(ToBool(v), 1, 0))
            Case Else
                Dim s As String = If(isNull, Nothing, ToText(v))
                If isMax Then
                    If s Is Nothing Then
                        w.I64(-1)
                    Else
                        Dim b = Encoding.Unicode.GetBytes(s)
                        w.I64(b.Length)
                        If b.Length > 0 Then w.I32(b.Length) : w.Bytes(b)
                        w.I32(0)
                    End If
                ElseIf s Is Nothing Then
                    w.U16(&HFFFF)
                Else
                    w.U16(s.Length * 2) : w.Bytes(Encoding.Unicode.GetBytes(s))
                End If
        End Select
    End Sub

    Private Function ToDate(v As Object) As Date
        If TypeOf v Is Date Then Return CDate(v)
        If TypeOf v Is String Then Return Date.Parse(CStr(v), Inv)
        Return Convert.ToDateTime(v, Inv)
    End Function

    Private Function ToBool(v As Object) As Boolean
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim()
            Return Not (s = "" OrElse s = "0" OrElse s.Equals("false", StringComparison.OrdinalIgnoreCase))
        End If
        Return Convert.ToBoolean(v, Inv)
    End Function

    Private Function ToText(v As Object) As String
        If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
        Return Convert.ToString(v, Inv)
    End Function

    ''' <summary>Reads TYPE_INFO and the value of one RPC parameter (NULL gives DBNull.Value).</summary>
    Public Function ReadParamValue(r As TdsReader) As Object
        Dim t = r.ReadByte()
        Select Case t
            Case &H26 ' INTN
                r.ReadByte()
                Return ReadIntValue(r, r.ReadByte())
            Case &H30 : Return ReadIntValue(r, 1)   ' TINYINT
            Case &H34 : Return ReadIntValue(r, 2)   ' SMALLINT
            Case &H38 : Return ReadIntValue(r, 4)   ' INT
            Case &H7F : Return ReadIntValue(r, 8)   ' BIGINT
            Case &H68 ' BITN
                r.ReadByte()
                If r.ReadByte() = 0 Then Return DBNull.Value
                Return r.ReadByte() <> 0
            Case &H6D ' FLTN
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 4 : Return CDbl(BitConverter.ToSingle(r.ReadBytes(4), 0))
                    Case Else : Return BitConverter.ToDouble(r.ReadBytes(8), 0)
                End Select
            Case &H6A, &H6C ' DECIMALN, NUMERICN
                r.ReadByte()
                r.ReadByte()
                Dim scale = r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim positive = r.ReadByte() = 1
                Dim mag = r.ReadBytes(n - 1)
                Dim parts(3) As Integer
                For k = 0 To Math.Min(3, (n - 1) \ 4) - 1
                    parts(k) = BitConverter.ToInt32(mag, k * 4)
                Next
                Return New Decimal(parts(0), parts(1), parts(2), Not positive, scale)
            Case &H6F ' DATETIMN
                r.ReadByte()
                Select Case r.ReadByte()
                    Case 0 : Return DBNull.Value
                    Case 4
                        Dim days = r.ReadUInt16()
                        Return Epoch1900.AddDays(days).AddMinutes(r.ReadUInt16())
                    Case Else
                        Dim days = r.ReadInt32()
                        Dim ticks = r.ReadUInt32()
                        Return Epoch1900.AddDays(days).AddTicks(CLng(Math.Round(ticks * (TimeSpan.TicksPerSecond / 300.0))))
                End Select
            Case &H28 ' DATEN
                If r.ReadByte() = 0 Then Return DBNull.Value
                Return Date.MinValue.AddDays(ReadDays(r))
            Case &H2A ' DATETIME2N
                Dim scale = r.ReadByte()
                Dim n = r.ReadByte()
                If n = 0 Then Return DBNull.Value
                Dim tb = r.ReadBytes(n - 3)
                Dim units As Long = 0
                For k = tb.Length - 1 To 0 Step -1
                    units = (units << 8) Or tb(k)
                Next
                Dim ticks = units * CLng(Math.Pow(10, 7 - scale))
                Return Date.MinValue.AddDays(ReadDays(r)).AddTicks(ticks)
            Case &HE7, &HEF, &HA7, &HAF ' NVARCHAR, NCHAR, VARCHAR, CHAR
                Dim maxLen = r.ReadUInt16()
                ' The five collation bytes are skipped, and VARCHAR, CHAR and TEXT are decoded as
                ' Latin-1 (code page 28591) whatever they say, while SQL Server decodes them by
                ' the collation sent.
                r.ReadBytes(5)
                Dim b As Byte()
                If maxLen = &HFFFF Then
                    b = ReadPlp(r)
                Else
                    Dim n = r.ReadUInt16()
                    b = If(n = &HFFFF, Nothing, r.ReadBytes(n))
                End If
                If b Is Nothing Then Return DBNull.Value
                Return If(t = &HE7 OrElse t = &HEF, Encoding.Unicode.GetString(b), Encoding.GetEncoding(28591).GetString(b))
            Case &H63, &H23 ' NTEXT, TEXT
                r.ReadInt32()
                r.ReadBytes(5)
                Dim n = r.ReadInt32()
                If n < 0 Then Return DBNull.Value
                Dim b = r.ReadBytes(n)
                Return If(t = &H63, Encoding.Unicode.GetString(b), Encoding.GetEncoding(28591).GetString(b))
            Case Else
                ' Types not listed above, such as binary, money or uniqueidentifier parameters,
                ' raise error 8016 here, though SQL Server accepts them.
                Throw New SqlEngineException(8016, String.Format("The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Data type 0x{0:X2} is unknown.", t))
        End Select
    End Function

    Private Function ReadIntValue(r As TdsReader, n As Integer) As Object
        Select Case n
            Case 0 : Return DBNull.Value
            Case 1 : Return CInt(r.ReadByte())
            Case 2 : Return CInt(r.ReadInt16())
            Case 4 : Return r.ReadInt32()
            Case Else : Return r.ReadInt64()
        End Select
    End Function

    Private Function ReadDays(r As TdsReader) As Integer
        Dim b = r.ReadBytes(3)
        Return b(0) Or (CInt(b(1)) << 8) Or (CInt(b(2)) << 16)
    End Function

    Private Function ReadPlp(r As TdsReader) As Byte()
        Dim total = r.ReadUInt64()
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream()
        Do
            Dim n = CInt(r.ReadUInt32())
            If n = 0 Then Exit Do
            ms.Write(r.ReadBytes(n), 0, n)
        Loop
        Return ms.ToArray()
    End Function
End Module
