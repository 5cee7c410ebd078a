' Stand-in for Microsoft SQL Server, written for this project: the SQL engine. Each database is one
' SQLite file <dataFolder>/<database>.sqlite (Mono.Data.Sqlite); T-SQL statements are translated to
' SQLite (EngineSql.vb) and their results typed from the declared column types, which a catalog table
' in each file keeps (__tsql_tables, __tsql_columns; stored procedures in __tsql_procs).

Public Enum ColType : Int : BigInt : [Decimal] : Float : DateTime : [Date] : Bit : NVarChar : VarChar : End Enum

Public Class ColumnInfo
    Public Name As String
    Public Type As ColType
    Public Precision As Byte = 18
    Public Scale As Byte = 0
End Class

Public Class StatementResult
    Public Columns As List(Of ColumnInfo)   ' Nothing for INSERT/UPDATE/DELETE/DDL (then only RowCount counts)
    Public Rows As New List(Of Object())     ' Integer, Long, Decimal, Double, Date, Boolean, String or DBNull.Value
    Public RowCount As Integer = -1          ' affected rows for DML (rows for a SELECT), -1 when not applicable
End Class

Public Class SqlEngineException : Inherits Exception
    Public Number As Integer
    Public Severity As Byte = 16
    Public Sub New(number As Integer, message As String)
        MyBase.New(message)
        Me.Number = number
    End Sub
End Class

Friend Class TableInfo
    Public Name As String
    Public PkName As String
    Public PkCols As New List(Of String)
    Public Cols As New List(Of ColumnDef)
    Public Function Find(col As String) As ColumnDef
        Return Cols.FirstOrDefault(Function(c) c.Name.Equals(col, StringComparison.OrdinalIgnoreCase))
    End Function
End Class

Friend Class ColumnDef
    Public Name As String
    Public T As SqlType
    Public Ident As Boolean
End Class

