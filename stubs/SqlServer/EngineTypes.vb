' Stand-in for Microsoft SQL Server, written for this project: the T-SQL data types, SQL Server's
' conversions between them (as the program relies on: '' -> 0, '12.50' -> decimal, 'M/d/yyyy' ->
' datetime under DATEFORMAT mdy) and the SQLite functions the translated statements call.
' Storage in SQLite: int/bit as INTEGER, decimal/float as REAL, datetime as 'yyyy-MM-dd HH:mm:ss.fff',
' date as 'yyyy-MM-dd', text as TEXT.

Friend Class SqlType
    Public Name As String
    Public Prec As Integer
    Public Scale As Integer

    Public Sub New(name As String, Optional prec As Integer = 18, Optional scale As Integer = 0)
        Me.Name = name.ToLowerInvariant()
        Me.Prec = prec
        Me.Scale = scale
        ' smallmoney gets no fixed scale here and keeps precision 18, scale 0, so a value
        ' converted to it is rounded to a whole number, unlike SQL Server's smallmoney, which
        ' keeps four decimal places.
        If Me.Name = "money" Then Me.Prec = 19 : Me.Scale = 4
    End Sub

    ''' <summary>"int", "decimal(18,2)", "nvarchar(50)", "varchar(max)".</summary>
    Public Shared Function Parse(spec As String) As SqlType
        Dim m = Regex.Match(spec.Trim(), "^(\w+)\s*(?:\(\s*(\w+)\s*(?:,\s*(\d+)\s*)?\))?$")
        If Not m.Success Then Return New SqlType("nvarchar")
        Dim t As New SqlType(m.Groups(1).Value)
        If t.IsDecimal AndAlso m.Groups(2).Success AndAlso t.Name <> "money" Then
            t.Prec = Integer.Parse(m.Groups(2).Value)
            t.Scale = If(m.Groups(3).Success, Integer.Parse(m.Groups(3).Value), 0)
        End If
        Return t
    End Function

    Public Function Spec() As String
        Return If(IsDecimal, Name & "(" & Prec & "," & Scale & ")", Name)
    End Function

    Public ReadOnly Property IsString As Boolean
        Get
            Return Name Like "*char" OrElse Name Like "*text" OrElse Name = "uniqueidentifier" OrElse Name = "sysname" OrElse Name = "xml"
        End Get
    End Property
    Public ReadOnly Property IsDate As Boolean
        Get
            Return Name Like "*date*" OrElse Name = "time"
        End Get
    End Property
    Public ReadOnly Property IsInteger As Boolean
        Get
            Return Name = "int" OrElse Name = "bigint" OrElse Name = "smallint" OrElse Name = "tinyint" OrElse Name = "bit"
        End Get
    End Property
    Public ReadOnly Property IsDecimal As Boolean
        Get
            Return Name = "decimal" OrElse Name = "numeric" OrElse Name = "money" OrElse Name = "smallmoney"
        End Get
    End Property
    Public ReadOnly Property IsFloat As Boolean
        Get
            Return Name = "float" OrElse Name = "real"
        End Get
    End Property
    Public ReadOnly Property IsNumber As Boolean
        Get
            Return IsInteger OrElse IsDecimal OrElse IsFloat
        End Get
    End Property

    Private Shared ReadOnly Order As String() = {"varchar", "char", "nvarchar", "nchar", "uniqueidentifier", "text", "ntext", "bit", "tinyint",
        "smallint", "int", "bigint", "smallmoney", "money", "decimal", "numeric", "real", "float", "time", "date", "smalldatetime", "datetime", "datetime2"}
    ''' <summary>SQL Server's data type precedence: the higher one wins in UNION and arithmetic.</summary>
    Public ReadOnly Property Rank As Integer
        Get
            Return Array.IndexOf(Order, Name)
        End Get
    End Property

    Public Shared Function Higher(a As SqlType, b As SqlType) As SqlType
        If a Is Nothing Then Return b
        If b Is Nothing Then Return a
        If a.IsDecimal AndAlso b.IsDecimal Then Return New SqlType("decimal", 38, Math.Max(a.Scale, b.Scale))
        Return If(b.Rank > a.Rank, b, a)
    End Function

    Public Function ColType() As ColType
        Select Case Name
            Case "int", "smallint", "tinyint" : Return SqlServer.ColType.Int
            Case "bigint" : Return SqlServer.ColType.BigInt
            Case "bit" : Return SqlServer.ColType.Bit
            Case "float", "real" : Return SqlServer.ColType.Float
            Case "date" : Return SqlServer.ColType.Date
            Case "varchar", "char", "text" : Return SqlServer.ColType.VarChar
        End Select
        If IsDecimal Then Return SqlServer.ColType.Decimal
        If IsDate Then Return SqlServer.ColType.DateTime
        Return SqlServer.ColType.NVarChar
    End Function

    ''' <summary>The type SQL Server gives a parameter value or literal.</summary>
    Public Shared Function OfValue(v As Object) As SqlType
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
        If TypeOf v Is String Then Return New SqlType("nvarchar")
        If TypeOf v Is Integer OrElse TypeOf v Is Short OrElse TypeOf v Is Byte Then Return New SqlType("int")
        If TypeOf v Is Long Then Return New SqlType("bigint")
        If TypeOf v Is Decimal Then Return New SqlType("decimal", 38, (Decimal.GetBits(CDec(v))(3) >> 16) And &HFF)
        If TypeOf v Is Double OrElse TypeOf v Is Single Then Return New SqlType("float")
        If TypeOf v Is Date Then Return New SqlType("datetime")
        If TypeOf v Is Boolean Then Return New SqlType("bit")
        If TypeOf v Is Guid Then Return New SqlType("uniqueidentifier")
        Return New SqlType("nvarchar")
    End Function
End Class

Friend Module Conv
    Public ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture

    Private Function Fail(number As Integer, msg As String) As SqlEngineException
        Return New SqlEngineException(number, msg)
    End Function

    Private Function SrcName(v As Object) As String
        Return If(TypeOf v Is String, "nvarchar", SqlType.OfValue(v).Name)
    End Function

    ''' <summary>A value converted to type t as SQL Server converts it, as the .NET value a result carries
    ''' (Integer, Long, Decimal, Double, Date, Boolean, String) or DBNull.</summary>
    Public Function ToNet(v As Object, t As SqlType) As Object
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
        If t Is Nothing Then t = SqlType.OfValue(v)
        If TypeOf v Is Boolean Then v = If(CBool(v), 1, 0)
        If t.IsInteger Then
            Dim n As Decimal
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim()
                If s = "" Then
                    n = 0
                ElseIf t.Name = "bit" AndAlso (s.Equals("true", StringComparison.OrdinalIgnoreCase) OrElse s.Equals("false", StringComparison.OrdinalIgnoreCase)) Then
                    n = If(s.Length = 4, 1, 0)
                ElseIf Not Regex.IsMatch(s, "^[+-]?\d+$") OrElse Not Decimal.TryParse(s, NumberStyles.AllowLeadingSign, Inv, n) Then
                    Throw Fail(245, "Conversion failed when converting the nvarchar value '" & s & "' to data type " & t.Name & ".")
                End If
            ElseIf TypeOf v Is Date Then
                ' Any Date value raises 529 here, while SQL Server raises it only for date,
                ' datetime2 and similar types and converts a datetime to int as a count of days
                ' since 1900-01-01.
                Throw Fail(529, "Explicit conversion from data type datetime to " & t.Name & " is not allowed.")
            Else
                n = Decimal.Truncate(CDec(v))
            End If
            Select Case t.Name
                Case "bit" : Return n <> 0
                Case "bigint"
                    If n > Long.MaxValue OrElse n < Long.MinValue Then Throw Fail(8115, "Arithmetic overflow error converting expression to data type bigint.")
                    Return CLng(n)
                Case Else
                    ' smallint and tinyint are checked only against the int range here, so
                    ' CAST(300 AS tinyint) gives 300, while SQL Server raises an arithmetic
                    ' overflow for values outside those types' ranges.
                    If n > Integer.MaxValue OrElse n < Integer.MinValue Then Throw Fail(8115, "Arithmetic overflow error converting expression to data type " & t.Name & ".")
                    Return CInt(n)
            End Select
        End If
        If t.IsDecimal Then
            Dim d As Decimal
            If TypeOf v Is String Then
                If Not Decimal.TryParse(CStr(v).Trim(), NumberStyles.Float, Inv, d) Then Throw Fail(8114, "Error converting data type nvarchar to numeric.")
            ElseIf TypeOf v Is Date Then
                Throw Fail(529, "Explicit conversion from data type datetime to numeric is not allowed.")
            Else
                Try
                    d = CDec(v)
                Catch ex As OverflowException
                    Throw Fail(8115, "Arithmetic overflow error converting " & SrcName(v) & " to data type numeric.")
                End Try
            End If
            d = Math.Round(d, Math.Min(t.Scale, 28), MidpointRounding.AwayFromZero)
            If t.Prec - t.Scale < 29 AndAlso Math.Abs(d) >= CDec(Math.Pow(10, t.Prec - t.Scale)) Then
                Throw Fail(8115, "Arithmetic overflow error converting " & SrcName(v) & " to data type numeric.")
            End If
            Return d
        End If
        If t.IsFloat Then
            If TypeOf v Is String Then
                Dim s = CStr(v).Trim()
                Dim f As Double
                If s = "" Then Return 0.0
                If Not Double.TryParse(s, NumberStyles.Float, Inv, f) Then Throw Fail(8114, "Error converting data type nvarchar to float.")
                Return f
            End If
            ' SQL Server itself converts a datetime (not a date) to float here instead of raising
            ' 529.
            If TypeOf v Is Date Then Throw Fail(529, "Explicit conversion from data type datetime to float is not allowed.")
            Return CDbl(v)
        End If
        If t.IsDate Then
            Dim d As Date
            If TypeOf v Is Date Then
                d = CDate(v)
            ElseIf TypeOf v Is String Then
                If Not ParseDate(CStr(v), d) Then Throw Fail(241, "Conversion failed when converting date and/or time from character string.")
            Else
                ' Every date type takes a number here, while SQL Server accepts one only for
                ' datetime and smalldatetime and raises 529 for date, time and datetime2.
                d = New Date(1900, 1, 1).AddDays(CDbl(v))
            End If
            Return If(t.Name = "date", d.Date, d)
        End If
        ' strings
        If TypeOf v Is Date Then Return DateText(CDate(v), New SqlType("datetime"))
        ' Round-trip text keeps every digit, while SQL Server's default conversion of float to
        ' character data keeps six significant digits.
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
        If TypeOf v Is Byte() Then Return Encoding.UTF8.GetString(CType(v, Byte()))
        If TypeOf v Is Guid Then Return v.ToString().ToUpperInvariant()
        Return Convert.ToString(v, Inv)
    End Function

    ''' <summary>The value as SQLite keeps it for a column of type t (Long, Double, canonical text).</summary>
    Public Function ToStore(v As Object, t As SqlType) As Object
        Dim n = ToNet(v, t)
        If TypeOf n Is Integer Then Return CLng(n)
        If TypeOf n Is Boolean Then Return If(CBool(n), 1L, 0L)
        If TypeOf n Is Decimal Then Return CDbl(n)
        If TypeOf n Is Date Then Return DateText(CDate(n), t)
        Return n
    End Function

    ''' <summary>How a parameter value is bound into SQLite.</summary>
    Public Function ToBind(v As Object) As Object
        If v Is Nothing Then Return DBNull.Value
        If TypeOf v Is Date OrElse TypeOf v Is Decimal OrElse TypeOf v Is Boolean OrElse TypeOf v Is Integer OrElse
           TypeOf v Is Short OrElse TypeOf v Is Byte OrElse TypeOf v Is Single OrElse TypeOf v Is Guid Then Return ToStore(v, SqlType.OfValue(v))
        Return v
    End Function

    Public Function DateText(d As Date, t As SqlType) As String
        If t IsNot Nothing AndAlso t.Name = "date" Then Return d.ToString("yyyy-MM-dd", Inv)
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    Private ReadOnly TimePart As String = "(?:[ T]+(\d{1,2}):(\d{1,2})(?::(\d{1,2})(?:[.:](\d{1,7}))?)?\s*([AaPp][Mm])?)?\s*$"
    Private ReadOnly Ymd As New Regex("^\s*(\d{4})[-/.](\d{1,2})[-/.](\d{1,2})" & TimePart)
    Private ReadOnly Mdy As New Regex("^\s*(\d{1,2})[-/.](\d{1,2})[-/.](\d{2,4})" & TimePart)
    Private ReadOnly Compact As New Regex("^\s*(\d{4})(\d{2})(\d{2})" & TimePart)
    Private ReadOnly TimeOnly As New Regex("^\s*()()()" & TimePart.Replace("[ T]+", "").Replace(")?\s*$", ")\s*$"))

    ''' <summary>A date string as SQL Server reads it under DATEFORMAT mdy ('' is 1900-01-01).</summary>
    Public Function ParseDate(s As String, ByRef d As Date) As Boolean
        If s.Trim() = "" Then d = New Date(1900, 1, 1) : Return True
        Dim m = Ymd.Match(s)
        Dim y = 1, mo = 2, dd = 3
        If Not m.Success Then m = Compact.Match(s)
        If Not m.Success Then m = Mdy.Match(s) : y = 3 : mo = 1 : dd = 2
        If Not m.Success Then m = TimeOnly.Match(s)
        If Not m.Success Then Return Date.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, d)
        Try
            Dim year = 1900, month = 1, day = 1
            If m.Groups(1).Value <> "" Then
                year = Integer.Parse(m.Groups(y).Value)
                If m.Groups(y).Value.Length <= 2 Then year += If(year < 50, 2000, 1900)
                month = Integer.Parse(m.Groups(mo).Value)
                day = Integer.Parse(m.Groups(dd).Value)
            End If
            d = New Date(year, month, day)
            If m.Groups(4).Success Then
                Dim h = Integer.Parse(m.Groups(4).Value)
                Dim ampm = m.Groups(8).Value.ToUpperInvariant()
                If ampm = "PM" AndAlso h < 12 Then h += 12
                If ampm = "AM" AndAlso h = 12 Then h = 0
                Dim frac = If(m.Groups(7).Success, Double.Parse("0." & m.Groups(7).Value, Inv), 0)
                ' Fractions are rounded to whole milliseconds, while SQL Server's datetime stores
                ' them in steps of 1/300 second (.000, .003, .007).
                d = d.Add(New TimeSpan(h, Integer.Parse(m.Groups(5).Value), If(m.Groups(6).Success, Integer.Parse(m.Groups(6).Value), 0))).AddMilliseconds(Math.Round(frac * 1000))
            End If
            Return True
        Catch ex As ArgumentOutOfRangeException
            Return False
        End Try
    End Function

    ''' <summary>CONVERT(varchar, date, style) for the usual styles.</summary>
    Public Function DateStyle(d As Date, style As Integer) As String
        Select Case style
            Case 101 : Return d.ToString("MM/dd/yyyy", Inv)
            Case 103 : Return d.ToString("dd/MM/yyyy", Inv)
            Case 105 : Return d.ToString("dd-MM-yyyy", Inv)
            Case 108 : Return d.ToString("HH:mm:ss", Inv)
            Case 111 : Return d.ToString("yyyy/MM/dd", Inv)
            Case 112 : Return d.ToString("yyyyMMdd", Inv)
            Case 23 : Return d.ToString("yyyy-MM-dd", Inv)
            Case 120 : Return d.ToString("yyyy-MM-dd HH:mm:ss", Inv)
            Case 121 : Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
            ' Every other style, including valid ones such as 1 or 104, gives this style-100 text,
            ' where SQL Server would format those styles or reject an unknown one; the hour is
            ' also not space-padded as in SQL Server's 'Jan  1 2020  9:05AM'.
            Case Else : Return d.ToString("MMM d yyyy h:mmtt", Inv).Insert(4, If(d.Day < 10, " ", ""))
        End Select
    End Function
End Module

' ---- SQLite functions called by translated statements ----
' An exception must not unwind through SQLite's native frames (it would leave the connection's mutex
' held), so a function hands its error back as a value: Mono.Data.Sqlite turns a returned Exception
' into sqlite3_result_error, and Session.MapError gives back the SqlEngineException kept here.

Friend MustInherit Class TsqlFunction : Inherits SqliteFunction
    <ThreadStatic> Public Shared LastError As SqlEngineException
    Protected MustOverride Function Run(args As Object()) As Object
    Public Overrides Function Invoke(args As Object()) As Object
        Try
            Return Run(args)
        Catch ex As Exception
            LastError = If(TryCast(ex, SqlEngineException), New SqlEngineException(50000, ex.Message))
            Return LastError
        End Try
    End Function
End Class

''' <summary>tsql_cv(value, 'type'): value converted to a T-SQL type, in storage form, with SQL Server's conversion errors.</summary>
<SqliteFunction(Name:="tsql_cv", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class TsqlConvert : Inherits TsqlFunction
    Protected Overrides Function Run(args As Object()) As Object
        Return Conv.ToStore(args(0), SqlType.Parse(CStr(args(1))))
    End Function
End Class

''' <summary>tsql_datestr(date, style): CONVERT(varchar, date, style).</summary>
<SqliteFunction(Name:="tsql_datestr", Arguments:=2, FuncType:=FunctionType.Scalar)>
Friend Class TsqlDateStr : Inherits TsqlFunction
    Protected Overrides Function Run(args As Object()) As Object
        If args(0) Is Nothing OrElse TypeOf args(0) Is DBNull Then Return DBNull.Value
        Return Conv.DateStyle(CDate(Conv.ToNet(args(0), New SqlType("datetime"))), CInt(args(1)))
    End Function
End Class

<SqliteFunction(Name:="tsql_newid", Arguments:=0, FuncType:=FunctionType.Scalar)>
Friend Class TsqlNewId : Inherits TsqlFunction
    Protected Overrides Function Run(args As Object()) As Object
        Return Guid.NewGuid().ToString().ToUpperInvariant()
    End Function
End Class

''' <summary>tsql_stuff(s, start, length, replacement) as T-SQL STUFF.</summary>
<SqliteFunction(Name:="tsql_stuff", Arguments:=4, FuncType:=FunctionType.Scalar)>
Friend Class TsqlStuff : Inherits TsqlFunction
    Protected Overrides Function Run(args As Object()) As Object
        If args.Take(3).Any(Function(a) a Is Nothing OrElse TypeOf a Is DBNull) Then Return DBNull.Value
        Dim s = Convert.ToString(args(0), Conv.Inv)
        Dim start = CInt(args(1)) - 1, len = CInt(args(2))
        If start < 0 OrElse start >= s.Length OrElse len < 0 Then Return DBNull.Value
        Return s.Substring(0, start) & Convert.ToString(args(3), Conv.Inv) & s.Substring(Math.Min(s.Length, start + len))
    End Function
End Class
