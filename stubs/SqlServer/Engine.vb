' SqlServer stand-in (for local runs and tests): the engine behind one connection. It runs T-SQL batches,
' RPC calls and stored procedures on SQLite: a small interpreter for the control-of-flow statements
' (DECLARE, SET, IF, WHILE, BEGIN/END, BREAK, RETURN, EXEC, sp_executesql), a token-level translation of
' the rest (brackets, dbo., TOP, CAST, DATEDIFF parts, IDENTITY, ...) and SQLite functions for
' DATEDIFF, DATEADD, GETDATE, QUOTENAME, OBJECT_ID and COL_LENGTH. Datetimes are text 'yyyy-MM-dd HH:mm:ss.fff'.
Imports System.Globalization
Imports System.Numerics
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite
Imports SQLitePCL

Class SqlErr
    Inherits Exception
    Public Number As Integer
    Sub New(n As Integer, msg As String)
        MyBase.New(msg) : Number = n
    End Sub
End Class

Class Vars
    Inherits Dictionary(Of String, Object)
    Sub New()
        MyBase.New(StringComparer.OrdinalIgnoreCase)
    End Sub
End Class

Class Tok
    Public K As Char, T As String ' K: w word, q quoted identifier, s string, n number, v @variable, o operator
    Sub New(k As Char, t As String)
        Me.K = k : Me.T = t
    End Sub
    Function U() As String
        Return If(K = "w"c, T.ToUpperInvariant(), "")
    End Function
    Function Eq(ParamArray a As String()) As Boolean
        If K = "o"c Then Return a.Contains(T)
        Return K = "w"c AndAlso a.Contains(T.ToUpperInvariant())
    End Function
    Function Sql() As String
        Select Case K
            Case "q"c : Return "`" & T.Replace("`", "``") & "`"
            Case "s"c : Return "'" & T.Replace("'", "''") & "'"
            Case Else : Return T
        End Select
    End Function
End Class

Class Stmt
    Public K As String, A As List(Of Tok), Body As Stmt, Els As Stmt, L As List(Of Stmt)
End Class

Class Result
    Public Names As New List(Of String), Decl As New List(Of String), Rows As New List(Of Object())
    Public Changes As Integer
End Class

Class ColT
    Public K As String, Size As Integer, Prec As Integer, Scale As Integer, Max As Boolean
End Class