''' <summary>One per TDS connection: the open database and its transaction.</summary>
Public Class Session
    Private ReadOnly _folder As String
    Private _db As String
    Private _conn As SqliteConnection
    Private _inTran As Boolean
    Private ReadOnly _tables As New Dictionary(Of String, TableInfo)(StringComparer.OrdinalIgnoreCase)

    Shared Sub New()
        For Each t In {GetType(TsqlConvert), GetType(TsqlDateStr), GetType(TsqlNewId), GetType(TsqlStuff)}
            SqliteFunction.RegisterFunction(t)
        Next
    End Sub

    Public Sub New(dataFolder As String)
        _folder = dataFolder
        Directory.CreateDirectory(dataFolder)
    End Sub

    ''' <summary>The file of a database (names compare without case); Nothing when there is none.</summary>
    Friend Function DatabaseFile(name As String) As String
        Dim want = name & ".sqlite"
        Dim found = Directory.GetFiles(_folder, "*.sqlite").FirstOrDefault(Function(f) Path.GetFileName(f).Equals(want, StringComparison.OrdinalIgnoreCase))
        If found Is Nothing AndAlso name.Equals("master", StringComparison.OrdinalIgnoreCase) Then
            found = Path.Combine(_folder, "master.sqlite")
            CreateFile(found)
        End If
        Return found
    End Function

    Private Shared Function OpenFile(file As String) As SqliteConnection
        Dim c As New SqliteConnection("Data Source=" & file & ";Version=3;Journal Mode=WAL")
        c.Open()
        Using cmd = c.CreateCommand()
            ' WAL: readers never block the writer, and a writer waits (busy_timeout) for another's transaction.
            cmd.CommandText = "PRAGMA busy_timeout=20000;
                CREATE TABLE IF NOT EXISTS __tsql_tables (tbl TEXT COLLATE NOCASE PRIMARY KEY, pkname TEXT, pkcols TEXT);
                CREATE TABLE IF NOT EXISTS __tsql_columns (tbl TEXT COLLATE NOCASE, ord INTEGER, col TEXT, type TEXT, ident INTEGER);
                CREATE TABLE IF NOT EXISTS __tsql_procs (name TEXT COLLATE NOCASE PRIMARY KEY, params TEXT, body TEXT);"
            cmd.ExecuteNonQuery()
        End Using
        Return c
    End Function

    Private Shared Sub CreateFile(file As String)
        OpenFile(file).Close()
    End Sub

    Public Property Database As String
        Get
            Return _db
        End Get
        Set(value As String)
            Dim file = DatabaseFile(value)
            If file Is Nothing Then
                Throw New SqlEngineException(4060, "Cannot open database """ & value & """ requested by the login. The login failed.") With {.Severity = 11}
            End If
            Close()
            _conn = OpenFile(file)
            _db = Path.GetFileNameWithoutExtension(file)
            _tables.Clear()
        End Set
    End Property

    Public ReadOnly Property InTransaction As Boolean
        Get
            Return _inTran
        End Get
    End Property

    Public Sub BeginTransaction()
        ' A second BEGIN inside an open transaction does nothing here, and one COMMIT ends
        ' everything, whereas SQL Server nests transactions, counts them in @@TRANCOUNT, and
        ' commits only at the outermost COMMIT.
        If _inTran Then Return
        ' BEGIN IMMEDIATE takes the write lock on the whole database file at once. While it is
        ' held, no other connection can write to that database, whereas SQL Server by default
        ' locks only the rows and pages it touches.
        Run("BEGIN IMMEDIATE")
        _inTran = True
    End Sub

    Public Sub Commit()
        ' A COMMIT with no open transaction returns silently here, where SQL Server raises error
        ' 3902.
        If Not _inTran Then Return
        Run("COMMIT")
        _inTran = False
    End Sub

    Public Sub Rollback()
        ' A ROLLBACK with no open transaction returns silently here, where SQL Server raises error
        ' 3903.
        If Not _inTran Then Return
        _inTran = False
        Try
            Run("ROLLBACK")
        Catch ex As SqliteException
            ' SQLite may already have rolled it back after an error.
        End Try
    End Sub

    Public Sub Close()
        If _conn Is Nothing Then Return
        Rollback()
        _conn.Close()
        _conn = Nothing
    End Sub

    Private Sub Run(sql As String)
        Using cmd = _conn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ' ---- statements ----

    Public Function ExecuteBatch(sql As String, params As Dictionary(Of String, Object)) As List(Of StatementResult)
        Dim args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        If params IsNot Nothing Then
            For Each kv In params
                args(If(kv.Key.StartsWith("@"), kv.Key, "@" & kv.Key)) = kv.Value
            Next
        End If
        Dim tr As New Translator(Me, sql, args)
        Dim results As New List(Of StatementResult)
        Do
            Dim st = tr.NextStatement()
            If st Is Nothing Then Exit Do
            Dim r = Execute(st)
            If r IsNot Nothing Then results.Add(r)
        Loop
        Return results
    End Function

    Public Function ExecuteProcedure(name As String, params As Dictionary(Of String, Object)) As List(Of StatementResult)
        Dim bare = Translator.BareName(name)
        Dim row As Object() = Nothing
        Using cmd = _conn.CreateCommand()
            cmd.CommandText = "SELECT name, params, body FROM __tsql_procs WHERE name = @n"
            cmd.Parameters.Add(New SqliteParameter("@n", bare))
            Using r = cmd.ExecuteReader()
                If r.Read() Then row = {r.GetString(0), r.GetString(1), r.GetString(2)}
            End Using
        End Using
        If row Is Nothing Then Throw New SqlEngineException(2812, "Could not find stored procedure '" & name & "'.")
        Dim given As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each kv In params
            given(If(kv.Key.StartsWith("@"), kv.Key, "@" & kv.Key)) = kv.Value
        Next
        Dim args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        For Each decl In CStr(row(1)).Split({ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries)
            Dim parts = decl.Split({" "c}, 2)
            ' Every declared parameter must be supplied, because this stub records neither default
            ' values nor OUTPUT parameters, which SQL Server procedures may declare.
            If Not given.ContainsKey(parts(0)) Then
                Throw New SqlEngineException(201, "Procedure or function '" & CStr(row(0)) & "' expects parameter '" & parts(0) & "', which was not supplied.")
            End If
            Dim t = SqlType.Parse(parts(1))
            Dim v = Conv.ToNet(given(parts(0)), t)
            args(parts(0)) = If(TypeOf v Is DBNull, DBNull.Value, v)
            given.Remove(parts(0))
        Next
        If given.Count > 0 Then
            Throw New SqlEngineException(8145, given.Keys.First() & " is not a parameter for procedure " & CStr(row(0)) & ".")
        End If
        Return ExecuteBatch(CStr(row(2)), args)
    End Function

    Private Function Execute(st As Stmt) As StatementResult
        If st.Done IsNot Nothing Then Return st.Done
        Using cmd = _conn.CreateCommand()
            cmd.CommandText = st.Sql
            For Each kv In st.Binds
                cmd.Parameters.Add(New SqliteParameter(kv.Key, kv.Value))
            Next
            Try
                If st.Cols Is Nothing Then
                    Return New StatementResult With {.RowCount = cmd.ExecuteNonQuery()}
                End If
                Dim res As New StatementResult With {.Columns = New List(Of ColumnInfo)}
                For Each c In st.Cols
                    Dim t = If(c.T, New SqlType("int"))
                    res.Columns.Add(New ColumnInfo With {.Name = c.Name, .Type = t.ColType(),
                                    .Precision = CByte(Math.Min(38, t.Prec)), .Scale = CByte(Math.Min(38, t.Scale))})
                Next
                Using r = cmd.ExecuteReader()
                    While r.Read()
                        Dim vals(st.Cols.Count - 1) As Object
                        For i = 0 To vals.Length - 1
                            vals(i) = Conv.ToNet(r.GetValue(i), st.Cols(i).T)
                        Next
                        res.Rows.Add(vals)
                    End While
                End Using
                res.RowCount = res.Rows.Count
                Return res
            Catch ex As SqliteException
                If _inTran AndAlso Not TransactionOpen() Then _inTran = False
                Throw MapError(ex, st)
            End Try
        End Using
    End Function

    ''' <summary>Whether SQLite still holds the transaction after an error (some errors end it): BEGIN fails inside one.</summary>
    Private Function TransactionOpen() As Boolean
        Try
            Run("BEGIN")
        Catch ex As SqliteException
            Return True
        End Try
        Run("ROLLBACK")
        Return False
    End Function

    Private Function MapError(ex As SqliteException, st As Stmt) As SqlEngineException
        Dim msg = ex.Message.Split({ControlChars.Cr, ControlChars.Lf}, StringSplitOptions.RemoveEmptyEntries).Last()
        Dim fn = TsqlFunction.LastError
        TsqlFunction.LastError = Nothing
        If fn IsNot Nothing AndAlso fn.Message = msg Then Return fn
        Dim m = Regex.Match(msg, "^(UNIQUE|NOT NULL) constraint failed: (\w+)\.(\w+)")
        If m.Success Then
            Dim tbl = GetTable(m.Groups(2).Value)
            Dim tname = If(tbl Is Nothing, m.Groups(2).Value, tbl.Name)
            If m.Groups(1).Value = "NOT NULL" Then
                Return New SqlEngineException(515, "Cannot insert the value NULL into column '" & m.Groups(3).Value & "', table '" & _db & ".dbo." & tname &
                                              "'; column does not allow nulls. " & If(st.Sql.StartsWith("UPDATE"), "UPDATE", "INSERT") & " fails.")
            End If
            Dim isPk = tbl IsNot Nothing AndAlso tbl.PkCols.Any(Function(c) c.Equals(m.Groups(3).Value, StringComparison.OrdinalIgnoreCase))
            ' A unique-key violation always names its constraint UQ_ plus the table name, whatever
            ' name the constraint was declared with, where SQL Server reports the declared or
            ' generated constraint name.
            Return New SqlEngineException(2627, "Violation of " & If(isPk, "PRIMARY KEY constraint '" & tbl.PkName, "UNIQUE KEY constraint 'UQ_" & tname) &
                                          "'. Cannot insert duplicate key in object 'dbo." & tname & "'. The duplicate key value is (" & st.KeyValue & ").")
        End If
        ' Any other SQLite error comes out as number 50000 with SQLite's own message, where SQL
        ' Server raises its specific error number and text.
        Return New SqlEngineException(50000, msg)
    End Function

    ' ---- catalog ----

    Friend Function GetTable(name As String) As TableInfo
        Dim t As TableInfo = Nothing
        If _tables.TryGetValue(name, t) Then Return t
        Using cmd = _conn.CreateCommand()
            cmd.CommandText = "SELECT tbl, pkname, pkcols FROM __tsql_tables WHERE tbl = @n"
            cmd.Parameters.Add(New SqliteParameter("@n", name))
            Using r = cmd.ExecuteReader()
                If Not r.Read() Then Return Nothing
                t = New TableInfo With {.Name = r.GetString(0), .PkName = r.GetString(1)}
                t.PkCols.AddRange(r.GetString(2).Split({","c}, StringSplitOptions.RemoveEmptyEntries))
            End Using
            cmd.CommandText = "SELECT col, type, ident FROM __tsql_columns WHERE tbl = @n ORDER BY ord"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    t.Cols.Add(New ColumnDef With {.Name = r.GetString(0), .T = SqlType.Parse(r.GetString(1)), .Ident = r.GetInt64(2) <> 0})
                End While
            End Using
        End Using
        _tables(name) = t
        Return t
    End Function

    Friend Sub CreateTable(t As TableInfo, ddl As String)
        Using cmd = _conn.CreateCommand()
            cmd.CommandText = "SAVEPOINT ct; " & ddl & "; INSERT INTO __tsql_tables VALUES (@t, @pk, @pkcols);"
            cmd.Parameters.Add(New SqliteParameter("@t", t.Name))
            cmd.Parameters.Add(New SqliteParameter("@pk", t.PkName))
            cmd.Parameters.Add(New SqliteParameter("@pkcols", String.Join(",", t.PkCols)))
            For i = 0 To t.Cols.Count - 1
                cmd.CommandText &= "INSERT INTO __tsql_columns VALUES (@t, " & i & ", @c" & i & ", @y" & i & ", " & If(t.Cols(i).Ident, 1, 0) & ");"
                cmd.Parameters.Add(New SqliteParameter("@c" & i, t.Cols(i).Name))
                cmd.Parameters.Add(New SqliteParameter("@y" & i, t.Cols(i).T.Spec()))
            Next
            cmd.CommandText &= "RELEASE ct;"
            Try
                cmd.ExecuteNonQuery()
            Catch ex As SqliteException
                Run("ROLLBACK TO ct; RELEASE ct")
                Throw MapError(ex, New Stmt())
            End Try
        End Using
        _tables(t.Name) = t
    End Sub

    Friend Function ProcExists(name As String) As Boolean
        Using cmd = _conn.CreateCommand()
            cmd.CommandText = "SELECT count(*) FROM __tsql_procs WHERE name = @n"
            cmd.Parameters.Add(New SqliteParameter("@n", name))
            Return CLng(cmd.ExecuteScalar()) > 0
        End Using
    End Function

    Friend Sub CreateProc(name As String, params As String, body As String)
        Using cmd = _conn.CreateCommand()
            cmd.CommandText = "INSERT INTO __tsql_procs VALUES (@n, @p, @b)"
            cmd.Parameters.Add(New SqliteParameter("@n", name))
            cmd.Parameters.Add(New SqliteParameter("@p", params))
            cmd.Parameters.Add(New SqliteParameter("@b", body))
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Friend Sub CreateDatabase(name As String)
        If DatabaseFile(name) IsNot Nothing Then
            Throw New SqlEngineException(1801, "Database '" & name & "' already exists. Choose a different database name.")
        End If
        If name = "" OrElse name.IndexOfAny(Path.GetInvalidFileNameChars()) >= 0 Then
            Throw New SqlEngineException(5105, "A file activation error occurred. The physical file name '" & name & ".mdf' may be incorrect.")
        End If
        CreateFile(Path.Combine(_folder, name & ".sqlite"))
    End Sub

    ''' <summary>BACKUP DATABASE: a copy of the database's file (its committed state) at the path; backslashes read as slashes.</summary>
    Friend Sub Backup(name As String, target As String)
        Dim file = DatabaseFile(name)
        If file Is Nothing Then Throw New SqlEngineException(911, "Database '" & name & "' does not exist. Make sure that the name is entered correctly.")
        Dim dest = target.Replace("\", "/")
        Dim tmp = dest & ".tmp"
        Try
            If IO.File.Exists(tmp) Then IO.File.Delete(tmp)
            Using c = OpenFile(file), cmd = c.CreateCommand()
                cmd.CommandText = "VACUUM INTO @f"
                cmd.Parameters.Add(New SqliteParameter("@f", tmp))
                cmd.ExecuteNonQuery()
            End Using
            ' An existing file at the target is replaced, whereas SQL Server's BACKUP by default
            ' appends a new backup set to existing media. The file written is a SQLite database,
            ' not SQL Server backup media.
            If IO.File.Exists(dest) Then IO.File.Delete(dest)
            IO.File.Move(tmp, dest)
        Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
            ' Every failure here is reported as operating system error 3 (path not found),
            ' whatever the actual cause was.
            Throw New SqlEngineException(3201, "Cannot open backup device '" & target & "'. Operating system error 3(The system cannot find the path specified.).")
        End Try
    End Sub
End Class
