' Stand-in for Microsoft SQL Server, written for this project: the T-SQL translator. A tokenizer and a
' small recursive-descent parser read the T-SQL the program sends (statements one after another, with
' or without ';') and write each statement as SQLite SQL, typing every expression on the way: column
' types come from the catalog, so '+' becomes '||' between strings, date strings compared with date
' columns are converted, values written to a column take its type, and result columns get SQL Server's
' names (catalog name, alias, or empty for an unnamed expression) and types.

Friend Enum TK : Ident : QIdent : Str : Num : Param : Op : EOF : End Enum

Friend Class Token
    Public Kind As TK
    Public Text As String
    Public Pos As Integer
    Public N As Boolean
    Public Function IsWord(w As String) As Boolean
        Return Kind = TK.Ident AndAlso Text.Equals(w, StringComparison.OrdinalIgnoreCase)
    End Function
    Public Function IsOp(o As String) As Boolean
        Return Kind = TK.Op AndAlso Text = o
    End Function
End Class

Friend Class OutCol
    Public Name As String
    Public T As SqlType
    Public RefKey As String
End Class

''' <summary>One translated statement: SQLite text with its bound values and result columns, or a
''' result already produced (DDL, CREATE DATABASE, BACKUP).</summary>
Friend Class Stmt
    Public Sql As String = ""
    Public Binds As New Dictionary(Of String, Object)
    Public Cols As List(Of OutCol)
    Public Done As StatementResult
    Public KeyValue As String = ""
End Class

''' <summary>A translated expression: its SQLite text, T-SQL type, result column name, and its value
''' when it is a literal or parameter.</summary>
Friend Class Ex
    Public Sql As String
    Public T As SqlType
    Public Name As String = ""
    Public RefKey As String
    Public HasValue As Boolean
    Public Value As Object
    Public Sub New(sql As String, t As SqlType)
        Me.Sql = sql
        Me.T = t
    End Sub
End Class

Friend Class Source
    Public [Alias] As String
    Public Table As TableInfo
End Class

Friend Class Scope
    Public Parent As Scope
    Public Sources As New List(Of Source)
End Class

Friend Class Core
    Public Sql As String
    Public Cols As New List(Of OutCol)
    Public Scope As Scope
    Public Top As String
End Class