Class Engine
    Implements IDisposable
    Shared ReadOnly Inv As CultureInfo = CultureInfo.InvariantCulture
    Shared ReadOnly DateRx As New Regex("^\s*(\d{4})-(\d{1,2})-(\d{1,2})(?:[ T]+(\d{1,2}):(\d{1,2})(?::(\d{1,2})(?:\.(\d{1,7}))?)?)?\s*$")
    Shared ReadOnly CompactRx As New Regex("^\s*(\d{4})(\d{2})(\d{2})(?:[ T]+(\d{1,2}):(\d{1,2})(?::(\d{1,2})(?:\.(\d{1,7}))?)?)?\s*$")
    Shared ReadOnly CanonRx As New Regex("^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}\.\d{3}$")
    Shared ReadOnly NumRx As New Regex("\G(0x[0-9A-Fa-f]*|(\d+\.?\d*|\.\d+)([eE][+-]?\d+)?)")
    Shared ReadOnly HardStop As String() = {"IF", "WHILE", "DECLARE", "EXEC", "EXECUTE", "BEGIN", "RETURN", "BREAK", "CONTINUE", "PRINT"}
    Shared ReadOnly SoftStop As String() = {"SELECT", "INSERT", "UPDATE", "DELETE", "SET", "CREATE", "DROP", "WITH"}
    Shared ReadOnly SoftFirst As String() = {"SET", "DECLARE", "EXEC", "EXECUTE", "RETURN", "PRINT", "DROP", "BREAK", "CONTINUE"}
    Shared ReadOnly TextTypes As String() = {"NVARCHAR", "VARCHAR", "NCHAR", "CHAR", "NTEXT", "TEXT", "SYSNAME", "XML"}

    ReadOnly Con As SqliteConnection
    ReadOnly H As sqlite3
    Dim NoCount As Boolean, Depth As Integer, RetVal As Long
    Dim Out As Tw

    Sub New(path As String)
        Con = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = path, .Pooling = False}.ToString())
        Con.Open()
        H = Con.Handle
        raw.sqlite3_busy_timeout(H, 30000)
        Con.CreateFunction(Of String, Object, Object, Object)("DATEDIFF", AddressOf DateDiffF, True)
        Con.CreateFunction(Of String, Object, Object, Object)("DATEADD", AddressOf DateAddF, True)
        Con.CreateFunction(Of Object, Object)("DATEONLY", Function(d) If(IsNull(d), Nothing, Canon(ToDate(d).Date)), True)
        Con.CreateFunction(Of Object, Object)("TODATETIME", Function(d) If(IsNull(d), Nothing, Canon(ToDate(d))), True)
        ' Gives local time as text with whole milliseconds. On SQL Server, GETDATE returns a
        ' datetime value rounded to 1/300-second steps.
        Con.CreateFunction(Of Object)("GETDATE", Function() Canon(DateTime.Now), False)
        ' Only the one-argument form exists here, always using brackets. SQL Server also takes a
        ' quote character and returns NULL for input longer than 128 characters.
        Con.CreateFunction(Of Object, Object)("QUOTENAME", Function(s) If(IsNull(s), Nothing, "[" & CStr(s).Replace("]", "]]") & "]"), True)
        ' Ids are SQLite rowids, plus 1000000 for procedures, so they differ from SQL Server's
        ' object ids. The type argument is ignored, so OBJECT_ID('T', 'P') also finds a table T.
        Con.CreateFunction(Of Object, Object)("OBJECT_ID", Function(n) ObjectId(n), False)
        Con.CreateFunction(Of Object, Object, Object)("OBJECT_ID", Function(n, t) ObjectId(n), False)
        Con.CreateFunction(Of Object, Object, Object)("COL_LENGTH", AddressOf ColLength, False)
    End Sub

    Sub Dispose() Implements IDisposable.Dispose
        Con.Dispose()
    End Sub

    Sub Setup()
        Exec("CREATE TABLE IF NOT EXISTS __procedures (Name TEXT PRIMARY KEY COLLATE NOCASE, Definition TEXT)", Nothing)
    End Sub

    Sub Reset()
        NoCount = False
        If raw.sqlite3_get_autocommit(H) = 0 Then Exec("ROLLBACK", Nothing)
    End Sub

    ' ---------- entry points ----------

    Sub RunScript(text As String)
        Out = New Tw
        For Each b In Regex.Split(text, "^\s*GO\s*$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
            If b.Trim() <> "" Then BatchCore(b)
        Next
    End Sub

    Sub Batch(sql As String, w As Tw)
        Out = w : Depth = 0
        Try
            BatchCore(sql)
        Catch e As Exception
            ' Any error ends the whole batch here. On SQL Server, many errors, such as a duplicate
            ' key, end only the failing statement and the batch goes on.
            w.Err(If(TypeOf e Is SqlErr, CType(e, SqlErr).Number, 50000), e.Message)
            w.Done(&HFD, 2, 0, 0)
            Return
        End Try
        w.Finish()
    End Sub

    Sub BatchCore(sql As String)
        Dim tk = Lex(sql)
        If tk.Count > 2 AndAlso tk(0).Eq("CREATE", "ALTER") Then
            Dim i = If(tk(1).Eq("OR"), 3, 1)
            If tk(i).Eq("PROC", "PROCEDURE") Then
                ' The body is stored without parsing. CREATE over an existing name replaces it and
                ' ALTER of a missing name creates it, where SQL Server raises an error in both
                ' cases.
                Exec("INSERT OR REPLACE INTO __procedures (Name, Definition) VALUES (@n, @d)", New Vars From {{"@n", ProcName(tk, i + 1)}, {"@d", sql}})
                Out.Done(&HFD, 1, 0, 0)
                Return
            End If
        End If
        Dim p = 0
        RunList(ParseList(tk, p, False), New Vars)
    End Sub

    Sub Rpc(name As String, prms As List(Of KeyValuePair(Of String, Object)), w As Tw)
        Out = w : Depth = 1
        Try
            Dim pos As New List(Of Object), named As New Vars
            Dim exsql = ProcName(Lex(name), 0).Equals("sp_executesql", StringComparison.OrdinalIgnoreCase)
            For k = 0 To prms.Count - 1
                If prms(k).Key = "" OrElse (exsql AndAlso k < 2) Then pos.Add(prms(k).Value) Else named(prms(k).Key) = prms(k).Value
            Next
            Dim rc = CallProc(name, pos, named)
            If Not exsql Then w.B(&H79) : w.I32(rc)
            w.Done(&HFE, 0, 0, 0)
        Catch e As Exception
            w.Err(If(TypeOf e Is SqlErr, CType(e, SqlErr).Number, 50000), e.Message)
            w.Done(&HFE, 2, 0, 0)
        End Try
    End Sub

    ' ---------- lexer and translation to SQLite ----------

    Shared Function Lex(s As String) As List(Of Tok)
        Dim r As New List(Of Tok), i = 0, n = s.Length
        While i < n
            Dim c = s(i), c2 = If(i + 1 < n, s(i + 1), ChrW(0))
            If Char.IsWhiteSpace(c) Then
                i += 1
            ElseIf c = "-"c AndAlso c2 = "-"c Then
                While i < n AndAlso s(i) <> vbLf : i += 1 : End While
            ElseIf c = "/"c AndAlso c2 = "*"c Then
                Dim e = s.IndexOf("*/", i + 2)
                i = If(e < 0, n, e + 2)
            ElseIf c = "'"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso c2 = "'"c) Then
                If c <> "'"c Then i += 1
                r.Add(New Tok("s"c, Quoted(s, i, "'"c)))
            ElseIf c = "["c OrElse c = """"c Then
                r.Add(New Tok("q"c, Quoted(s, i, If(c = "["c, "]"c, """"c))))
            ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso Char.IsDigit(c2)) Then
                Dim m = NumRx.Match(s, i)
                r.Add(New Tok("n"c, m.Value)) : i += m.Length
            ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "@"c OrElse c = "#"c Then
                Dim j = i + 1
                While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse "_@#$".IndexOf(s(j)) >= 0) : j += 1 : End While
                r.Add(New Tok(If(c = "@"c, "v"c, "w"c), s.Substring(i, j - i))) : i = j
            Else
                Dim two = s.Substring(i, If(i + 1 < n, 2, 1))
                If {"<=", ">=", "<>", "!=", "||", "!<", "!>"}.Contains(two) Then
                    r.Add(New Tok("o"c, two)) : i += 2
                Else
                    r.Add(New Tok("o"c, c.ToString())) : i += 1
                End If
            End If
        End While
        Return r
    End Function

    Shared Function Quoted(s As String, ByRef i As Integer, close As Char) As String
        Dim sb As New StringBuilder, j = i + 1
        While j < s.Length
            If s(j) = close Then
                If j + 1 < s.Length AndAlso s(j + 1) = close Then sb.Append(close) : j += 2 : Continue While
                Exit While
            End If
            sb.Append(s(j)) : j += 1
        End While
        i = j + 1
        Return sb.ToString()
    End Function

    ' index of the ")" that closes the "(" at tk(i)
    Shared Function Close(tk As List(Of Tok), i As Integer) As Integer
        Dim d = 0
        For j = i To tk.Count - 1
            If tk(j).Eq("(") Then d += 1
            If tk(j).Eq(")") Then d -= 1 : If d = 0 Then Return j
        Next
        Throw New SqlErr(102, "Incorrect syntax: missing ')'.")
    End Function

    ' splits at the commas outside parentheses
    Shared Function SplitTop(tk As List(Of Tok)) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok)) From {New List(Of Tok)}, d = 0
        For Each t In tk
            If t.Eq("(") Then d += 1
            If t.Eq(")") Then d -= 1
            If d = 0 AndAlso t.Eq(",") Then r.Add(New List(Of Tok)) Else r(r.Count - 1).Add(t)
        Next
        If r.Count = 1 AndAlso r(0).Count = 0 Then r.Clear()
        Return r
    End Function

    Shared Function Rng(tk As List(Of Tok), a As Integer, b As Integer) As List(Of Tok)
        Return tk.GetRange(a, Math.Max(0, b - a))
    End Function

    Shared Function ProcName(tk As List(Of Tok), i As Integer) As String
        Dim name = tk(i).T
        While i + 2 < tk.Count AndAlso tk(i + 1).Eq(".") : i += 2 : name = tk(i).T : End While
        Return name
    End Function

    Shared Function CastTo(e As String, ty As List(Of Tok)) As String
        Dim a = ty.Where(Function(t) t.K = "n"c).Select(Function(t) t.T).ToList()
        Select Case If(ty.Count > 0, ty(0).T.ToUpperInvariant(), "")
            Case "DATE" : Return "DATEONLY(" & e & ")"
            Case "DATETIME", "SMALLDATETIME", "DATETIME2", "DATETIMEOFFSET" : Return "TODATETIME(" & e & ")"
            Case "FLOAT", "REAL" : Return "CAST(" & e & " AS REAL)"
            ' SQLite's CAST does not fail: CAST('12abc' AS INT) gives 12 here, where SQL Server
            ' raises a conversion error.
            Case "INT", "BIGINT", "SMALLINT", "TINYINT", "BIT" : Return "CAST(" & e & " AS INTEGER)"
            ' Decimals become a rounded REAL, with double precision and no overflow check:
            ' CAST(1234.567 AS DECIMAL(5,2)) gives 1234.57 here but an arithmetic overflow error
            ' on SQL Server.
            Case "DECIMAL", "NUMERIC" : Return "ROUND(CAST(" & e & " AS REAL), " & If(a.Count > 1, a(1), "0") & ")"
            Case "MONEY", "SMALLMONEY" : Return "ROUND(CAST(" & e & " AS REAL), 4)"
            ' The declared length is dropped, so CAST('abcdef' AS VARCHAR(3)) stays 'abcdef'; SQL
            ' Server cuts it to 'abc'. Unknown type names also become TEXT instead of an error.
            Case Else : Return "CAST(" & e & " AS TEXT)"
        End Select
    End Function

    Class Frame
        Public Limit As String
    End Class

    ' T-SQL tokens of one statement or expression -> SQLite text
    Function Tr(tk As List(Of Tok)) As String
        Dim o As New List(Of String), st As New Stack(Of Frame), root As New Frame
        Dim ddl = tk.Count > 1 AndAlso tk(0).Eq("CREATE") AndAlso tk(1).Eq("TABLE")
        Dim colStart = -1, ident = False
        Dim i = 0
        While i < tk.Count
            Dim t = tk(i), u = t.U, nx = If(i + 1 < tk.Count, tk(i + 1), New Tok("o"c, ""))
            Dim pv = If(i > 0, tk(i - 1), New Tok("o"c, ""))
            Dim top = If(st.Count > 0, st.Peek(), root)
            If (t.K = "w"c OrElse t.K = "q"c) AndAlso t.T.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso nx.Eq(".") Then
                i += 2 : Continue While
            End If
            ' Only TOP right after SELECT, DISTINCT or ALL becomes a LIMIT at the end of its
            ' parenthesised query or statement. TOP n PERCENT, WITH TIES and TOP in INSERT, UPDATE
            ' or DELETE are not translated.
            If u = "TOP" AndAlso pv.Eq("SELECT", "DISTINCT", "ALL") Then
                If nx.Eq("(") Then
                    Dim j = Close(tk, i + 1)
                    top.Limit = Tr(Rng(tk, i + 2, j)) : i = j + 1
                Else
                    top.Limit = nx.T : i += 2
                End If
                Continue While
            End If
            If u = "CAST" AndAlso nx.Eq("(") Then
                Dim j = Close(tk, i + 1), inner = Rng(tk, i + 2, j), d = 0, asAt = -1
                For k = 0 To inner.Count - 1
                    If inner(k).Eq("(") Then d += 1
                    If inner(k).Eq(")") Then d -= 1
                    If d = 0 AndAlso inner(k).Eq("AS") Then asAt = k
                Next
                o.Add(CastTo(Tr(Rng(inner, 0, asAt)), Rng(inner, asAt + 1, inner.Count)))
                i = j + 1 : Continue While
            End If
            If t.Eq("(") Then
                st.Push(New Frame) : o.Add("(")
                If ddl AndAlso st.Count = 1 Then colStart = o.Count
                If pv.Eq("DATEDIFF", "DATEADD") AndAlso nx.K = "w"c Then
                    o.Add("'" & nx.T.ToLowerInvariant() & "'") : i += 1
                End If
                i += 1 : Continue While
            End If
            ' NOCASE folds only ASCII letters, so 'É' and 'é' differ. SQLite also counts trailing
            ' spaces, so 'a' and 'a ' differ. A case-insensitive SQL Server collation treats both
            ' pairs as equal.
            If ddl AndAlso st.Count = 1 AndAlso (t.Eq(",") OrElse t.Eq(")")) Then
                ' end of a column definition: text columns compare case-insensitively, as on SQL Server
                If colStart >= 0 AndAlso colStart + 1 < o.Count AndAlso TextTypes.Contains(o(colStart + 1).ToUpperInvariant()) Then o.Add("COLLATE NOCASE")
            End If
            If t.Eq(")") AndAlso st.Count > 0 Then
                Dim f = st.Pop()
                If f.Limit IsNot Nothing Then o.Add("LIMIT " & f.Limit)
                o.Add(")") : i += 1 : Continue While
            End If
            If ddl Then
                If st.Count = 1 AndAlso t.Eq(",") Then o.Add(",") : colStart = o.Count : i += 1 : Continue While
                If st.Count = 1 AndAlso u = "IDENTITY" Then
                    o.RemoveRange(colStart + 1, o.Count - colStart - 1)
                    ' The IDENTITY seed and increment are discarded, and the column becomes
                    ' INTEGER whatever its declared type. IDENTITY(100,10) still numbers rows 1,
                    ' 2, 3.
                    o.Add("INTEGER PRIMARY KEY AUTOINCREMENT") : ident = True
                    i = If(nx.Eq("("), Close(tk, i + 1) + 1, i + 1) : Continue While
                End If
                If st.Count = 1 AndAlso u = "PRIMARY" AndAlso ident Then
                    If o.Count = colStart OrElse (o.Count = colStart + 2 AndAlso o(colStart).Equals("CONSTRAINT", StringComparison.OrdinalIgnoreCase)) Then
                        o.RemoveRange(colStart - 1, o.Count - colStart + 1)
                        While i < tk.Count AndAlso Not tk(i).Eq(",", ")")
                            i = If(tk(i).Eq("("), Close(tk, i) + 1, i + 1)
                        End While
                    Else
                        i += 2
                    End If
                    Continue While
                End If
                If u = "WITH" AndAlso nx.Eq("(") Then i = Close(tk, i + 1) + 1 : Continue While
                If u = "TEXTIMAGE_ON" OrElse (u = "ON" AndAlso pv.Eq(")") AndAlso Not nx.Eq("DELETE", "UPDATE", "CONFLICT")) Then i += 2 : Continue While
                If u = "MAX" AndAlso pv.Eq("(") Then o.Add("-1") : i += 1 : Continue While
                If t.K = "q"c AndAlso st.Count = 1 AndAlso o.Count = colStart + 1 AndAlso FromDecl(t.T) IsNot Nothing Then o.Add(t.T) : i += 1 : Continue While
            End If
            Select Case True
                Case u = "CLUSTERED" OrElse u = "NONCLUSTERED"
                ' IFNULL returns the non-null value with its own type. SQL Server's ISNULL
                ' converts the replacement to the type and length of the first argument.
                Case u = "ISNULL" : o.Add("IFNULL")
                ' LENGTH counts trailing spaces and LEN ignores them: LEN('ab  ') is 2 on SQL
                ' Server and 4 here.
                Case u = "LEN" : o.Add("LENGTH")
                ' last_insert_rowid is per connection, not per scope. After an EXEC it returns a
                ' row inserted inside the called procedure. Any insert into a rowid table changes
                ' it, even a table without an IDENTITY column.
                Case u = "SCOPE_IDENTITY" : o.Add("last_insert_rowid")
                Case u = "CURRENT_TIMESTAMP" : o.Add("GETDATE()")
                Case t.K = "v"c AndAlso t.T.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) : o.Add("last_insert_rowid()")
                ' Plus becomes || only next to a string literal. Between text columns or variables
                ' it stays an SQLite addition, so 'x' + 'y' held in two variables gives 0, not
                ' 'xy'.
                Case t.Eq("+") AndAlso (pv.K = "s"c OrElse nx.K = "s"c) : o.Add("||")
                ' Every literal shaped like a date is rewritten in any context. A 'yyyy-M-d' text
                ' stored in a text column also gains zero padding and a time of 00:00:00.000.
                Case t.K = "s"c : o.Add(New Tok("s"c, NormStr(t.T)).Sql())
                Case Else : o.Add(t.Sql())
            End Select
            i += 1
        End While
        If root.Limit IsNot Nothing Then o.Add("LIMIT " & root.Limit)
        Return String.Join(" ", o)
    End Function

    ' ---------- parsing and running statements ----------

    Function ParseList(tk As List(Of Tok), ByRef p As Integer, inBlock As Boolean) As List(Of Stmt)
        Dim l As New List(Of Stmt)
        While p < tk.Count
            If tk(p).Eq(";") Then p += 1 : Continue While
            If inBlock AndAlso tk(p).Eq("END") Then p += 1 : Return l
            l.Add(ParseStmt(tk, p))
        End While
        If inBlock Then Throw New SqlErr(102, "Incorrect syntax: BEGIN without END.")
        Return l
    End Function

    Function ParseStmt(tk As List(Of Tok), ByRef p As Integer) As Stmt
        While p < tk.Count AndAlso tk(p).Eq(";") : p += 1 : End While
        If p >= tk.Count Then Return New Stmt With {.K = "block", .L = New List(Of Stmt)}
        Dim u = tk(p).U
        If u = "BEGIN" AndAlso Not (p + 1 < tk.Count AndAlso tk(p + 1).Eq("TRAN", "TRANSACTION")) Then
            p += 1
            Return New Stmt With {.K = "block", .L = ParseList(tk, p, True)}
        End If
        If u = "IF" OrElse u = "WHILE" Then
            p += 1
            Dim s As New Stmt With {.K = u, .A = Grab(tk, p, True)}
            s.Body = ParseStmt(tk, p)
            If u = "IF" Then
                Dim q = p
                While q < tk.Count AndAlso tk(q).Eq(";") : q += 1 : End While
                If q < tk.Count AndAlso tk(q).Eq("ELSE") Then p = q + 1 : s.Els = ParseStmt(tk, p)
            End If
            Return s
        End If
        Return New Stmt With {.K = "sql", .A = Grab(tk, p, False)}
    End Function

    ' the tokens of one statement (or of an IF/WHILE condition)
    Function Grab(tk As List(Of Tok), ByRef p As Integer, cond As Boolean) As List(Of Tok)
        Dim r As New List(Of Tok), d = 0, cases = 0
        Dim soft = cond OrElse SoftFirst.Contains(tk(p).U)
        While p < tk.Count
            Dim t = tk(p), u = t.U
            If d = 0 AndAlso (r.Count > 0 OrElse cond) Then
                If t.Eq(";") Then
                    If Not cond Then p += 1
                    Exit While
                End If
                If cases = 0 AndAlso (u = "END" OrElse u = "ELSE") Then Exit While
                If HardStop.Contains(u) OrElse (soft AndAlso SoftStop.Contains(u)) Then Exit While
            End If
            If t.Eq("(") Then d += 1
            If t.Eq(")") Then d -= 1
            If u = "CASE" Then cases += 1
            If u = "END" AndAlso cases > 0 Then cases -= 1
            r.Add(t) : p += 1
        End While
        Return r
    End Function

    ' 0 = go on, 1 = BREAK, 2 = CONTINUE, 3 = RETURN
    Function RunList(l As List(Of Stmt), v As Vars) As Integer
        For Each s In l
            Dim r = Run(s, v)
            If r <> 0 Then Return r
        Next
        Return 0
    End Function

    Function Run(s As Stmt, v As Vars) As Integer
        Select Case s.K
            Case "block" : Return RunList(s.L, v)
            Case "IF"
                If Truth(s.A, v) Then Return Run(s.Body, v)
                Return If(s.Els Is Nothing, 0, Run(s.Els, v))
            Case "WHILE"
                While Truth(s.A, v)
                    Dim r = Run(s.Body, v)
                    If r = 1 Then Exit While
                    If r = 3 Then Return 3
                End While
                Return 0
        End Select
        Return Simple(s.A, v)
    End Function

    Function Truth(tk As List(Of Tok), v As Vars) As Boolean
        Dim r = Exec("SELECT CASE WHEN " & Tr(tk) & " THEN 1 ELSE 0 END", v)
        Return CLng(r.Rows(0)(0)) = 1
    End Function

    Function Eval(tk As List(Of Tok), v As Vars) As Object
        If tk.Count = 1 AndAlso tk(0).K = "v"c AndAlso v.ContainsKey(tk(0).T) Then Return v(tk(0).T)
        Dim r = Exec("SELECT " & Tr(tk), v)
        Return If(r.Rows.Count > 0, r.Rows(0)(0), Nothing)
    End Function

    Function Simple(tk As List(Of Tok), v As Vars) As Integer
        If tk.Count = 0 Then Return 0
        Dim u = tk(0).U, u1 = If(tk.Count > 1, tk(1).U, "")
        Select Case u
            Case "BREAK" : Return 1
            Case "CONTINUE" : Return 2
            ' PRINT text is discarded, so no informational message reaches the client.
            Case "PRINT" : Return 0
            Case "RETURN"
                RetVal = If(tk.Count > 1, CLng(Eval(Rng(tk, 1, tk.Count), v)), 0L)
                Return 3
            Case "SET"
                If tk.Count > 3 AndAlso tk(1).K = "v"c AndAlso tk(2).Eq("=") Then
                    v(tk(1).T) = Eval(Rng(tk, 3, tk.Count), v)
                ElseIf u1 = "NOCOUNT" Then
                    ' All other SET options, such as XACT_ABORT or DATEFORMAT, are accepted and
                    ' ignored. So is SET @v += 1, because the lexer splits += into two tokens.
                    NoCount = tk(2).Eq("ON")
                End If
                Return 0
            Case "DECLARE"
                For Each part In SplitTop(Rng(tk, 1, tk.Count))
                    Dim eq = part.FindIndex(Function(t) t.Eq("="))
                    ' Declared types are not applied: DECLARE @n INT = 7.9 holds 7.9 here but 7 on
                    ' SQL Server. DECLARE @t TABLE (...) yields only a null variable.
                    v(part(0).T) = If(eq > 0, Eval(Rng(part, eq + 1, part.Count), v), Nothing)
                Next
                Return 0
            Case "EXEC", "EXECUTE"
                ExecStmt(tk, v) : Return 0
        End Select
        Dim names As New List(Of String)
        If u = "SELECT" Then tk = StripAssign(tk, names)
        Dim r = Exec(Tr(tk), v)
        If names.Count > 0 Then
            If r.Rows.Count > 0 Then
                For k = 0 To names.Count - 1 : v(names(k)) = r.Rows(r.Rows.Count - 1)(k) : Next
            End If
            Return 0
        End If
        Dim cmd = 0, n As Long = 0
        If r.Names.Count > 0 Then
            SendRows(r) : cmd = &HC1 : n = r.Rows.Count
        ElseIf u = "INSERT" OrElse u = "UPDATE" OrElse u = "DELETE" Then
            cmd = If(u = "INSERT", &HC3, If(u = "DELETE", &HC4, &HC5)) : n = r.Changes
        End If
        Out.Done(If(Depth > 0, &HFF, &HFD), 1 Or If(NoCount OrElse cmd = 0, 0, &H10), cmd, n)
        Return 0
    End Function

    ' SELECT @a = x, @b = y FROM ... -> SELECT x, y FROM ... and the names of the variables
    Shared Function StripAssign(tk As List(Of Tok), names As List(Of String)) As List(Of Tok)
        Dim i = 1
        If i < tk.Count AndAlso tk(i).Eq("TOP") Then i = If(tk(i + 1).Eq("("), Close(tk, i + 1) + 1, i + 2)
        If Not (i + 1 < tk.Count AndAlso tk(i).K = "v"c AndAlso tk(i + 1).Eq("=")) Then Return tk
        Dim r = Rng(tk, 0, i), d = 0, start = True
        While i < tk.Count
            Dim t = tk(i)
            If d = 0 AndAlso start AndAlso t.K = "v"c AndAlso i + 1 < tk.Count AndAlso tk(i + 1).Eq("=") Then
                names.Add(t.T) : i += 2 : start = False : Continue While
            End If
            start = d = 0 AndAlso t.Eq(",")
            If t.Eq("(") Then d += 1
            If t.Eq(")") Then d -= 1
            r.Add(t) : i += 1
        End While
        Return r
    End Function

    Sub ExecStmt(tk As List(Of Tok), v As Vars)
        Dim i = 1
        If tk(i).Eq("(") Then
            Dim j = Close(tk, i)
            RunText(CStr(Eval(Rng(tk, i + 1, j), v)), New Vars)
            Return
        End If
        Dim retVar As String = Nothing
        If tk(i).K = "v"c AndAlso i + 1 < tk.Count AndAlso tk(i + 1).Eq("=") Then retVar = tk(i).T : i += 2
        Dim name = ProcName(tk, i)
        i += 1
        While i < tk.Count AndAlso tk(i).Eq(".") : i += 2 : End While
        Dim pos As New List(Of Object), named As New Vars
        For Each a In SplitTop(Rng(tk, i, tk.Count))
            ' OUTPUT is dropped and the argument is passed by value, so values the procedure
            ' assigns never reach the caller's variable.
            If a.Count > 1 AndAlso a(a.Count - 1).Eq("OUTPUT", "OUT") Then a.RemoveAt(a.Count - 1)
            If a.Count > 2 AndAlso a(0).K = "v"c AndAlso a(1).Eq("=") Then
                named(a(0).T) = Eval(Rng(a, 2, a.Count), v)
            Else
                pos.Add(Eval(a, v))
            End If
        Next
        Dim rc = CallProc(name, pos, named)
        If retVar IsNot Nothing Then v(retVar) = rc
    End Sub

    Sub RunText(sql As String, v As Vars)
        Depth += 1
        Try
            Dim p = 0
            RunList(ParseList(Lex(If(sql, "")), p, False), v)
        Finally
            Depth -= 1
        End Try
    End Sub

    Function CallProc(name As String, pos As List(Of Object), named As Vars) As Long
        name = ProcName(Lex(name), 0)
        If name.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then
            If pos.Count = 0 Then Throw New SqlErr(201, "Procedure or function 'sp_executesql' expects parameter '@statement', which was not supplied.")
            ' The parameter declaration list is not read. Named values pass through untyped, and
            ' OUTPUT parameters are not returned.
            RunText(CStr(pos(0)), named)
            Return 0
        End If
        Dim r = Exec("SELECT Definition FROM __procedures WHERE Name = @n", New Vars From {{"@n", name}})
        If r.Rows.Count = 0 Then Throw New SqlErr(2812, "Could not find stored procedure '" & name & "'.")
        Dim tk = Lex(CStr(r.Rows(0)(0)))
        Dim i = If(tk(1).Eq("OR"), 4, 2), d = 0
        While i < tk.Count AndAlso tk(i + 1).Eq(".") : i += 2 : End While
        i += 1
        Dim asAt = i
        While asAt < tk.Count AndAlso Not (d = 0 AndAlso tk(asAt).Eq("AS"))
            If tk(asAt).Eq("(") Then d += 1
            If tk(asAt).Eq(")") Then d -= 1
            asAt += 1
        End While
        Dim head = Rng(tk, i, asAt)
        If head.Count > 0 AndAlso head(0).Eq("(") Then head = Rng(head, 1, head.Count - 1)
        Dim vars As New Vars, k = 0
        For Each prm In SplitTop(head)
            Dim pn = prm(0).T, eq = prm.FindIndex(Function(t) t.Eq("="))
            If named.ContainsKey(pn) Then
                vars(pn) = named(pn)
            ElseIf k < pos.Count Then
                vars(pn) = pos(k)
            ElseIf eq > 0 Then
                vars(pn) = Eval(Rng(prm, eq + 1, prm.Count).Where(Function(t) Not t.Eq("OUTPUT", "OUT", "READONLY")).ToList(), vars)
            Else
                Throw New SqlErr(201, "Procedure or function '" & name & "' expects parameter '" & pn & "', which was not supplied.")
            End If
            k += 1
        Next
        Dim saveNc = NoCount
        Depth += 1 : RetVal = 0
        Try
            Dim p = 0
            RunList(ParseList(Rng(tk, asAt + 1, tk.Count), p, False), vars)
        Finally
            Depth -= 1 : NoCount = saveNc
        End Try
        Return RetVal
    End Function

    ' ---------- SQLite ----------

    Function Exec(sql As String, v As Vars) As Result
        Dim st As sqlite3_stmt = Nothing, r As New Result
        Dim rc = raw.sqlite3_prepare_v2(H, sql, st)
        If rc <> 0 Then Throw Fail()
        If st Is Nothing OrElse st.IsInvalid Then Return r
        Try
            For i = 1 To raw.sqlite3_bind_parameter_count(st)
                Dim n = raw.sqlite3_bind_parameter_name(st, i).utf8_to_string(), x As Object = Nothing
                If v Is Nothing OrElse Not v.TryGetValue(n, x) Then Throw New SqlErr(137, "Must declare the scalar variable """ & n & """.")
                If IsNull(x) Then
                    raw.sqlite3_bind_null(st, i)
                ElseIf TypeOf x Is Long Then
                    raw.sqlite3_bind_int64(st, i, CLng(x))
                ElseIf TypeOf x Is Double Then
                    raw.sqlite3_bind_double(st, i, CDbl(x))
                ElseIf TypeOf x Is Byte() Then
                    raw.sqlite3_bind_blob(st, i, CType(x, Byte()))
                Else
                    raw.sqlite3_bind_text(st, i, CStr(x))
                End If
            Next
            Dim nc = raw.sqlite3_column_count(st)
            For i = 0 To nc - 1
                r.Names.Add(raw.sqlite3_column_name(st, i).utf8_to_string())
                r.Decl.Add(raw.sqlite3_column_decltype(st, i).utf8_to_string())
            Next
            Do
                rc = raw.sqlite3_step(st)
                If rc = raw.SQLITE_DONE Then Exit Do
                If rc <> raw.SQLITE_ROW Then Throw Fail()
                Dim row(nc - 1) As Object
                For i = 0 To nc - 1
                    Select Case raw.sqlite3_column_type(st, i)
                        Case raw.SQLITE_INTEGER : row(i) = raw.sqlite3_column_int64(st, i)
                        Case raw.SQLITE_FLOAT : row(i) = raw.sqlite3_column_double(st, i)
                        Case raw.SQLITE_TEXT : row(i) = raw.sqlite3_column_text(st, i).utf8_to_string()
                        Case raw.SQLITE_BLOB : row(i) = raw.sqlite3_column_blob(st, i).ToArray()
                    End Select
                Next
                r.Rows.Add(row)
            Loop
            r.Changes = raw.sqlite3_changes(H)
            Return r
        Finally
            raw.sqlite3_finalize(st)
        End Try
    End Function

    Function Fail() As SqlErr
        Dim m = raw.sqlite3_errmsg(H).utf8_to_string()
        Dim x = Regex.Match(m, "^no such (table|column): (.*)$")
        If x.Success Then Return New SqlErr(If(x.Groups(1).Value = "table", 208, 207), "Invalid " & If(x.Groups(1).Value = "table", "object", "column") & " name '" & x.Groups(2).Value & "'.")
        ' Primary key and unique index violations both get 2627 here; SQL Server reports a unique
        ' index violation as 2601.
        If m.StartsWith("UNIQUE constraint failed") Then Return New SqlErr(2627, "Violation of PRIMARY KEY or UNIQUE constraint: " & m & ". Cannot insert duplicate key.")
        Return New SqlErr(If(m.Contains("syntax error"), 102, 50000), m)
    End Function

    Function ObjectId(n As Object) As Object
        If IsNull(n) Then Return Nothing
        Dim name = Lex(CStr(n)).Where(Function(t) t.K <> "o"c).Select(Function(t) t.T).LastOrDefault()
        Dim r = Exec("SELECT rowid FROM sqlite_master WHERE type IN ('table', 'view') AND name = @n COLLATE NOCASE UNION ALL SELECT rowid + 1000000 FROM __procedures WHERE Name = @n", New Vars From {{"@n", name}})
        Return If(r.Rows.Count > 0, r.Rows(0)(0), Nothing)
    End Function

    Function ColLength(tbl As Object, col As Object) As Object
        If IsNull(tbl) OrElse IsNull(col) Then Return Nothing
        Dim name = Lex(CStr(tbl)).Where(Function(t) t.K <> "o"c).Select(Function(t) t.T).LastOrDefault()
        Dim r = Exec("SELECT type FROM pragma_table_info(@t) WHERE name = @c COLLATE NOCASE", New Vars From {{"@t", name}, {"@c", col}})
        If r.Rows.Count = 0 Then Return Nothing
        Dim c = FromDecl(CStr(r.Rows(0)(0)))
        ' A VARCHAR or CHAR column also counts two bytes per character: VARCHAR(10) gives 20 here
        ' and 10 on SQL Server. Every non-integer, non-text type gives 8, even BIT or
        ' UNIQUEIDENTIFIER.
        If c IsNot Nothing AndAlso c.K = "str" Then Return If(c.Max, -1L, c.Size * 2L)
        Return If(c IsNot Nothing AndAlso c.K = "int", CLng(c.Size), 8L)
    End Function

    ' ---------- dates ----------

    Shared Function Canon(d As DateTime) As String
        Return d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    End Function

    Shared Function IsNull(v As Object) As Boolean
        Return v Is Nothing OrElse TypeOf v Is DBNull
    End Function

    Shared Function FromMatch(m As Match) As DateTime
        Dim g = Function(k As Integer) If(m.Groups(k).Success, CInt(m.Groups(k).Value), 0)
        Dim frac = If(m.Groups(7).Success, Double.Parse("0." & m.Groups(7).Value, Inv), 0)
        Return New DateTime(g(1), g(2), g(3), g(4), g(5), g(6)).AddMilliseconds(Math.Round(frac * 1000))
    End Function

    ' a string that is a date in SQL Server's yyyy-M-d [H:m[:s[.f]]] form becomes 'yyyy-MM-dd HH:mm:ss.fff'
    Shared Function NormStr(s As String) As String
        Dim m = DateRx.Match(s)
        If Not m.Success Then Return s
        Try
            Return Canon(FromMatch(m))
        Catch
            Return s
        End Try
    End Function

    Shared Function ToDate(v As Object) As DateTime
        If TypeOf v Is Long OrElse TypeOf v Is Double Then Return New DateTime(1900, 1, 1).AddDays(CDbl(v))
        Dim s = CStr(v), d As DateTime
        Try
            Dim m = DateRx.Match(s)
            If Not m.Success Then m = CompactRx.Match(s)
            If m.Success Then Return FromMatch(m)
        Catch
        End Try
        If DateTime.TryParse(s, Inv, DateTimeStyles.None, d) Then Return d
        Throw New SqlErr(241, "Conversion failed when converting date and/or time from character string.")
    End Function

    ''' <summary>
    ''' Week, quarter, dayofyear, weekday, microsecond and nanosecond are missing here, and they
    ''' fail with error 155.
    ''' </summary>
    Shared ReadOnly Parts As Dictionary(Of String, String) = "yy:year yyyy:year mm:month m:month dd:day d:day hh:hour mi:minute n:minute ss:second s:second ms:millisecond".Split(" "c).ToDictionary(Function(x) x.Split(":"c)(0), Function(x) x.Split(":"c)(1))

    Shared Function DPart(p As String) As String
        p = p.ToLowerInvariant()
        Return If(Parts.ContainsKey(p), Parts(p), p)
    End Function

    Shared Function Unit(p As String) As Long
        Select Case p
            Case "day" : Return TimeSpan.TicksPerDay
            Case "hour" : Return TimeSpan.TicksPerHour
            Case "minute" : Return TimeSpan.TicksPerMinute
            Case "second" : Return TimeSpan.TicksPerSecond
            Case "millisecond" : Return TimeSpan.TicksPerMillisecond
        End Select
        Throw New SqlErr(155, "'" & p & "' is not a recognized datepart option.")
    End Function

    ' DATEDIFF counts the boundaries crossed, as SQL Server does
    Shared Function DateDiffF(part As String, a As Object, b As Object) As Object
        If IsNull(a) OrElse IsNull(b) Then Return Nothing
        Dim x = ToDate(a), y = ToDate(b), p = DPart(part)
        Select Case p
            Case "year" : Return CLng(y.Year - x.Year)
            Case "month" : Return CLng((y.Year - x.Year) * 12 + y.Month - x.Month)
        End Select
        ' The count is 64-bit, so a millisecond difference above the int range, about 24.8 days,
        ' is returned here. SQL Server raises an overflow error instead.
        Return y.Ticks \ Unit(p) - x.Ticks \ Unit(p)
    End Function

    Shared Function DateAddF(part As String, n As Object, d As Object) As Object
        If IsNull(n) OrElse IsNull(d) Then Return Nothing
        Dim x = ToDate(d), k = CLng(Math.Truncate(Convert.ToDouble(n, Inv))), p = DPart(part)
        Select Case p
            Case "year" : x = x.AddYears(CInt(k))
            Case "month" : x = x.AddMonths(CInt(k))
            Case Else : x = x.AddTicks(k * Unit(p))
        End Select
        Return Canon(x)
    End Function

    ' ---------- result sets ----------

    Shared Function DecSize(p As Integer) As Integer
        Return If(p <= 9, 5, If(p <= 19, 9, If(p <= 28, 13, 17)))
    End Function

    ' the TDS type of a column declared with this SQL Server type name
    Shared Function FromDecl(decl As String) As ColT
        If decl Is Nothing Then Return Nothing
        Dim m = Regex.Match(decl.ToLowerInvariant(), "^\s*([a-z_ ]+?)\s*(?:\(\s*(-?\d+|max)\s*(?:,\s*(\d+)\s*)?\))?\s*$")
        If Not m.Success Then Return Nothing
        Dim a1 = If(m.Groups(2).Success AndAlso m.Groups(2).Value <> "max", CInt(m.Groups(2).Value), -1)
        Dim a2 = If(m.Groups(3).Success, CInt(m.Groups(3).Value), 0)
        Select Case m.Groups(1).Value
            Case "int", "integer" : Return New ColT With {.K = "int", .Size = 4}
            Case "bigint" : Return New ColT With {.K = "int", .Size = 8}
            Case "smallint" : Return New ColT With {.K = "int", .Size = 2}
            Case "tinyint" : Return New ColT With {.K = "int", .Size = 1}
            Case "bit", "boolean" : Return New ColT With {.K = "bit"}
            Case "float", "double", "double precision" : Return New ColT With {.K = "flt", .Size = 8}
            Case "real" : Return New ColT With {.K = "flt", .Size = 4}
            Case "decimal", "numeric" : Return New ColT With {.K = "dec", .Prec = If(a1 > 0, Math.Min(a1, 38), 18), .Scale = a2}
            Case "money" : Return New ColT With {.K = "dec", .Prec = 19, .Scale = 4}
            Case "smallmoney" : Return New ColT With {.K = "dec", .Prec = 10, .Scale = 4}
            Case "datetime", "smalldatetime", "datetime2", "datetimeoffset" : Return New ColT With {.K = "dt"}
            Case "date" : Return New ColT With {.K = "date"}
            Case "nvarchar", "varchar", "nchar", "char", "ntext", "text", "sysname", "xml"
                Return New ColT With {.K = "str", .Size = If(a1 > 0 AndAlso a1 <= 4000, a1, 0), .Max = Not (a1 > 0 AndAlso a1 <= 4000)}
            Case "uniqueidentifier" : Return New ColT With {.K = "guid"}
            Case "varbinary", "binary", "image", "blob" : Return New ColT With {.K = "bin"}
        End Select
        Return Nothing
    End Function

    ' can v be sent as a value of type c?
    Shared Function Fits(c As ColT, v As Object) As Boolean
        If IsNull(v) Then Return True
        Try
            Select Case c.K
                Case "int"
                    Dim x = ToLong(v)
                    Select Case c.Size
                        Case 1 : Return x >= 0 AndAlso x <= 255
                        Case 2 : Return x >= Short.MinValue AndAlso x <= Short.MaxValue
                        Case 4 : Return x >= Integer.MinValue AndAlso x <= Integer.MaxValue
                    End Select
                Case "bit", "flt" : ToDbl(v)
                Case "dec" : Return Math.Abs(ToDec(v)) < CDec(10 ^ Math.Min(c.Prec - c.Scale, 28))
                Case "dt", "date" : ToDate(v)
                Case "str" : Return Not TypeOf v Is Byte() AndAlso (c.Max OrElse ToStr(v).Length <= c.Size)
                Case "guid" : Return Guid.TryParse(CStr(v), Nothing)
                Case "bin" : Return TypeOf v Is Byte()
            End Select
            Return True
        Catch
            Return False
        End Try
    End Function

    ' the type of a column with no declared type, from its values
    Shared Function Infer(rows As List(Of Object()), c As Integer) As ColT
        Dim txt = False, real = False, int = False, blob = False, dates = True, big = False
        For Each row In rows
            Dim v = row(c)
            If TypeOf v Is Long Then
                int = True : big = big OrElse CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue
            ElseIf TypeOf v Is Double Then
                real = True
            ElseIf TypeOf v Is String Then
                txt = True : dates = dates AndAlso CanonRx.IsMatch(CStr(v))
            ElseIf TypeOf v Is Byte() Then
                blob = True
            End If
        Next
        If blob AndAlso Not (txt OrElse real OrElse int) Then Return New ColT With {.K = "bin"}
        If txt OrElse blob Then Return If(dates AndAlso Not (real OrElse int OrElse blob), New ColT With {.K = "dt"}, New ColT With {.K = "str", .Max = True})
        If real Then Return New ColT With {.K = "flt", .Size = 8}
        Return New ColT With {.K = "int", .Size = If(big, 8, 4)}
    End Function

    Shared Function ToLong(v As Object) As Long
        If TypeOf v Is Long Then Return CLng(v)
        Return CLng(Math.Truncate(ToDbl(v)))
    End Function
    Shared Function ToDbl(v As Object) As Double
        If TypeOf v Is String Then
            Dim s = CStr(v).Trim().ToLowerInvariant()
            If s = "true" Then Return 1
            If s = "false" Then Return 0
            Return Double.Parse(s, NumberStyles.Float, Inv)
        End If
        Return Convert.ToDouble(v, Inv)
    End Function
    Shared Function ToDec(v As Object) As Decimal
        If TypeOf v Is String Then Return Decimal.Parse(CStr(v), NumberStyles.Float, Inv)
        Return Convert.ToDecimal(v, Inv)
    End Function
    Shared Function ToStr(v As Object) As String
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", Inv)
        Return Convert.ToString(v, Inv)
    End Function

    Shared Function ColName(n As String) As String
        Return If(n IsNot Nothing AndAlso Regex.IsMatch(n, "^[\p{L}_#$][\p{L}\p{Nd}_#$@ ]*$"), n, "")
    End Function

    Sub SendRows(r As Result)
        Dim w = Out, n = r.Names.Count, cols(n - 1) As ColT
        w.B(&H81) : w.U16(n)
        For c = 0 To n - 1
            Dim t = FromDecl(r.Decl(c)), cc = c
            ' Computed columns have no declared type in SQLite, so their type is inferred from the
            ' values. A CAST to DECIMAL comes back as float, and a column of only nulls as int.
            If t Is Nothing OrElse Not r.Rows.All(Function(row) Fits(t, row(cc))) Then t = Infer(r.Rows, c)
            cols(c) = t
            w.I32(0) : w.U16(9)
            Select Case t.K
                Case "int" : w.B(&H26) : w.B(t.Size)
                Case "bit" : w.B(&H68) : w.B(1)
                Case "flt" : w.B(&H6D) : w.B(t.Size)
                Case "dec" : w.B(&H6A) : w.B(DecSize(t.Prec)) : w.B(t.Prec) : w.B(t.Scale)
                Case "dt" : w.B(&H6F) : w.B(8)
                Case "date" : w.B(&H28)
                Case "guid" : w.B(&H24) : w.B(16)
                Case "str" : w.B(&HE7) : w.U16(If(t.Max, &HFFFF, t.Size * 2)) : w.Bytes(Tw.Coll)
                Case Else : w.B(&HA5) : w.U16(&HFFFF)
            End Select
            ' Names containing other characters, such as COUNT(*), are sent empty, as SQL Server
            ' does for unnamed expressions. An alias like [a-b], which SQL Server keeps, is
            ' blanked too.
            w.BStr(ColName(r.Names(c)))
        Next
        For Each row In r.Rows
            w.B(&HD1)
            For c = 0 To n - 1 : WriteVal(w, cols(c), row(c)) : Next
        Next
    End Sub

    Shared Sub WriteVal(w As Tw, t As ColT, v As Object)
        If IsNull(v) Then
            If t.K = "str" AndAlso Not t.Max Then
                w.U16(&HFFFF)
            ElseIf t.K = "str" OrElse t.K = "bin" Then
                w.I64(-1)
            Else
                w.B(0)
            End If
            Return
        End If
        Select Case t.K
            Case "int" : w.B(t.Size)
                Dim x = ToLong(v)
                Select Case t.Size
                    Case 8 : w.I64(x)
                    Case 4 : w.I32(x)
                    Case 2 : w.U16(x)
                    Case Else : w.B(x)
                End Select
            Case "bit" : w.B(1) : w.B(If(ToDbl(v) <> 0, 1, 0))
            Case "flt"
                w.B(t.Size)
                w.Bytes(If(t.Size = 4, BitConverter.GetBytes(CSng(ToDbl(v))), BitConverter.GetBytes(ToDbl(v))))
            Case "dec"
                Dim d = Math.Round(ToDec(v), t.Scale, MidpointRounding.AwayFromZero), size = DecSize(t.Prec)
                Dim mag = New BigInteger(Math.Abs(d) * CDec(10 ^ t.Scale)).ToByteArray()
                w.B(size) : w.B(If(d < 0, 0, 1))
                For k = 0 To size - 2 : w.B(If(k < mag.Length, mag(k), 0)) : Next
            Case "dt"
                Dim d = ToDate(v), days = (d.Date - New DateTime(1900, 1, 1)).Days
                Dim ticks = CLng(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                If ticks >= 25920000 Then days += 1 : ticks = 0
                w.B(8) : w.I32(days) : w.I32(ticks)
            Case "date"
                Dim days = (ToDate(v).Date - DateTime.MinValue).Days
                w.B(3) : w.B(days) : w.B(days >> 8) : w.B(days >> 16)
            Case "guid" : w.B(16) : w.Bytes(Guid.Parse(CStr(v)).ToByteArray())
            Case Else
                Dim b = If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.Unicode.GetBytes(ToStr(v)))
                If t.K = "str" AndAlso Not t.Max Then
                    w.U16(b.Length) : w.Bytes(b)
                Else
                    w.I64(b.Length)
                    If b.Length > 0 Then w.I32(b.Length) : w.Bytes(b)
                    w.I32(0)
                End If
        End Select
    End Sub
End Class
