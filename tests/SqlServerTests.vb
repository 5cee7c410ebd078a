' Checks the SQL Server behaviour the program depends on, running each query through
' System.Data.SqlClient with parameters passed as plain .NET values. Open creates the rules
' database and its four tables once per process, then returns a new open connection that each test
' disposes through Using. Command turns name/value pairs into parameters, and Exec, Scalar and
' Table are thin wrappers over it. Each test writes only to its own table, so the row counts they
' assert do not depend on the order the tests run in.
Imports System.Data.SqlClient

''' <summary>
''' The SQL Server stand-in's rules the program's jobs rest on, asked through System.Data.SqlClient as the program
''' asks: TOP, '+' on strings, scope_identity after an insert, transactions, BETWEEN on the date strings the code
''' sends, and SQL Server's implicit conversions. They use a database of their own on the tests' stand-in.
''' </summary>
Public Class SqlServerTests
    ''' <summary>
    ''' Shared by every test and set only after both creation steps succeed, so a failed creation is
    ''' tried again on the next Open.
    ''' </summary>
    Private Shared made As Boolean

    Private Shared Function Open() As SqlConnection
        Db.StartServer()
        ' Ends with "Database=" so each connection appends the database it needs.
        Dim server = "Server=127.0.0.1," & Db.Port & ";uid=sa;pwd=sa;Database="
        If Not made Then
            ' The rules database does not exist yet, so it is created from master.
            Using m As New SqlConnection(server & "master")
                m.Open()
                Exec(m, Nothing, "CREATE DATABASE [rules]")
            End Using
            Using c As New SqlConnection(server & "rules")
                c.Open()
                ' One batch with four statements and no separators; t_dates uses typed columns so
                ' that string parameters are converted by the server.
                Exec(c, Nothing, "CREATE TABLE t_text (id int IDENTITY(1,1) PRIMARY KEY, name nvarchar(50), code nvarchar(10), amt decimal(18,2), fee decimal(18,2)) " &
                                 "CREATE TABLE t_ids (id int IDENTITY(1,1) PRIMARY KEY, v nvarchar(20)) " &
                                 "CREATE TABLE t_dates (id int IDENTITY(1,1) PRIMARY KEY, d datetime, n int, amt decimal(18,2)) " &
                                 "CREATE TABLE t_keys (code nvarchar(10) PRIMARY KEY)")
            End Using
            made = True
        End If
        ' A fresh connection on every call; the caller owns it and must dispose it.
        Dim con As New SqlConnection(server & "rules")
        con.Open()
        Return con
    End Function

    ''' <summary>
    ''' args alternates names (even index) and values (odd index); empty args adds no parameters,
    ''' and an odd count would read past the end of the array.
    ''' </summary>
    Private Shared Function Command(c As SqlConnection, tr As SqlTransaction, sql As String, args As Object()) As SqlCommand
        Dim cmd As New SqlCommand(sql, c, tr)
        For i = 0 To args.Length - 1 Step 2
            cmd.Parameters.AddWithValue(CStr(args(i)), args(i + 1))
        Next
        Return cmd
    End Function

    Private Shared Sub Exec(c As SqlConnection, tr As SqlTransaction, sql As String, ParamArray args As Object())
        Command(c, tr, sql, args).ExecuteNonQuery()
    End Sub

    Private Shared Function Scalar(c As SqlConnection, tr As SqlTransaction, sql As String, ParamArray args As Object()) As Object
        Return Command(c, tr, sql, args).ExecuteScalar()
    End Function

    Private Shared Function Table(c As SqlConnection, sql As String, ParamArray args As Object()) As DataTable
        Dim dt As New DataTable
        Call New SqlDataAdapter(Command(c, Nothing, sql, args)).Fill(dt)
        Return dt
    End Function

    <Fact>
    Public Sub TopStringPlusAndCaseInsensitiveText()
        Using c = Open()
            Exec(c, Nothing, "insert into t_text values ('Ravi','A1',300,100.50) insert into t_text values ('sita','B2',200,0) insert into t_text values ('Anil','C3',100,0)")
            ' Sorted by name the rows are Anil, Ravi, sita, so TOP 2 keeps the first two.
            Dim top = Table(c, "select top 2 name from t_text order by name")
            Assert.Equal({"Anil", "Ravi"}, top.Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray())
            ' '+' joins strings (the code's search pattern), adds numbers; an unnamed column comes back without a name.
            Dim found = Table(c, "select name + '/' + code, amt + fee as total from t_text where code + name like '%' + @p + '%'", "@p", "SITA")
            Assert.Equal("sita/B2", found.Rows(0)(0))
            Assert.Equal("Column1", found.Columns(0).ColumnName)
            Dim ravi = Table(c, "select amt + fee as total from t_text where name = 'RAVI'")
            Assert.IsType(Of Decimal)(ravi.Rows(0)("total"))
            ' 300 + 100.50 gives 400.50, which stays Decimal.
            Assert.Equal(400.5D, CDec(ravi.Rows(0)("total")))
        End Using
    End Sub

    <Fact>
    Public Sub ScopeIdentityTransactionsAndErrors()
        Using c = Open()
            ' scope_identity() returns a numeric, which arrives as Decimal rather than Integer.
            Dim first = Scalar(c, Nothing, "insert into t_ids values (@v) select scope_identity()", "@v", "one")
            Assert.IsType(Of Decimal)(first)
            Dim tr = c.BeginTransaction()
            ' The command must carry tr because the connection has a pending transaction.
            Dim second = Scalar(c, tr, "insert into t_ids values (@v) select scope_identity()", "@v", "two")
            Assert.True(CDec(second) > CDec(first))
            tr.Rollback()
            ' Rolling back removes "two", which leaves one row.
            Assert.Equal(1, Scalar(c, Nothing, "select count(*) from t_ids"))
            tr = c.BeginTransaction()
            Exec(c, tr, "insert into t_ids values (@v)", "@v", "three")
            tr.Commit()
            Assert.Equal(2, Scalar(c, Nothing, "select count(*) from t_ids"))
            ' globalvalues.PP_Save reads the start of SQL Server's text.
            Exec(c, Nothing, "insert into t_keys values ('K1')")
            ' 'k1' collides with 'K1' under case-insensitive comparison.
            Dim dup = Assert.Throws(Of SqlException)(Sub() Exec(c, Nothing, "insert into t_keys values ('k1')"))
            Assert.Equal(2627, dup.Number)
            Assert.StartsWith("Violation of PRIMARY KEY constraint", dup.Message)
            Assert.Equal(208, Assert.Throws(Of SqlException)(Sub() Scalar(c, Nothing, "select * from t_none")).Number)
        End Using
    End Sub

    <Fact>
    Public Sub DateStringsAndImplicitConversions()
        Using c = Open()
            Const ins = "insert into t_dates values (@d, @n, @a)"
            ' "" is converted to 0 for the int column and "12.50" to 12.50 for the decimal column.
            Exec(c, Nothing, ins, "@d", "3/7/2024", "@n", "", "@a", "12.50")
            Exec(c, Nothing, ins, "@d", "2024-03-08 14:30:00", "@n", "5", "@a", "1")
            Exec(c, Nothing, ins, "@d", "2024-3-10", "@n", "7", "@a", "0")
            ' The bounds are midnight, so 3/7 00:00 and 3/8 14:30 match but 3/10 does not: two
            ' rows.
            Assert.Equal(2, Scalar(c, Nothing, "select count(*) from t_dates where d between '3/7/2024' and '3/9/2024'"))
            ' Converting to date drops the 14:30, so the 3/8 row falls inside a 3/8 to 3/8 range
            ' that it would otherwise exceed.
            Assert.Equal(1, Scalar(c, Nothing, "select count(*) from t_dates where convert(date, d, 111) between @f and @t", "@f", "3/8/2024", "@t", "3/8/2024"))
            Assert.Equal(7, Scalar(c, Nothing, "select n from t_dates where d = @d", "@d", "2024-3-10"))
            ' '' converts to int 0 here, which matches only the first row.
            Dim row = Table(c, "select d, n, amt from t_dates where n = ''").Rows(0)
            Assert.Equal(New Date(2024, 3, 7), CDate(row("d")))
            Assert.Equal(0, CInt(row("n")))
            Assert.IsType(Of Decimal)(row("amt"))
            Assert.Equal(12.5D, CDec(row("amt")))
            ' Unlike int, an empty string cannot become a decimal, so this fails with 8114.
            Assert.Equal(8114, Assert.Throws(Of SqlException)(Sub() Exec(c, Nothing, ins, "@d", "3/7/2024", "@n", "1", "@a", "")).Number)
        End Using
    End Sub
End Class