Friend Class Translator
    Private ReadOnly _s As Session
    Private ReadOnly _src As String
    Private ReadOnly _args As Dictionary(Of String, Object)
    Private ReadOnly _t As List(Of Token)
    Private _p As Integer
    Private _st As Stmt
    Private _n As Integer

    Private Shared ReadOnly Starts As New HashSet(Of String)(
        {"SELECT", "INSERT", "UPDATE", "DELETE", "CREATE", "BACKUP", "BEGIN", "END"}, StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly ListEnds As New HashSet(Of String)(
        Starts.Concat({"FROM", "WHERE", "GROUP", "ORDER", "HAVING", "UNION", "FOR"}), StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly Reserved As New HashSet(Of String)(
        ListEnds.Concat({"AS", "ON", "JOIN", "INNER", "LEFT", "RIGHT", "FULL", "OUTER", "CROSS", "AND", "OR", "NOT", "IS", "NULL", "LIKE",
                         "BETWEEN", "IN", "EXISTS", "ASC", "DESC", "VALUES", "INTO", "SET", "DISTINCT", "TOP", "ALL", "BY", "WITH"}),
        StringComparer.OrdinalIgnoreCase)
    Private Shared ReadOnly Compares As String() = {"=", "<>", "!=", "<", ">", "<=", ">=", "!<", "!>"}

    Public Sub New(session As Session, sql As String, args As Dictionary(Of String, Object))
        _s = session
        _src = sql
        _args = args
        _t = Lex(sql)
    End Sub

    ' ---- tokens ----

    Private Shared Function Lex(s As String) As List(Of Token)
        Dim r As New List(Of Token)
        Dim i = 0
        While i < s.Length
            Dim c = s(i)
            Dim nx = If(i + 1 < s.Length, s(i + 1), ControlChars.NullChar)
            If Char.IsWhiteSpace(c) Then
                i += 1
                Continue While
            End If
            If c = "-"c AndAlso nx = "-"c Then
                While i < s.Length AndAlso s(i) <> ControlChars.Lf : i += 1 : End While
                Continue While
            End If
            If c = "/"c AndAlso nx = "*"c Then
                Dim e = s.IndexOf("*/", i + 2, StringComparison.Ordinal)
                i = If(e < 0, s.Length, e + 2)
                Continue While
            End If
            Dim tok As New Token With {.Pos = i}
            Dim j = i + 1
            If c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso nx = "'"c) OrElse c = "["c OrElse c = """"c Then
                If c <> "'"c AndAlso c <> "["c AndAlso c <> """"c Then tok.N = True : i += 1
                Dim close = If(s(i) = "["c, "]"c, s(i))
                tok.Kind = If(s(i) = "'"c, TK.Str, TK.QIdent)
                Dim sb As New StringBuilder
                j = i + 1
                Do
                    If j >= s.Length Then Throw New SqlEngineException(105, "Unclosed quotation mark after the character string '" & sb.ToString() & "'.")
                    If s(j) = close Then
                        If j + 1 < s.Length AndAlso s(j + 1) = close Then
                            sb.Append(close)
                            j += 2
                            Continue Do
                        End If
                        j += 1
                        Exit Do
                    End If
                    sb.Append(s(j))
                    j += 1
                Loop
                tok.Text = sb.ToString()
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(nx)) Then
                j = i
                While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c) : j += 1 : End While
                If j + 1 < s.Length AndAlso (s(j) = "e"c OrElse s(j) = "E"c) AndAlso (Char.IsDigit(s(j + 1)) OrElse "+-".Contains(s(j + 1))) Then
                    j += 2
                    While j < s.Length AndAlso Char.IsDigit(s(j)) : j += 1 : End While
                End If
                tok.Kind = TK.Num
                tok.Text = s.Substring(i, j - i)
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c OrElse c = "@"c Then
                While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse "_@#$".Contains(s(j))) : j += 1 : End While
                tok.Kind = If(c = "@"c, TK.Param, TK.Ident)
                tok.Text = s.Substring(i, j - i)
            Else
                Dim two = If(nx = ControlChars.NullChar, "", s.Substring(i, 2))
                If Array.IndexOf({"<>", "!=", "<=", ">=", "!<", "!>"}, two) >= 0 Then
                    j = i + 2
                    tok.Text = two
                ElseIf "(),.;=<>+-*/%&|^~".IndexOf(c) >= 0 Then
                    tok.Text = c
                Else
                    Throw New SqlEngineException(102, "Incorrect syntax near '" & c & "'.")
                End If
                tok.Kind = TK.Op
            End If
            r.Add(tok)
            i = j
        End While
        r.Add(New Token With {.Kind = TK.EOF, .Text = "", .Pos = s.Length})
        Return r
    End Function

    ''' <summary>"[dbo].[name]" -> "name".</summary>
    Public Shared Function BareName(name As String) As String
        Return Lex(name).Last(Function(x) x.Kind = TK.Ident OrElse x.Kind = TK.QIdent).Text
    End Function

    Private ReadOnly Property Cur As Token
        Get
            Return _t(_p)
        End Get
    End Property

    Private Function Peek(k As Integer) As Token
        Return _t(Math.Min(_p + k, _t.Count - 1))
    End Function

    Private Function Accept(word As String) As Boolean
        If Not Cur.IsWord(word) Then Return False
        _p += 1
        Return True
    End Function

    Private Function AcceptOp(op As String) As Boolean
        If Not Cur.IsOp(op) Then Return False
        _p += 1
        Return True
    End Function

    Private Sub Expect(word As String)
        If Not Accept(word) Then Throw SyntaxError()
    End Sub

    Private Sub ExpectOp(op As String)
        If Not AcceptOp(op) Then Throw SyntaxError()
    End Sub

    Private Function SyntaxError() As SqlEngineException
        Dim t = If(Cur.Kind = TK.EOF AndAlso _p > 0, _t(_p - 1), Cur)
        Return New SqlEngineException(102, "Incorrect syntax near '" & t.Text & "'.")
    End Function

    Private Function IsName(t As Token) As Boolean
        Return t.Kind = TK.QIdent OrElse t.Kind = TK.Ident
    End Function

    Private Function TakeName() As String
        If Not IsName(Cur) Then Throw SyntaxError()
        _p += 1
        Return _t(_p - 1).Text
    End Function

    ''' <summary>a.b.c -> {a, b, c}</summary>
    Private Function ParseName() As List(Of String)
        Dim parts As New List(Of String) From {TakeName()}
        While Cur.IsOp(".") AndAlso IsName(Peek(1))
            _p += 1
            parts.Add(TakeName())
        End While
        Return parts
    End Function

    Private Shared Function Q(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    Private Shared Function Lit(s As String) As String
        Return "'" & s.Replace("'", "''") & "'"
    End Function

    Private Function Bind(v As Object) As String
        If v Is Nothing OrElse TypeOf v Is DBNull Then Return "NULL"
        _n += 1
        _st.Binds("@__v" & _n) = v
        Return "@__v" & _n
    End Function

    ' ---- statements ----

    Public Function NextStatement() As Stmt
        Dim first = (_st Is Nothing)
        Do
            If Cur.IsOp(";") OrElse Cur.IsWord("END") OrElse
               (Cur.IsWord("BEGIN") AndAlso Not Peek(1).IsWord("TRAN") AndAlso Not Peek(1).IsWord("TRANSACTION")) Then
                _p += 1
            Else
                Exit Do
            End If
        Loop
        If Cur.Kind = TK.EOF Then Return Nothing
        _st = New Stmt()
        _n = 0
        If Cur.IsWord("SELECT") Then
            Dim q = ParseQuery(Nothing, True)
            _st.Sql = q.Sql
            _st.Cols = q.Cols
        ElseIf Cur.IsWord("INSERT") Then
            ParseInsert()
        ElseIf Cur.IsWord("UPDATE") Then
            ParseUpdate()
        ElseIf Cur.IsWord("DELETE") Then
            ParseDelete()
        ElseIf Accept("CREATE") Then
            If Accept("TABLE") Then
                ParseCreateTable()
            ElseIf Accept("PROCEDURE") OrElse Accept("PROC") Then
                If Not first Then Throw New SqlEngineException(111, "'CREATE/ALTER PROCEDURE' must be the first statement in a query batch.")
                ParseCreateProc()
            ElseIf Accept("DATABASE") Then
                _s.CreateDatabase(TakeName())
                _st.Done = New StatementResult()
            Else
                Throw SyntaxError()
            End If
        ElseIf Accept("BACKUP") Then
            ParseBackup()
        Else
            ' Any other statement, such as DECLARE, SET, IF, EXEC or BEGIN TRANSACTION, is error
            ' 102 here, although SQL Server accepts all of these in a batch. BEGIN and END around
            ' statements are only skipped.
            Throw SyntaxError()
        End If
        If Not (Cur.Kind = TK.EOF OrElse Cur.IsOp(";") OrElse (Cur.Kind = TK.Ident AndAlso Starts.Contains(Cur.Text))) Then Throw SyntaxError()
        Return _st
    End Function

    Private Function GetTable(parts As List(Of String)) As TableInfo
        ' Only the last part of the name is looked up, and only in the current database, so
        ' database and schema qualifiers are ignored, unlike SQL Server, which resolves them.
        Dim t = _s.GetTable(parts.Last())
        If t Is Nothing Then Throw New SqlEngineException(208, "Invalid object name '" & String.Join(".", parts) & "'.")
        Return t
    End Function

    Private Function Column(t As TableInfo, name As String) As ColumnDef
        Dim c = t.Find(name)
        If c Is Nothing Then Throw New SqlEngineException(207, "Invalid column name '" & name & "'.")
        Return c
    End Function

    Private Sub ParseInsert()
        _p += 1
        Accept("INTO")
        Dim tbl = GetTable(ParseName())
        Dim cols As List(Of ColumnDef)
        Dim hasList = Cur.IsOp("(")
        If hasList Then
            _p += 1
            cols = New List(Of ColumnDef)
            Do
                Dim c = Column(tbl, ParseName().Last())
                If c.Ident Then Throw New SqlEngineException(544, "Cannot insert explicit value for identity column in table '" & tbl.Name & "' when IDENTITY_INSERT is set to OFF.")
                cols.Add(c)
            Loop While AcceptOp(",")
            ExpectOp(")")
        Else
            cols = tbl.Cols.Where(Function(c) Not c.Ident).ToList()
        End If
        ' Only VALUES rows are accepted here, so INSERT ... SELECT and INSERT ... EXEC, which SQL
        ' Server supports, are syntax errors. No limit of 1000 rows per VALUES list is enforced,
        ' unlike SQL Server's error 10738.
        Expect("VALUES")
        Dim rows As New List(Of String)
        Do
            ExpectOp("(")
            Dim vals As New List(Of Ex)
            Do
                vals.Add(ParseExpr(New Scope()))
            Loop While AcceptOp(",")
            ExpectOp(")")
            If vals.Count <> cols.Count Then
                If Not hasList Then Throw New SqlEngineException(213, "Column name or number of supplied values does not match table definition.")
                If vals.Count < cols.Count Then Throw New SqlEngineException(109, "There are more columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.")
                Throw New SqlEngineException(110, "There are fewer columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.")
            End If
            Dim out As New List(Of String)
            For i = 0 To cols.Count - 1
                out.Add(WriteValue(vals(i), cols(i).T))
                ' Only the first row's key values are kept, so a duplicate-key error names that
                ' row's key even when a later row collided, where SQL Server reports the value
                ' that actually collided.
                If rows.Count = 0 AndAlso vals(i).HasValue AndAlso tbl.PkCols.Contains(cols(i).Name, StringComparer.OrdinalIgnoreCase) Then
                    _st.KeyValue &= If(_st.KeyValue = "", "", ", ") & Conv.ToNet(vals(i).Value, cols(i).T).ToString()
                End If
            Next
            rows.Add("(" & String.Join(", ", out) & ")")
        Loop While AcceptOp(",")
        _st.Sql = "INSERT INTO " & Q(tbl.Name) & " (" & String.Join(", ", cols.Select(Function(c) Q(c.Name))) & ") VALUES " & String.Join(", ", rows)
    End Sub

    Private Sub ParseUpdate()
        _p += 1
        Dim tbl = GetTable(ParseName())
        Expect("SET")
        Dim sc As New Scope()
        sc.Sources.Add(New Source With {.Alias = tbl.Name, .Table = tbl})
        Dim sets As New List(Of String)
        Do
            Dim c = Column(tbl, ParseName().Last())
            ExpectOp("=")
            sets.Add(Q(c.Name) & " = " & WriteValue(ParseExpr(sc), c.T))
        Loop While AcceptOp(",")
        _st.Sql = "UPDATE " & Q(tbl.Name) & " SET " & String.Join(", ", sets) & If(Accept("WHERE"), " WHERE " & ParseExpr(sc).Sql, "")
    End Sub

    Private Sub ParseDelete()
        _p += 1
        Accept("FROM")
        Dim tbl = GetTable(ParseName())
        Dim sc As New Scope()
        sc.Sources.Add(New Source With {.Alias = tbl.Name, .Table = tbl})
        _st.Sql = "DELETE FROM " & Q(tbl.Name) & If(Accept("WHERE"), " WHERE " & ParseExpr(sc).Sql, "")
    End Sub

    ''' <summary>A value written into a column of type t: converted now when known, else by tsql_cv.</summary>
    Private Function WriteValue(e As Ex, t As SqlType) As String
        If e.HasValue Then Return Bind(Conv.ToStore(e.Value, t))
        If e.T IsNot Nothing AndAlso (e.T.Name = t.Name OrElse (e.T.IsString AndAlso t.IsString)) Then Return e.Sql
        Return "tsql_cv(" & e.Sql & ", '" & t.Spec() & "')"
    End Function

    Private Sub ParseCreateTable()
        Dim name = ParseName().Last()
        If _s.GetTable(name) IsNot Nothing OrElse _s.ProcExists(name) Then Throw New SqlEngineException(2714, "There is already an object named '" & name & "' in the database.")
        Dim t As New TableInfo With {.Name = name}
        Dim cons As New List(Of String)
        Dim extras As New List(Of String)
        Dim pkName As String = Nothing
        ExpectOp("(")
        Do
            Dim cname As String = Nothing
            If Accept("CONSTRAINT") Then cname = TakeName()
            If Cur.IsWord("PRIMARY") OrElse Cur.IsWord("UNIQUE") Then
                Dim isPk = Accept("PRIMARY")
                If isPk Then Expect("KEY") Else _p += 1
                If Not Accept("CLUSTERED") Then Accept("NONCLUSTERED")
                ExpectOp("(")
                Dim keys As New List(Of String)
                Do
                    keys.Add(Column(t, TakeName()).Name)
                    If Not Accept("ASC") Then Accept("DESC")
                Loop While AcceptOp(",")
                ExpectOp(")")
                SkipOptions()
                If isPk Then
                    t.PkCols = keys
                    pkName = cname
                Else
                    cons.Add("UNIQUE (" & String.Join(", ", keys.Select(AddressOf Q)) & ")")
                End If
                Continue Do
            End If
            Dim c As New ColumnDef With {.Name = TakeName()}
            c.T = ParseTypeSpec()
            Dim extra As New StringBuilder
            Do
                If Accept("IDENTITY") Then
                    c.Ident = True
                    If AcceptOp("(") Then
                        ' The seed and increment are skipped, and values come from SQLite's
                        ' AUTOINCREMENT starting at 1 and stepping by 1, whereas SQL Server
                        ' honours IDENTITY(seed, increment).
                        While Not AcceptOp(")") : _p += 1 : End While
                    End If
                ElseIf Accept("NOT") Then
                    Expect("NULL")
                    extra.Append(" NOT NULL")
                ElseIf Accept("NULL") Then
                ElseIf Accept("CONSTRAINT") Then
                    cname = TakeName()
                ElseIf Accept("PRIMARY") Then
                    Expect("KEY")
                    If Not Accept("CLUSTERED") Then Accept("NONCLUSTERED")
                    t.PkCols = New List(Of String) From {c.Name}
                    pkName = cname
                ElseIf Accept("UNIQUE") Then
                    extra.Append(" UNIQUE")
                ElseIf Accept("DEFAULT") Then
                    Dim e = ParseUnary(New Scope())
                    extra.Append(" DEFAULT ")
                    If Not e.HasValue Then
                        extra.Append("(" & e.Sql & ")")
                    Else
                        Dim v = Conv.ToStore(e.Value, c.T)
                        extra.Append(If(TypeOf v Is String, Lit(CStr(v)), If(TypeOf v Is DBNull, "NULL", Convert.ToString(v, Conv.Inv))))
                    End If
                ElseIf Accept("COLLATE") Then
                    TakeName()
                Else
                    Exit Do
                End If
            Loop
            t.Cols.Add(c)
            ' Every string column gets SQLite's NOCASE collation, and any COLLATE clause is read
            ' and ignored. NOCASE folds only ASCII letters, so non-ASCII letters still compare by
            ' case, unlike SQL Server's case-insensitive collations.
            extras.Add(extra.ToString() & If(c.T.IsString, " COLLATE NOCASE", ""))
        Loop While AcceptOp(",")
        ExpectOp(")")
        SkipOptions()
        ' An identity column is SQLite's autoincrementing rowid, so it must be the key (or no key is declared).
        Dim ident = t.Cols.FirstOrDefault(Function(c) c.Ident)
        ' When a different column is the key, the identity column becomes a plain INTEGER column.
        ' An INSERT then leaves it without a generated value (NULL, or a NOT NULL failure),
        ' whereas SQL Server still generates identity values there.
        Dim identKey = ident IsNot Nothing AndAlso (t.PkCols.Count = 0 OrElse (t.PkCols.Count = 1 AndAlso t.PkCols(0).Equals(ident.Name, StringComparison.OrdinalIgnoreCase)))
        Dim defs As New List(Of String)
        For i = 0 To t.Cols.Count - 1
            Dim c = t.Cols(i)
            defs.Add(Q(c.Name) & " " & If(identKey AndAlso c Is ident, "INTEGER PRIMARY KEY AUTOINCREMENT", If(c.T.IsInteger, "INTEGER", If(c.T.IsNumber, "REAL", "TEXT"))) & extras(i))
        Next
        If Not identKey AndAlso t.PkCols.Count > 0 Then defs.Add("PRIMARY KEY (" & String.Join(", ", t.PkCols.Select(AddressOf Q)) & ")")
        defs.AddRange(cons)
        t.PkName = If(pkName, "PK__" & name)
        _s.CreateTable(t, "CREATE TABLE " & Q(name) & " (" & String.Join(", ", defs) & ")")
        _st.Done = New StatementResult()
    End Sub

    ''' <summary>WITH (...), ON [PRIMARY], TEXTIMAGE_ON [PRIMARY] after a constraint or table: storage options.</summary>
    Private Sub SkipOptions()
        If Cur.IsWord("WITH") AndAlso Peek(1).IsOp("(") Then
            _p += 2
            While Not AcceptOp(")") AndAlso Cur.Kind <> TK.EOF : _p += 1 : End While
        End If
        While Cur.IsWord("ON") OrElse Cur.IsWord("TEXTIMAGE_ON")
            _p += 2
        End While
    End Sub

    Private Function ParseTypeSpec() As SqlType
        Dim spec = TakeName()
        If AcceptOp("(") Then
            spec &= "(" & Cur.Text
            _p += 1
            If AcceptOp(",") Then
                spec &= "," & Cur.Text
                _p += 1
            End If
            ExpectOp(")")
            spec &= ")"
        End If
        Return SqlType.Parse(spec)
    End Function

    Private Sub ParseCreateProc()
        Dim name = ParseName().Last()
        If _s.ProcExists(name) OrElse _s.GetTable(name) IsNot Nothing Then Throw New SqlEngineException(2714, "There is already an object named '" & name & "' in the database.")
        Dim paren = AcceptOp("(")
        Dim decl As New List(Of String)
        While Cur.Kind = TK.Param
            Dim pn = Cur.Text
            _p += 1
            Accept("AS")
            decl.Add(pn & " " & ParseTypeSpec().Spec())
            ' A parameter default (= value) or an OUTPUT marker, both allowed by SQL Server, ends
            ' this loop and makes the next check fail with error 102.
            If Not AcceptOp(",") Then Exit While
        End While
        If paren Then ExpectOp(")")
        Expect("AS")
        _s.CreateProc(name, String.Join(vbLf, decl), _src.Substring(Cur.Pos))
        _p = _t.Count - 1
        _st.Done = New StatementResult()
    End Sub

    Private Sub ParseBackup()
        Expect("DATABASE")
        Dim db = NameOrValue()
        Expect("TO")
        Expect("DISK")
        ExpectOp("=")
        Dim target = NameOrValue()
        If Accept("WITH") Then
            While Not (Cur.Kind = TK.EOF OrElse Cur.IsOp(";") OrElse (Cur.Kind = TK.Ident AndAlso Starts.Contains(Cur.Text)))
                _p += 1
            End While
        End If
        _s.Backup(db, target)
        _st.Done = New StatementResult()
    End Sub

    Private Function NameOrValue() As String
        If Cur.Kind = TK.Param Then
            _p += 1
            Return Convert.ToString(ParamEx(_t(_p - 1).Text).Value, Conv.Inv)
        End If
        If Cur.Kind = TK.Str Then
            _p += 1
            Return _t(_p - 1).Text
        End If
        Return TakeName()
    End Function

    ' ---- queries ----

    Private Function ParseQuery(parent As Scope, outer As Boolean) As Core
        Dim cores As New List(Of Core) From {ParseCore(parent, outer)}
        Dim sql As New StringBuilder(cores(0).Sql)
        While Accept("UNION")
            Dim op = If(Accept("ALL"), " UNION ALL ", " UNION ")
            Dim c = ParseCore(parent, outer)
            If c.Cols.Count <> cores(0).Cols.Count Then
                Throw New SqlEngineException(205, "All queries combined using a UNION, INTERSECT or EXCEPT operator must have an equal number of expressions in their target lists.")
            End If
            cores.Add(c)
            sql.Append(op).Append(c.Sql)
        End While
        Dim cols = cores(0).Cols.Select(Function(c) New OutCol With {.Name = c.Name, .T = c.T, .RefKey = c.RefKey}).ToList()
        For Each c In cores.Skip(1)
            For i = 0 To cols.Count - 1
                cols(i).T = SqlType.Higher(cols(i).T, c.Cols(i).T)
            Next
        Next
        If Accept("ORDER") Then
            Expect("BY")
            Dim items As New List(Of String)
            Do
                Dim term As String
                Dim pos = OutputPosition(cols)
                If pos > 0 Then
                    term = pos.ToString(Conv.Inv)
                ElseIf cores.Count > 1 Then
                    Throw New SqlEngineException(104, "ORDER BY items must appear in the select list if the statement contains a UNION, INTERSECT or EXCEPT operator.")
                Else
                    term = ParseExpr(cores(0).Scope).Sql
                End If
                If Accept("DESC") Then term &= " DESC" Else Accept("ASC")
                items.Add(term)
            Loop While AcceptOp(",")
            sql.Append(" ORDER BY ").Append(String.Join(", ", items))
        End If
        If cores(0).Top IsNot Nothing Then sql.Append(" LIMIT ").Append(cores(0).Top)
        Return New Core With {.Sql = sql.ToString(), .Cols = cols}
    End Function

    ''' <summary>An ORDER BY term naming an output column (its name, number, or alias.column): its 1-based
    ''' position, the tokens taken; 0 otherwise.</summary>
    Private Function OutputPosition(cols As List(Of OutCol)) As Integer
        Dim isEnd = Function(t As Token) t.Kind = TK.EOF OrElse t.IsOp(",") OrElse t.IsOp(";") OrElse t.IsOp(")") OrElse
                                         (t.Kind = TK.Ident AndAlso (Starts.Contains(t.Text) OrElse t.IsWord("ASC") OrElse t.IsWord("DESC")))
        Dim found = -1
        Dim taken = 1
        If Cur.Kind = TK.Num AndAlso isEnd(Peek(1)) Then
            found = Integer.Parse(Cur.Text, Conv.Inv) - 1
        ElseIf IsName(Cur) AndAlso isEnd(Peek(1)) Then
            found = cols.FindIndex(Function(c) Cur.Text.Equals(c.Name, StringComparison.OrdinalIgnoreCase))
        ElseIf IsName(Cur) AndAlso Peek(1).IsOp(".") AndAlso IsName(Peek(2)) AndAlso isEnd(Peek(3)) Then
            Dim key = (Cur.Text & "." & Peek(2).Text).ToLowerInvariant()
            found = cols.FindIndex(Function(c) c.RefKey = key)
            taken = 3
        End If
        If found < 0 OrElse found >= cols.Count Then Return 0
        _p += taken
        Return found + 1
    End Function

    Private Function ParseCore(parent As Scope, outer As Boolean) As Core
        Expect("SELECT")
        Dim core As New Core With {.Scope = New Scope With {.Parent = parent}}
        Dim distinct = Accept("DISTINCT")
        If Not distinct Then Accept("ALL")
        If Accept("TOP") Then
            Dim paren = AcceptOp("(")
            ' TOP takes only a number literal here, so TOP (@n), TOP (expression), PERCENT and
            ' WITH TIES, all accepted by SQL Server, are not supported.
            If Cur.Kind <> TK.Num Then Throw SyntaxError()
            core.Top = Cur.Text
            _p += 1
            If paren Then ExpectOp(")")
        End If
        ' The select list is read after FROM, whose tables it names.
        Dim listStart = _p
        Dim depth = 0
        Do
            Dim t = Cur
            If t.Kind = TK.EOF Then Exit Do
            If t.IsOp("(") Then
                depth += 1
            ElseIf t.IsOp(")") Then
                If depth = 0 Then Exit Do
                depth -= 1
            ElseIf depth = 0 AndAlso (t.IsOp(";") OrElse (t.Kind = TK.Ident AndAlso ListEnds.Contains(t.Text))) Then
                Exit Do
            End If
            _p += 1
        Loop
        Dim listEnd = _p
        Dim from = ""
        If Accept("FROM") Then from = " FROM " & ParseFrom(core.Scope)
        Dim afterFrom = _p
        _p = listStart
        Dim items = ParseSelectList(core, outer)
        If _p <> listEnd Then Throw SyntaxError()
        _p = afterFrom
        Dim where = If(Accept("WHERE"), " WHERE " & ParseExpr(core.Scope).Sql, "")
        Dim group = ""
        If Accept("GROUP") Then
            Expect("BY")
            Dim g As New List(Of String)
            Do
                g.Add(ParseExpr(core.Scope).Sql)
            Loop While AcceptOp(",")
            group = " GROUP BY " & String.Join(", ", g)
        End If
        Dim having = If(Accept("HAVING"), " HAVING " & ParseExpr(core.Scope).Sql, "")
        If Accept("FOR") Then
            ' FOR XML PATH('') of one unnamed column: the values concatenated, XML-escaped.
            Expect("XML")
            Expect("PATH")
            ExpectOp("(")
            ' The element name is read and ignored, so PATH('row') concatenates bare values just
            ' as PATH('') does, where SQL Server wraps each row's value in row elements.
            If Cur.Kind = TK.Str Then _p += 1
            ExpectOp(")")
            If items.Count <> 1 Then Throw SyntaxError()
            items(0) = "group_concat(replace(replace(replace(CAST(" & items(0) & " AS TEXT), '&', '&amp;'), '<', '&lt;'), '>', '&gt;'), '')"
            core.Cols(0) = New OutCol With {.Name = "", .T = New SqlType("nvarchar")}
        End If
        core.Sql = "SELECT " & If(distinct, "DISTINCT ", "") & String.Join(", ", items) & from & where & group & having
        Return core
    End Function

    Private Function ParseSelectList(core As Core, outer As Boolean) As List(Of String)
        Dim items As New List(Of String)
        Do
            Dim star As List(Of Source) = Nothing
            If AcceptOp("*") Then
                star = core.Scope.Sources
                If star.Count = 0 Then Throw New SqlEngineException(263, "Must specify table to select from.")
            ElseIf IsName(Cur) AndAlso Peek(1).IsOp(".") AndAlso Peek(2).IsOp("*") Then
                Dim qual = Cur.Text
                star = core.Scope.Sources.Where(Function(s) s.Alias.Equals(qual, StringComparison.OrdinalIgnoreCase)).ToList()
                If star.Count = 0 Then Throw New SqlEngineException(4104, "The multi-part identifier """ & qual & """ could not be bound.")
                _p += 3
            End If
            If star IsNot Nothing Then
                For Each s In star
                    For Each c In s.Table.Cols
                        items.Add(If(outer, "+", "") & Q(s.Alias) & "." & Q(c.Name))
                        core.Cols.Add(New OutCol With {.Name = c.Name, .T = c.T, .RefKey = (s.Alias & "." & c.Name).ToLowerInvariant()})
                    Next
                Next
                Continue Do
            End If
            Dim e = ParseExpr(core.Scope)
            Dim name = e.Name
            If Accept("AS") Then
                If Not IsName(Cur) AndAlso Cur.Kind <> TK.Str Then Throw SyntaxError()
                name = Cur.Text
                _p += 1
            ElseIf Cur.Kind = TK.QIdent OrElse Cur.Kind = TK.Str OrElse (Cur.Kind = TK.Ident AndAlso Not Reserved.Contains(Cur.Text)) Then
                name = Cur.Text
                _p += 1
            End If
            items.Add(If(Not outer, e.Sql, If(e.RefKey IsNot Nothing, "+" & e.Sql, "+(" & e.Sql & ")")))
            core.Cols.Add(New OutCol With {.Name = name, .T = e.T, .RefKey = e.RefKey})
        Loop While AcceptOp(",")
        Return items
    End Function

    Private Function ParseFrom(sc As Scope) As String
        Dim sql As New StringBuilder(ParseTableRef(sc))
        Do
            If AcceptOp(",") Then
                sql.Append(", ").Append(ParseTableRef(sc))
                Continue Do
            End If
            Dim kind = ""
            If Accept("INNER") Then
            ElseIf Accept("LEFT") Then
                kind = "LEFT "
            ElseIf Accept("CROSS") Then
                kind = "CROSS "
            ElseIf Not Cur.IsWord("JOIN") Then
                ' RIGHT and FULL joins, which SQL Server supports, end the FROM list at this
                ' point, and the statement then fails as a syntax error.
                Exit Do
            End If
            If kind = "LEFT " Then Accept("OUTER")
            Expect("JOIN")
            sql.Append(" " & kind & "JOIN ").Append(ParseTableRef(sc))
            If kind <> "CROSS " Then
                Expect("ON")
                sql.Append(" ON ").Append(ParseExpr(sc).Sql)
            End If
        Loop
        Return sql.ToString()
    End Function

    Private Function ParseTableRef(sc As Scope) As String
        ' Only named tables can appear in FROM. Derived tables (a parenthesized SELECT) and
        ' table-valued functions, both allowed by SQL Server, fail in ParseName.
        Dim tbl = GetTable(ParseName())
        Dim [alias] = tbl.Name
        If Accept("AS") Then
            [alias] = TakeName()
        ElseIf Cur.Kind = TK.QIdent OrElse (Cur.Kind = TK.Ident AndAlso Not Reserved.Contains(Cur.Text)) Then
            [alias] = TakeName()
        End If
        sc.Sources.Add(New Source With {.Alias = [alias], .Table = tbl})
        Return Q(tbl.Name) & " AS " & Q([alias])
    End Function

    Private Function Resolve(sc As Scope, parts As List(Of String)) As Ex
        Dim col = parts.Last()
        Dim qual = If(parts.Count >= 2, parts(parts.Count - 2), Nothing)
        Dim s = sc
        While s IsNot Nothing
            Dim hits = s.Sources.Where(Function(x) If(qual Is Nothing, x.Table.Find(col) IsNot Nothing, x.Alias.Equals(qual, StringComparison.OrdinalIgnoreCase))).ToList()
            If hits.Count > 1 Then Throw New SqlEngineException(209, "Ambiguous column name '" & col & "'.")
            If hits.Count = 1 Then
                Dim c = Column(hits(0).Table, col)
                Return New Ex(Q(hits(0).Alias) & "." & Q(c.Name), c.T) With {.Name = col, .RefKey = (hits(0).Alias & "." & c.Name).ToLowerInvariant()}
            End If
            s = s.Parent
        End While
        If qual IsNot Nothing Then Throw New SqlEngineException(4104, "The multi-part identifier """ & String.Join(".", parts) & """ could not be bound.")
        Throw New SqlEngineException(207, "Invalid column name '" & col & "'.")
    End Function

    ' ---- expressions ----

    Private Shared Function Pred(sql As String) As Ex
        Return New Ex(sql, New SqlType("bit"))
    End Function

    Private Function ParseExpr(sc As Scope) As Ex
        Dim l = ParseAnd(sc)
        While Accept("OR")
            l = Pred("(" & l.Sql & " OR " & ParseAnd(sc).Sql & ")")
        End While
        Return l
    End Function

    Private Function ParseAnd(sc As Scope) As Ex
        Dim l = ParseNot(sc)
        While Accept("AND")
            l = Pred("(" & l.Sql & " AND " & ParseNot(sc).Sql & ")")
        End While
        Return l
    End Function

    Private Function ParseNot(sc As Scope) As Ex
        If Accept("NOT") Then Return Pred("(NOT " & ParseNot(sc).Sql & ")")
        Return ParsePredicate(sc)
    End Function

    Private Function ParsePredicate(sc As Scope) As Ex
        If Accept("EXISTS") Then
            ExpectOp("(")
            Dim q = ParseQuery(sc, False)
            ExpectOp(")")
            Return Pred("EXISTS (" & q.Sql & ")")
        End If
        Dim l = ParseAdd(sc)
        If Cur.Kind = TK.Op AndAlso Compares.Contains(Cur.Text) Then
            Dim op = Cur.Text
            _p += 1
            Dim r = ParseAdd(sc)
            Coerce(l, r)
            op = If(op = "!=", "<>", If(op = "!<", ">=", If(op = "!>", "<=", op)))
            Return Pred("(" & l.Sql & " " & op & " " & r.Sql & ")")
        End If
        Dim neg = ""
        If Cur.IsWord("NOT") AndAlso (Peek(1).IsWord("LIKE") OrElse Peek(1).IsWord("BETWEEN") OrElse Peek(1).IsWord("IN")) Then
            _p += 1
            neg = "NOT "
        End If
        ' SQLite's LIKE knows only the % and _ wildcards and ignores case only for ASCII letters.
        ' SQL Server's [ ] character ranges therefore match literally here, and no ESCAPE clause
        ' is read.
        If Accept("LIKE") Then Return Pred("(" & l.Sql & " " & neg & "LIKE " & ParseAdd(sc).Sql & ")")
        If Accept("BETWEEN") Then
            Dim a = ParseAdd(sc)
            Expect("AND")
            Dim b = ParseAdd(sc)
            Dim l2 = l
            Coerce(l, a)
            Coerce(l2, b)
            Return Pred("(" & l.Sql & " " & neg & "BETWEEN " & a.Sql & " AND " & b.Sql & ")")
        End If
        If Accept("IN") Then
            ExpectOp("(")
            Dim items As New List(Of String)
            If Cur.IsWord("SELECT") Then
                items.Add(ParseQuery(sc, False).Sql)
            Else
                Do
                    Dim l2 = l
                    Dim e = ParseExpr(sc)
                    Coerce(l2, e)
                    items.Add(e.Sql)
                Loop While AcceptOp(",")
            End If
            ExpectOp(")")
            Return Pred("(" & l.Sql & " " & neg & "IN (" & String.Join(", ", items) & "))")
        End If
        If Accept("IS") Then
            neg = If(Accept("NOT"), "NOT ", "")
            Expect("NULL")
            Return Pred("(" & l.Sql & " IS " & neg & "NULL)")
        End If
        Return l
    End Function

    ''' <summary>SQL Server's implicit conversion in a comparison: a string compared with a date column
    ''' becomes that date type, a string literal or parameter compared with a number becomes that number.</summary>
    Private Sub Coerce(ByRef a As Ex, ByRef b As Ex)
        If a.T Is Nothing OrElse b.T Is Nothing Then Return
        If a.T.IsDate AndAlso b.T.IsString Then
            b = ToType(b, a.T)
        ElseIf b.T.IsDate AndAlso a.T.IsString Then
            a = ToType(a, b.T)
        ElseIf a.T.IsNumber AndAlso b.T.IsString AndAlso b.HasValue Then
            b = ToType(b, a.T)
        ElseIf b.T.IsNumber AndAlso a.T.IsString AndAlso a.HasValue Then
            a = ToType(a, b.T)
        End If
    End Sub

    Private Function ToType(e As Ex, t As SqlType) As Ex
        If e.HasValue Then
            Dim v = Conv.ToNet(e.Value, t)
            Return New Ex(Bind(Conv.ToStore(e.Value, t)), t) With {.HasValue = True, .Value = v}
        End If
        Return New Ex("tsql_cv(" & e.Sql & ", '" & t.Spec() & "')", t)
    End Function

    Private Function ParseAdd(sc As Scope) As Ex
        Dim l = ParseMul(sc)
        Do
            Dim op = Cur.Text
            If Cur.Kind <> TK.Op OrElse Array.IndexOf({"+", "-", "&", "|", "^"}, op) < 0 Then Return l
            _p += 1
            Dim r = ParseMul(sc)
            Dim lStr = l.T Is Nothing OrElse l.T.IsString, rStr = r.T Is Nothing OrElse r.T.IsString
            If op = "+" AndAlso lStr AndAlso rStr AndAlso (l.T IsNot Nothing OrElse r.T IsNot Nothing) Then
                Dim nv = {l.T, r.T}.Any(Function(t) t IsNot Nothing AndAlso t.Name.StartsWith("n"))
                l = New Ex("(" & l.Sql & " || " & r.Sql & ")", New SqlType(If(nv, "nvarchar", "varchar")))
            ElseIf (op = "+" OrElse op = "-") AndAlso l.T IsNot Nothing AndAlso l.T.IsDate AndAlso r.T IsNot Nothing AndAlso r.T.IsNumber Then
                l = New Ex("strftime('%Y-%m-%d %H:%M:%f', " & l.Sql & ", " & If(op = "-", "-", "") & "(" & r.Sql & ") || ' days')", New SqlType("datetime"))
            Else
                l = Arith(l, op, r)
            End If
        Loop
    End Function

    Private Function ParseMul(sc As Scope) As Ex
        Dim l = ParseUnary(sc)
        While Cur.IsOp("*") OrElse Cur.IsOp("/") OrElse Cur.IsOp("%")
            Dim op = Cur.Text
            _p += 1
            l = Arith(l, op, ParseUnary(sc))
        End While
        Return l
    End Function

    ''' <summary>Numeric arithmetic; a string side is converted to the other side's number type first.</summary>
    Private Function Arith(l As Ex, op As String, r As Ex) As Ex
        If l.T IsNot Nothing AndAlso l.T.IsString AndAlso r.T IsNot Nothing AndAlso r.T.IsNumber Then l = ToType(l, r.T)
        If r.T IsNot Nothing AndAlso r.T.IsString AndAlso l.T IsNot Nothing AndAlso l.T.IsNumber Then r = ToType(r, l.T)
        Dim a = l.T, b = r.T, t As SqlType
        If a Is Nothing OrElse b Is Nothing Then
            t = If(a, b)
        ElseIf a.IsFloat OrElse b.IsFloat Then
            t = New SqlType("float")
        ElseIf a.IsDecimal OrElse b.IsDecimal Then
            Dim sa = If(a.IsDecimal, a.Scale, 0), sb = If(b.IsDecimal, b.Scale, 0)
            t = New SqlType("decimal", 38, If(op = "*", Math.Min(sa + sb, 38), If(op = "/", Math.Max(6, sa), Math.Max(sa, sb))))
        Else
            ' The result is typed int or bigint, but SQLite computes in 64 bits, so an int result
            ' beyond 2147483647 raises no arithmetic overflow, unlike SQL Server's error 8115.
            t = New SqlType(If(a.Name = "bigint" OrElse b.Name = "bigint", "bigint", "int"))
        End If
        ' Division by zero gives NULL in SQLite, where SQL Server raises error 8134.
        Return New Ex("(" & l.Sql & " " & op & " " & r.Sql & ")", t)
    End Function

    Private Function ParseUnary(sc As Scope) As Ex
        If AcceptOp("-") Then
            Dim e = ParseUnary(sc)
            Dim r As New Ex("(-" & e.Sql & ")", e.T)
            If e.HasValue AndAlso Not TypeOf e.Value Is String AndAlso Not TypeOf e.Value Is DBNull Then
                r.HasValue = True
                r.Value = -e.Value
            End If
            Return r
        End If
        If AcceptOp("+") Then Return ParseUnary(sc)
        If AcceptOp("~") Then
            Dim e = ParseUnary(sc)
            Return New Ex("(~" & e.Sql & ")", e.T)
        End If
        Return ParsePrimary(sc)
    End Function

    Private Function ParsePrimary(sc As Scope) As Ex
        Dim t = Cur
        Select Case t.Kind
            Case TK.Num
                _p += 1
                Dim e As Ex
                If t.Text.IndexOfAny({"e"c, "E"c}) >= 0 Then
                    e = New Ex(t.Text, New SqlType("float")) With {.Value = Double.Parse(t.Text, Conv.Inv)}
                ElseIf t.Text.Contains(".") Then
                    Dim digits = t.Text.Replace(".", "").TrimStart("0"c).Length
                    Dim scale = t.Text.Length - t.Text.IndexOf("."c) - 1
                    e = New Ex(t.Text, New SqlType("decimal", Math.Max(digits, scale), scale)) With {.Value = Decimal.Parse(t.Text, Conv.Inv)}
                Else
                    Dim v = Decimal.Parse(t.Text, Conv.Inv)
                    ' An integer literal above the int range is typed bigint here, whereas SQL
                    ' Server types it as numeric (decimal).
                    e = New Ex(t.Text, New SqlType(If(v <= Integer.MaxValue, "int", If(v <= Long.MaxValue, "bigint", "decimal")), 38, 0)) With {.Value = v}
                End If
                e.HasValue = True
                Return e
            Case TK.Str
                _p += 1
                Return New Ex(Lit(t.Text), New SqlType(If(t.N, "nvarchar", "varchar"))) With {.HasValue = True, .Value = t.Text}
            Case TK.Param
                _p += 1
                If t.Text.Equals("@@identity", StringComparison.OrdinalIgnoreCase) Then Return New Ex("last_insert_rowid()", New SqlType("numeric", 38, 0))
                Return ParamEx(t.Text)
            Case TK.Op
                If AcceptOp("(") Then
                    If Cur.IsWord("SELECT") Then
                        Dim q = ParseQuery(sc, False)
                        ExpectOp(")")
                        Return New Ex("(" & q.Sql & ")", q.Cols(0).T)
                    End If
                    Dim e = ParseExpr(sc)
                    ExpectOp(")")
                    e.Sql = "(" & e.Sql & ")"
                    Return e
                End If
            Case TK.Ident, TK.QIdent
                If t.IsWord("NULL") Then
                    _p += 1
                    Return New Ex("NULL", Nothing) With {.HasValue = True, .Value = DBNull.Value}
                End If
                If t.Kind = TK.Ident AndAlso Peek(1).IsOp("(") Then Return ParseFunction(sc)
                Return Resolve(sc, ParseName())
        End Select
        Throw SyntaxError()
    End Function

    Private Function ParamEx(name As String) As Ex
        Dim v As Object = Nothing
        If Not _args.TryGetValue(name, v) Then Throw New SqlEngineException(137, "Must declare the scalar variable """ & name & """.")
        If v Is Nothing Then v = DBNull.Value
        Dim sqlName = "@u_" & Regex.Replace(name.Substring(1), "[^A-Za-z0-9_]", "_").ToLowerInvariant()
        _st.Binds(sqlName) = Conv.ToBind(v)
        Return New Ex(sqlName, SqlType.OfValue(v)) With {.HasValue = True, .Value = v}
    End Function

    Private Function ParseFunction(sc As Scope) As Ex
        Dim name = Cur.Text.ToLowerInvariant()
        _p += 2
        Select Case name
            Case "count", "sum", "avg", "max", "min"
                If name = "count" AndAlso AcceptOp("*") Then
                    ExpectOp(")")
                    Return New Ex("count(*)", New SqlType("int"))
                End If
                Dim d = If(Accept("DISTINCT"), "DISTINCT ", "")
                Dim e = ParseExpr(sc)
                ExpectOp(")")
                Dim t = e.T
                If name = "count" OrElse t Is Nothing Then
                    t = New SqlType("int")
                ElseIf name = "sum" OrElse name = "avg" Then
                    If t.IsDecimal Then
                        t = New SqlType("decimal", 38, If(name = "avg", Math.Max(t.Scale, 6), t.Scale))
                    ElseIf Not t.IsInteger OrElse t.Name = "bit" Then
                        t = New SqlType("float")
                    ElseIf t.Name <> "bigint" Then
                        t = New SqlType("int")
                    End If
                End If
                Return New Ex(name & "(" & d & e.Sql & ")", t)
            Case "convert", "cast"
                Dim target As SqlType = Nothing
                If name = "convert" Then
                    target = ParseTypeSpec()
                    ExpectOp(",")
                End If
                Dim e = ParseExpr(sc)
                If name = "cast" Then
                    Expect("AS")
                    target = ParseTypeSpec()
                End If
                Dim style = -1
                If AcceptOp(",") Then style = CInt(ParseExpr(sc).Value)
                ExpectOp(")")
                Return ConvertEx(e, target, style)
        End Select
        Dim args As New List(Of Ex)
        If Not AcceptOp(")") Then
            Do
                args.Add(ParseExpr(sc))
            Loop While AcceptOp(",")
            ExpectOp(")")
        End If
        Dim list = String.Join(", ", args.Select(Function(a) a.Sql))
        Select Case name
            Case "isnull", "coalesce"
                Return New Ex("coalesce(" & list & ")", args.Select(Function(a) a.T).FirstOrDefault(Function(t) t IsNot Nothing))
            Case "getdate", "sysdatetime"
                Return New Ex("strftime('%Y-%m-%d %H:%M:%f', 'now', 'localtime')", New SqlType("datetime"))
            Case "newid"
                Return New Ex("tsql_newid()", New SqlType("uniqueidentifier"))
            Case "scope_identity"
                ' last_insert_rowid() is the rowid of the connection's last insert into any table,
                ' with or without an identity column, and it is 0 before any insert. SQL Server's
                ' SCOPE_IDENTITY() and @@IDENTITY give NULL when no identity value was generated,
                ' and unlike here they differ from each other across scopes.
                Return New Ex("last_insert_rowid()", New SqlType("numeric", 38, 0))
            Case "substring"
                Return New Ex("substr(" & list & ")", If(args(0).T IsNot Nothing AndAlso args(0).T.IsString, args(0).T, New SqlType("varchar")))
            Case "stuff"
                Return New Ex("tsql_stuff(" & list & ")", New SqlType("nvarchar"))
        End Select
        Return New Ex(name & "(" & list & ")", If(args.Count > 0, args(0).T, Nothing))
    End Function

    ''' <summary>CONVERT/CAST: dates to text by style, a datetime to its date part, anything else through tsql_cv.</summary>
    Private Function ConvertEx(e As Ex, t As SqlType, style As Integer) As Ex
        If t.IsString Then
            If e.T IsNot Nothing AndAlso e.T.IsDate Then
                Return New Ex("tsql_datestr(" & e.Sql & ", " & If(style >= 0, style, If(e.T.Name = "date", 23, 0)) & ")", t)
            End If
            Return New Ex("CAST(" & e.Sql & " AS TEXT)", t)
        End If
        If e.T IsNot Nothing AndAlso e.T.Name = t.Name AndAlso Not t.IsDecimal Then Return New Ex(e.Sql, t)
        If t.Name = "date" AndAlso e.T IsNot Nothing AndAlso e.T.IsDate Then Return New Ex("substr(" & e.Sql & ", 1, 10)", t)
        Return ToType(e, t)
    End Function
End Class
