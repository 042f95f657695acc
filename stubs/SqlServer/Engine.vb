' Stand-in for Microsoft SQL Server, written for ObdeBex: one session's database work. Each catalog is a
' SQLite file <data>/<catalog>.db, created from its script <catalog>.sql beside this program on first use.
' Statements are parsed with ScriptDom; procedure and function bodies run statement by statement. Views,
' procedures and functions are kept in the table __proc of their catalog.

''' <summary>The variables of a batch, procedure or function.</summary>
Public Class Scope
    Public ReadOnly Values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
    Public ReadOnly Types As New Dictionary(Of String, SqlType)(StringComparer.OrdinalIgnoreCase)
    Public ReturnValue As Object = 0L

    Public Sub SetVar(name As String, value As Object)
        Dim t As SqlType = Nothing
        Values(name) = If(Types.TryGetValue(name, t), Cast(value, t), value)
    End Sub
End Class

Public Class Engine
    Private ReadOnly folder As String
    Public Catalog As String
    Private db As SqliteConnection
    Private ReadOnly attached As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Public TranCount As Integer
    ''' <summary>Where results go; Nothing while a script or a function runs.</summary>
    Public Out As TdsWriter
    Private doneToken As Byte = &HFD
    Private functionError As SqlError

    Private Shared ReadOnly Parsed As New Dictionary(Of String, TSqlFragment)
    Private ReadOnly functionTypes As New Dictionary(Of String, SqlType)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Types that SQLite cannot report (views' computed columns, bigint identity columns), by column name.</summary>
    Private ReadOnly objectHints As New Dictionary(Of String, Dictionary(Of String, SqlType))(StringComparer.OrdinalIgnoreCase)

    Public Sub New(folder As String)
        Me.folder = folder
    End Sub

    ' ---- catalogs ----

    Private Function FileOf(catalog As String) As String
        Dim existing = Directory.GetFiles(folder, "*.db").FirstOrDefault(Function(f) Path.GetFileNameWithoutExtension(f).Equals(catalog, StringComparison.OrdinalIgnoreCase))
        Return If(existing, Path.Combine(folder, catalog & ".db"))
    End Function

    Private Shared Function ScriptOf(catalog As String) As String
        Return Directory.GetFiles(AppContext.BaseDirectory, "*.sql").FirstOrDefault(Function(f) Path.GetFileNameWithoutExtension(f).Equals(catalog, StringComparison.OrdinalIgnoreCase))
    End Function

    ''' <summary>Opens the catalog named at login, creating it from its script when it does not exist yet.</summary>
    Public Sub Open(catalog As String)
        Dim file = FileOf(catalog)
        Dim isNew = Not IO.File.Exists(file)
        Dim script = ScriptOf(catalog)
        ' Unlike SQL Server, which answers error 4060 for any database that does not exist, this
        ' stub creates a missing catalog from its script on first open, and opens master as an
        ' empty new file when it has no script.
        If isNew AndAlso script Is Nothing AndAlso Not catalog.Equals("master", StringComparison.OrdinalIgnoreCase) Then
            Throw New SqlError(4060, "Cannot open database """ & catalog & """ requested by the login. The login failed.", 11)
        End If
        Me.Catalog = catalog
        db = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = file, .Pooling = False}.ToString())
        db.Open()
        Values.Register(db, Me)
        Run("PRAGMA foreign_keys = ON")
        Run("PRAGMA trusted_schema = ON")
        If isNew Then
            Try
                Run("PRAGMA journal_mode = WAL")
                Run("CREATE TABLE __proc (name TEXT PRIMARY KEY COLLATE NOCASE, kind TEXT, body TEXT, needs TEXT, seq INTEGER, hints TEXT)")
                If script IsNot Nothing Then
                    Console.WriteLine("Creating catalog " & catalog & " from " & script)
                    Dim saved = Out
                    Out = Nothing
                    RunBatch(IO.File.ReadAllText(script), New Scope())
                    Out = saved
                End If
            Catch ex As Exception
                Console.WriteLine("Catalog " & catalog & " not created: " & ex.Message)
                Close()
                SqliteConnection.ClearAllPools()
                IO.File.Delete(file)
                Throw
            End Try
        Else
            LoadObjects()
        End If
    End Sub

    ''' <summary>Registers the functions and creates the views (as TEMP views, so they may read attached catalogs).</summary>
    Private Sub LoadObjects()
        For Each row In Rows("SELECT name, kind, body, needs, hints FROM __proc ORDER BY seq")
            AddHints(CStr(row(0)), If(IsNull(row(4)), "", CStr(row(4))))
            For Each need In CStr(If(IsNull(row(3)), "", row(3))).Split({","c}, StringSplitOptions.RemoveEmptyEntries)
                Attach(need)
            Next
            If CStr(row(1)) = "V" Then Run(CStr(row(2)))
            If CStr(row(1)) = "F" Then RegisterFunction(CStr(row(0)), CStr(row(2)))
        Next
    End Sub

    Private Sub AddHints(name As String, text As String)
        Dim hints As New Dictionary(Of String, SqlType)(StringComparer.OrdinalIgnoreCase)
        For Each pair In text.Split({";"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim kv = pair.Split("="c)
            hints(kv(0)) = SqlType.Parse(kv(1))
        Next
        objectHints(name) = hints
    End Sub

    ''' <summary>The hint for a result column: from the statement's own aliases, else from the tables and views it reads.</summary>
    Private Function Hint(tr As Translator, column As String) As SqlType
        Dim h As SqlType = Nothing
        If tr.Hints.TryGetValue(column, h) Then Return h
        For Each t In tr.Tables
            If objectHints.ContainsKey(t) AndAlso objectHints(t).TryGetValue(column, h) Then Return h
        Next
        Return Nothing
    End Function

    Public Function FunctionType(name As String) As SqlType
        Dim t As SqlType = Nothing
        Return If(functionTypes.TryGetValue(name, t), t, Nothing)
    End Function

    ''' <summary>Attaches another catalog for a three-part name; returns its schema name.</summary>
    Public Function Attach(catalog As String) As String
        If attached.Contains(catalog) Then Return catalog
        Dim file = FileOf(catalog)
        ' A three-part name that points at a catalog not yet created makes this stub create it
        ' from its script, while SQL Server never creates a database because a query names it.
        If Not IO.File.Exists(file) Then
            Dim other As New Engine(folder)
            other.Open(catalog)
            other.Close()
        End If
        Run("ATTACH DATABASE '" & file.Replace("'", "''") & "' AS " & Translator.Quote(catalog))
        attached.Add(catalog)
        Return catalog
    End Function

    Public Sub Close()
        If db IsNot Nothing Then db.Dispose()
        db = Nothing
    End Sub

    ''' <summary>The reset of a pooled connection: an open transaction is rolled back.</summary>
    Public Sub Reset()
        If TranCount > 0 Then Rollback()
    End Sub

    ' ---- transactions ----

    Public Sub Begin()
        If TranCount = 0 Then Run("BEGIN")
        TranCount += 1
    End Sub

    Public Sub Commit()
        If TranCount = 0 Then Throw New SqlError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount -= 1
        If TranCount = 0 Then Run("COMMIT")
    End Sub

    Public Sub Rollback()
        If TranCount = 0 Then Throw New SqlError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.")
        TranCount = 0
        Run("ROLLBACK")
    End Sub

    ' ---- SQLite access ----

    Private Function Command(sql As String, Optional tr As Translator = Nothing, Optional sc As Scope = Nothing) As SqliteCommand
        Dim cmd = db.CreateCommand()
        cmd.CommandText = sql
        If tr IsNot Nothing Then
            For Each n In tr.Used
                Dim v As Object = Nothing
                If Not sc.Values.TryGetValue(n, v) Then
                    Throw New SqlError(137, "Must declare the scalar variable ""@" & n & """.", 15)
                End If
                cmd.Parameters.AddWithValue("@" & n, If(v, DBNull.Value))
            Next
        End If
        Return cmd
    End Function

    Private Function Run(sql As String, Optional tr As Translator = Nothing, Optional sc As Scope = Nothing) As Integer
        Using cmd = Command(sql, tr, sc)
            Return Wrap(Function() cmd.ExecuteNonQuery())
        End Using
    End Function

    Private Function Rows(sql As String, Optional tr As Translator = Nothing, Optional sc As Scope = Nothing) As List(Of Object())
        Dim names As List(Of String) = Nothing, types As List(Of SqlType) = Nothing
        Return Rows(sql, tr, sc, names, types)
    End Function

    ''' <summary>Runs a query and reads all its rows, with the names and the declared types of its columns.</summary>
    Private Function Rows(sql As String, tr As Translator, sc As Scope, ByRef names As List(Of String), ByRef types As List(Of SqlType)) As List(Of Object())
        Dim result As New List(Of Object())
        Dim n As New List(Of String), t As New List(Of SqlType)
        Using cmd = Command(sql, tr, sc)
            Wrap(Function()
                     Using r = cmd.ExecuteReader()
                         For i = 0 To r.FieldCount - 1
                             n.Add(r.GetName(i))
                             Dim decl As String = Nothing
                             Try
                                 decl = r.GetDataTypeName(i)
                             Catch ex As Exception
                             End Try
                             t.Add(If(decl Is Nothing OrElse {"INTEGER", "REAL", "TEXT", "BLOB", ""}.Contains(decl), Nothing, SqlType.Parse(decl)))
                         Next
                         While r.Read()
                             Dim row(r.FieldCount - 1) As Object
                             r.GetValues(row)
                             result.Add(row)
                         End While
                     End Using
                     Return 0
                 End Function)
        End Using
        names = n : types = t
        Return result
    End Function

    ''' <summary>Turns SQLite errors into SQL Server's numbers.</summary>
    Private Function Wrap(f As Func(Of Integer)) As Integer
        Try
            functionError = Nothing
            Return f()
        Catch ex As SqliteException
            If functionError IsNot Nothing Then Throw functionError
            Dim m = ex.Message
            Select Case ex.SqliteExtendedErrorCode
                Case 787 : Throw New SqlError(547, "The statement conflicted with the FOREIGN KEY / REFERENCE constraint. The statement has been terminated. (" & m & ")")
                Case 1555, 2067 : Throw New SqlError(2627, "Violation of PRIMARY KEY or UNIQUE KEY constraint. Cannot insert duplicate key. (" & m & ")", 14)
                Case 1299 : Throw New SqlError(515, "Cannot insert the value NULL into column; column does not allow nulls. (" & m & ")")
                Case 275 : Throw New SqlError(547, "The statement conflicted with the CHECK constraint. (" & m & ")")
            End Select
            Dim hit = Text.RegularExpressions.Regex.Match(m, "no such (table|column|function): ([^']+)")
            If hit.Success Then
                Select Case hit.Groups(1).Value
                    Case "table" : Throw New SqlError(208, "Invalid object name '" & hit.Groups(2).Value & "'.")
                    Case "column" : Throw New SqlError(207, "Invalid column name '" & hit.Groups(2).Value & "'.")
                    Case Else : Throw New SqlError(195, "'" & hit.Groups(2).Value & "' is not a recognized built-in function name.", 15)
                End Select
            End If
            ' Any SQLite error not mapped above reaches the client as number 50000 with SQLite's
            ' own text, and the mapped ones carry SQLite's message instead of the constraint and
            ' object names SQL Server reports.
            Throw New SqlError(50000, m)
        End Try
    End Function

    ''' <summary>Called by the registered functions, so that their SQL Server error survives SQLite.</summary>
    Public Function Guard(f As Func(Of Object)) As Object
        Try
            Return f()
        Catch ex As SqlError
            functionError = ex
            Throw
        End Try
    End Function

    ' ---- batches ----

    Public Shared Function Parse(text As String) As TSqlScript
        Dim errors As IList(Of ParseError) = Nothing
        Dim f = New TSql160Parser(True).Parse(New StringReader(text), errors)
        If errors.Count > 0 Then
            ' Only the first parse error is raised, and always as number 102, whereas SQL Server
            ' reports every error it finds, with numbers such as 156 for a misplaced keyword.
            Throw New SqlError(102, "Incorrect syntax near line " & errors(0).Line & ": " & errors(0).Message, 15)
        End If
        Return DirectCast(f, TSqlScript)
    End Function

    ''' <summary>Runs every statement of a script or batch (GO separates batches).</summary>
    Public Sub RunBatch(text As String, sc As Scope, Optional inProc As Boolean = False)
        doneToken = If(inProc, CByte(&HFF), CByte(&HFD))
        For Each batch In Parse(text).Batches
            For Each st In batch.Statements
                Try
                    If Exec(st, sc, text) Then Return
                Catch ex As Exception When Out Is Nothing AndAlso Not inProc
                    Dim e = TryCast(ex, SqlError)
                    Throw New SqlError(If(e Is Nothing, 50000, e.Number), ex.Message & " (script line " & st.StartLine & ")", If(e Is Nothing, CByte(16), e.Severity))
                End Try
            Next
        Next
    End Sub

    Private Sub Done(curCmd As Integer, count As Long)
        If Out IsNot Nothing Then Out.Done(doneToken, TdsWriter.DoneCount, curCmd, count)
    End Sub

    ''' <summary>Runs one statement; True when it was RETURN.</summary>
    Private Function Exec(st As TSqlStatement, sc As Scope, text As String) As Boolean
        Dim tr As New Translator(Me)
        If TypeOf st Is SelectStatement Then
            DoSelect(DirectCast(st, SelectStatement), sc)
        ElseIf TypeOf st Is InsertStatement Then
            Done(&HC3, Run(tr.Insert(DirectCast(st, InsertStatement).InsertSpecification), tr, sc))
        ElseIf TypeOf st Is UpdateStatement Then
            Done(&HC5, Run(tr.Update(DirectCast(st, UpdateStatement).UpdateSpecification), tr, sc))
        ElseIf TypeOf st Is DeleteStatement Then
            Done(&HC4, Run(tr.Delete(DirectCast(st, DeleteStatement).DeleteSpecification), tr, sc))
        ElseIf TypeOf st Is DeclareVariableStatement Then
            For Each d In DirectCast(st, DeclareVariableStatement).Declarations
                Dim n = Translator.VarName(d.VariableName.Value)
                sc.Types(n) = SqlType.FromDataType(d.DataType)
                sc.SetVar(n, If(d.Value Is Nothing, DBNull.Value, Eval(d.Value, sc)))
            Next
        ElseIf TypeOf st Is SetVariableStatement Then
            Dim s = DirectCast(st, SetVariableStatement)
            Dim n = Translator.VarName(s.Variable.Name)
            Dim v = Eval(s.Expression, sc)
            sc.SetVar(n, v)
        ElseIf TypeOf st Is IfStatement Then
            Dim s = DirectCast(st, IfStatement)
            If Test(s.Predicate, sc) Then
                Return Exec(s.ThenStatement, sc, text)
            ElseIf s.ElseStatement IsNot Nothing Then
                Return Exec(s.ElseStatement, sc, text)
            End If
        ElseIf TypeOf st Is BeginEndBlockStatement Then
            For Each inner In DirectCast(st, BeginEndBlockStatement).StatementList.Statements
                If Exec(inner, sc, text) Then Return True
            Next
        ElseIf TypeOf st Is ReturnStatement Then
            Dim e = DirectCast(st, ReturnStatement).Expression
            sc.ReturnValue = If(e Is Nothing, 0L, Eval(e, sc))
            Return True
        ElseIf TypeOf st Is CreateTableStatement Then
            Dim ct = DirectCast(st, CreateTableStatement)
            Run(CreateTable(ct, tr))
            ' an identity column is SQLite's INTEGER key; its declared type is kept as a hint
            Dim hints = String.Join(";", ct.Definition.ColumnDefinitions.Where(Function(c) c.IdentityOptions IsNot Nothing).Select(Function(c) c.ColumnIdentifier.Value & "=" & SqlType.FromDataType(c.DataType).ToString()))
            If hints <> "" Then
                AddHints(ct.SchemaObjectName.BaseIdentifier.Value, hints)
                Define(ct.SchemaObjectName.BaseIdentifier.Value, "T", "", "", hints)
            End If
        ElseIf TypeOf st Is AlterTableAddTableElementStatement Then
            AlterAdd(DirectCast(st, AlterTableAddTableElementStatement), tr)
        ElseIf TypeOf st Is ViewStatementBody Then
            Dim v = DirectCast(st, ViewStatementBody)
            Dim name = v.SchemaObjectName.BaseIdentifier.Value
            Dim cols = If(v.Columns.Count = 0, "", "(" & String.Join(", ", v.Columns.Select(Function(c) Translator.Quote(c.Value))) & ")")
            Dim top = TryCast(v.SelectStatement.QueryExpression, QuerySpecification)?.TopRowFilter
            Dim sql = "CREATE TEMP VIEW " & Translator.Quote(name) & cols & " AS " & tr.Query(v.SelectStatement.QueryExpression, top IsNot Nothing AndAlso top.Percent)
            Run("DROP VIEW IF EXISTS temp." & Translator.Quote(name))
            Run(sql)
            ' the view's hints: its own computed columns, and those of the tables and views it reads
            Dim merged As New Dictionary(Of String, SqlType)(StringComparer.OrdinalIgnoreCase)
            For Each t In tr.Tables.Where(Function(x) objectHints.ContainsKey(x))
                For Each h In objectHints(t)
                    merged(h.Key) = h.Value
                Next
            Next
            For Each h In tr.Hints
                merged(h.Key) = h.Value
            Next
            Dim hints = String.Join(";", merged.Select(Function(h) h.Key & "=" & h.Value.ToString()))
            AddHints(name, hints)
            Define(name, "V", sql, String.Join(",", attached), hints)
        ElseIf TypeOf st Is FunctionStatementBody Then
            Dim f = DirectCast(st, FunctionStatementBody)
            Dim body = text.Substring(f.StartOffset, f.FragmentLength)
            Define(f.Name.BaseIdentifier.Value, "F", body, "")
            RegisterFunction(f.Name.BaseIdentifier.Value, body)
        ElseIf TypeOf st Is ProcedureStatementBody Then
            Dim p = DirectCast(st, ProcedureStatementBody)
            Define(p.ProcedureReference.Name.BaseIdentifier.Value, "P", text.Substring(p.StartOffset, p.FragmentLength), "")
        Else
            ' Statement kinds other than those handled above, such as EXEC, WHILE, TRY...CATCH or
            ' DROP, are refused here, though SQL Server runs them.
            Throw Translator.Unsupported(st)
        End If
        Return False
    End Function

    Private Sub DoSelect(s As SelectStatement, sc As Scope)
        Dim tr As New Translator(Me)
        Dim sql = tr.Query(s.QueryExpression)
        Dim spec = TryCast(s.QueryExpression, QuerySpecification)
        Dim names As List(Of String) = Nothing, types As List(Of SqlType) = Nothing
        Dim result = Rows(sql, tr, sc, names, types)
        If spec IsNot Nothing AndAlso spec.SelectElements.Any(Function(e) TypeOf e Is SelectSetVariable) Then
            ' SELECT @v = expr, ...: the last row sets the variables
            If result.Count > 0 Then
                For i = 0 To spec.SelectElements.Count - 1
                    sc.SetVar(Translator.VarName(DirectCast(spec.SelectElements(i), SelectSetVariable).Variable.Name), result.Last()(i))
                Next
            End If
            Return
        End If
        If Out Is Nothing Then Return
        For i = 0 To types.Count - 1
            Dim h As SqlType = Nothing
            If types(i) Is Nothing AndAlso spec IsNot Nothing AndAlso spec.SelectElements.All(Function(e) TypeOf e Is SelectScalarExpression) Then
                types(i) = tr.StaticType(DirectCast(spec.SelectElements(i), SelectScalarExpression).Expression)
            End If
            If types(i) Is Nothing Then h = Hint(tr, names(i))
            ' a date type known by the column's name only does not fit text that is no date (a view's 'yyyy-MM-dd' datum)
            If types(i) Is Nothing AndAlso h IsNot Nothing AndAlso
                Not (h.ToString().Contains("date") AndAlso result.Any(Function(r) TypeOf r(i) Is String AndAlso Not IsDateText(r(i)))) Then types(i) = h
        Next
        Dim wire = WireTypes(types, result)
        ' the rows are written aside first, so that a value that does not convert leaves no half row behind
        Dim part As New TdsWriter()
        part.Columns(names, wire)
        For Each row In result
            part.Row(row, wire)
        Next
        Out.Raw(part.Bytes())
        Done(&HC1, result.Count)
    End Sub

    ''' <summary>Wire types from the declared column types, or from the values where a column is computed.</summary>
    Private Shared Function WireTypes(types As List(Of SqlType), result As List(Of Object())) As List(Of TdsType)
        Dim wire As New List(Of TdsType)
        For i = 0 To types.Count - 1
            If types(i) IsNot Nothing Then wire.Add(TdsType.FromSql(types(i))) : Continue For
            Dim vals = result.Select(Function(r) r(i)).Where(Function(v) Not IsNull(v)).ToList()
            Dim t As SqlType
            If vals.Count = 0 Then
                t = New SqlType("nvarchar", 4000)
            ElseIf vals.All(Function(v) TypeOf v Is Long) Then
                t = New SqlType(If(vals.All(Function(v) CLng(v) >= Integer.MinValue AndAlso CLng(v) <= Integer.MaxValue), "int", "bigint"))
            ElseIf vals.All(Function(v) TypeOf v Is Long OrElse TypeOf v Is Double) Then
                t = New SqlType("float")
            ElseIf vals.All(Function(v) IsDateText(v)) Then
                t = New SqlType("datetime")
            ElseIf vals.All(Function(v) TypeOf v Is Byte()) Then
                t = New SqlType("varbinary", -1)
            Else
                t = New SqlType("nvarchar", If(vals.Any(Function(v) ToText(v).Length > 4000), -1, 4000))
            End If
            wire.Add(TdsType.FromSql(t))
        Next
        Return wire
    End Function

    Private Function Eval(e As ScalarExpression, sc As Scope) As Object
        Dim tr As New Translator(Me)
        Dim r = Rows("SELECT " & tr.Expr(e), tr, sc)
        Return If(r.Count = 0, DBNull.Value, r(0)(0))
    End Function

    Private Function Test(b As BooleanExpression, sc As Scope) As Boolean
        Dim tr As New Translator(Me)
        Return CLng(Rows("SELECT CASE WHEN " & tr.Bool(b) & " THEN 1 ELSE 0 END", tr, sc)(0)(0)) = 1
    End Function

    ' ---- definitions ----

    Private Sub Define(name As String, kind As String, body As String, needs As String, Optional hints As String = "")
        Using cmd = db.CreateCommand()
            ' INSERT OR REPLACE makes a second CREATE of a procedure, function or view silently
            ' replace the first, where SQL Server fails with error 2714 because the object already
            ' exists.
            cmd.CommandText = "INSERT OR REPLACE INTO main.__proc (name, kind, body, needs, seq, hints) VALUES ($n, $k, $b, $d, (SELECT ifnull(max(seq), 0) + 1 FROM main.__proc), $h)"
            cmd.Parameters.AddWithValue("$n", name) : cmd.Parameters.AddWithValue("$k", kind)
            cmd.Parameters.AddWithValue("$b", body) : cmd.Parameters.AddWithValue("$d", needs) : cmd.Parameters.AddWithValue("$h", hints)
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function ParseBody(body As String) As TSqlStatement
        SyncLock Parsed
            Dim f As TSqlFragment = Nothing
            If Not Parsed.TryGetValue(body, f) Then
                f = Parse(body).Batches(0).Statements(0)
                Parsed(body) = f
            End If
            Return DirectCast(f, TSqlStatement)
        End SyncLock
    End Function

    Private Function Definition(name As String, kind As String) As String
        Using cmd = db.CreateCommand()
            cmd.CommandText = "SELECT body FROM main.__proc WHERE name = $n AND kind = $k"
            cmd.Parameters.AddWithValue("$n", name) : cmd.Parameters.AddWithValue("$k", kind)
            Return TryCast(cmd.ExecuteScalar(), String)
        End Using
    End Function

    ''' <summary>A scalar function becomes a SQLite function that runs its body.</summary>
    Private Sub RegisterFunction(name As String, body As String)
        Dim returns = TryCast(DirectCast(ParseBody(body), FunctionStatementBody).ReturnType, ScalarFunctionReturnType)
        If returns IsNot Nothing Then functionTypes(name) = SqlType.FromDataType(returns.DataType)
        ' A function body here may run INSERT, UPDATE or DELETE like any batch, while SQL Server
        ' refuses side-effecting statements inside a function when it is created.
        db.CreateFunction(Of Object)(name, Function(args As Object())
                                               Return Guard(Function()
                                                                Dim f = DirectCast(ParseBody(body), FunctionStatementBody)
                                                                Dim sc As New Scope()
                                                                For i = 0 To f.Parameters.Count - 1
                                                                    Dim n = Translator.VarName(f.Parameters(i).VariableName.Value)
                                                                    sc.Types(n) = SqlType.FromDataType(f.Parameters(i).DataType)
                                                                    sc.SetVar(n, If(i < args.Length, args(i), DBNull.Value))
                                                                Next
                                                                Dim saved = Out, savedToken = doneToken
                                                                Out = Nothing
                                                                Try
                                                                    For Each st In f.StatementList.Statements
                                                                        If Exec(st, sc, body) Then Exit For
                                                                    Next
                                                                Finally
                                                                    Out = saved : doneToken = savedToken
                                                                End Try
                                                                Dim rt = TryCast(f.ReturnType, ScalarFunctionReturnType)
                                                                Return If(rt Is Nothing, sc.ReturnValue, Cast(sc.ReturnValue, SqlType.FromDataType(rt.DataType)))
                                                            End Function)
                                           End Function, False)
    End Sub

    ''' <summary>Runs a stored procedure with named arguments; fills the OUTPUT ones and returns the return status.</summary>
    Public Function CallProc(name As String, args As Dictionary(Of String, Object), outputs As ICollection(Of String)) As Integer
        Dim body = Definition(name, "P")
        If body Is Nothing Then Throw New SqlError(2812, "Could not find stored procedure '" & name & "'.")
        Dim p = DirectCast(ParseBody(body), ProcedureStatementBody)
        Dim sc As New Scope()
        For Each prm In p.Parameters
            Dim n = Translator.VarName(prm.VariableName.Value)
            sc.Types(n) = SqlType.FromDataType(prm.DataType)
            ' Arguments whose names match no parameter are ignored here; SQL Server fails the call
            ' with error 8145.
            If args.ContainsKey(n) Then
                sc.SetVar(n, args(n))
            ElseIf prm.Value IsNot Nothing Then
                sc.SetVar(n, Eval(prm.Value, sc))
            ElseIf prm.Modifier = ParameterModifier.Output Then
                sc.SetVar(n, DBNull.Value)
            Else
                Throw New SqlError(201, "Procedure or function '" & name & "' expects parameter '@" & n & "', which was not supplied.")
            End If
        Next
        Dim savedToken = doneToken
        doneToken = &HFF
        Try
            For Each st In p.StatementList.Statements
                If Exec(st, sc, body) Then Exit For
            Next
        Finally
            doneToken = savedToken
        End Try
        For Each n In outputs.ToList()
            If sc.Values.ContainsKey(n) Then args(n) = sc.Values(n)
        Next
        Return CInt(ToNumber(If(IsNull(sc.ReturnValue), 0L, sc.ReturnValue)))
    End Function

    ' ---- tables ----

    Private Function ColumnSql(c As ColumnDefinition, tr As Translator, asKey As Boolean) As String
        Dim name = Translator.Quote(c.ColumnIdentifier.Value)
        If c.ComputedColumnExpression IsNot Nothing Then Return name & " AS (" & tr.Expr(c.ComputedColumnExpression) & ")"
        ' Because an identity column becomes SQLite's INTEGER PRIMARY KEY, a primary key declared
        ' on any other column of the same table is made UNIQUE instead (through asKey and
        ' identity), while SQL Server lets the identity and the primary key be different columns.
        If c.IdentityOptions IsNot Nothing Then Return name & " INTEGER PRIMARY KEY AUTOINCREMENT"
        Dim t = SqlType.FromDataType(c.DataType)
        Dim sb As New StringBuilder(name & " " & t.ToString())
        If t.IsText() Then sb.Append(" COLLATE CI")
        ' REAL affinity keeps whole decimals as floating point, so that dividing them does not truncate
        If TdsType.FromSql(t).Code = TdsType.DECIMALN OrElse TdsType.FromSql(t).Code = TdsType.MONEYN Then sb.Append(" real")
        For Each k In c.Constraints
            If TypeOf k Is NullableConstraintDefinition AndAlso Not DirectCast(k, NullableConstraintDefinition).Nullable Then sb.Append(" NOT NULL")
            If TypeOf k Is UniqueConstraintDefinition Then sb.Append(If(DirectCast(k, UniqueConstraintDefinition).IsPrimaryKey AndAlso asKey, " PRIMARY KEY", " UNIQUE"))
            If TypeOf k Is ForeignKeyConstraintDefinition Then sb.Append(" " & References(DirectCast(k, ForeignKeyConstraintDefinition), tr))
        Next
        If c.DefaultConstraint IsNot Nothing Then sb.Append(" DEFAULT (" & tr.Expr(c.DefaultConstraint.Expression) & ")")
        Return sb.ToString()
    End Function

    Private Shared Function References(f As ForeignKeyConstraintDefinition, tr As Translator) As String
        Dim s = "REFERENCES " & Translator.Quote(f.ReferenceTableName.BaseIdentifier.Value) &
            If(f.ReferencedTableColumns.Count = 0, "", "(" & String.Join(", ", f.ReferencedTableColumns.Select(Function(c) Translator.Quote(c.Value))) & ")")
        ' Only ON DELETE CASCADE, ON DELETE SET NULL and ON UPDATE CASCADE are carried over; SET
        ' DEFAULT, and SET NULL on update, fall back to SQLite's NO ACTION, although SQL Server
        ' supports them.
        If f.DeleteAction = DeleteUpdateAction.Cascade Then s &= " ON DELETE CASCADE"
        If f.DeleteAction = DeleteUpdateAction.SetNull Then s &= " ON DELETE SET NULL"
        If f.UpdateAction = DeleteUpdateAction.Cascade Then s &= " ON UPDATE CASCADE"
        Return s
    End Function

    Private Function ConstraintSql(k As ConstraintDefinition, tr As Translator, identity As Boolean) As String
        If TypeOf k Is UniqueConstraintDefinition Then
            Dim u = DirectCast(k, UniqueConstraintDefinition)
            Dim cols = String.Join(", ", u.Columns.Select(Function(c) Translator.Quote(c.Column.MultiPartIdentifier.Identifiers.Last().Value)))
            Return If(u.IsPrimaryKey AndAlso Not identity, "PRIMARY KEY (", "UNIQUE (") & cols & ")"
        ElseIf TypeOf k Is ForeignKeyConstraintDefinition Then
            Dim f = DirectCast(k, ForeignKeyConstraintDefinition)
            ' A foreign key to a table in another catalog is left out here, whereas SQL Server
            ' refuses cross-database foreign keys outright.
            If f.ReferenceTableName.DatabaseIdentifier IsNot Nothing Then Return Nothing
            Return "FOREIGN KEY (" & String.Join(", ", f.Columns.Select(Function(c) Translator.Quote(c.Value))) & ") " & References(f, tr)
        End If
        Return Nothing
    End Function

    Private Function CreateTable(ct As CreateTableStatement, tr As Translator) As String
        Dim d = ct.Definition
        Dim identity = d.ColumnDefinitions.Any(Function(c) c.IdentityOptions IsNot Nothing)
        Dim parts = d.ColumnDefinitions.Select(Function(c) ColumnSql(c, tr, Not identity)).ToList()
        parts.AddRange(d.TableConstraints.Select(Function(k) ConstraintSql(k, tr, identity)).Where(Function(s) s IsNot Nothing))
        Return "CREATE TABLE " & tr.Table(ct.SchemaObjectName) & " (" & String.Join(", ", parts) & ")"
    End Function

    ''' <summary>ALTER TABLE ADD of columns.</summary>
    Private Sub AlterAdd(a As AlterTableAddTableElementStatement, tr As Translator)
        ' Only the added columns are applied; table constraints in the same ALTER TABLE ADD are
        ' skipped, though SQL Server would add them.
        For Each c In a.Definition.ColumnDefinitions
            Run("ALTER TABLE " & tr.Table(a.SchemaObjectName) & " ADD COLUMN " & ColumnSql(c, tr, False))
        Next
    End Sub

    ' ---- built-ins that read the catalog ----

    Private Shared Function BaseName(name As String) As String
        Return name.Split("."c).Last().Trim("["c, "]"c, """"c, " "c)
    End Function

    Public Function ColLength(table As String, column As String) As Object
        Dim t = BaseName(table)
        Using cmd = db.CreateCommand()
            cmd.CommandText = "SELECT type FROM pragma_table_info($t) WHERE name = $c COLLATE NOCASE"
            cmd.Parameters.AddWithValue("$t", t) : cmd.Parameters.AddWithValue("$c", column)
            Dim decl = TryCast(cmd.ExecuteScalar(), String)
            If decl Is Nothing Then Return Nothing
            Dim st = SqlType.Parse(decl)
            If st Is Nothing Then Return 8L
            If st.Length = -1 Then Return -1L
            If st.Length > 0 Then Return CLng(If(st.Name.StartsWith("n"), 2, 1) * st.Length)
            Return CLng(TdsType.FromSql(st).Size)
        End Using
    End Function

    ''' <summary>The declared types of a table's columns (computed columns left out), in their order.</summary>
    Public Function ColumnTypes(n As SchemaObjectName) As Dictionary(Of String, SqlType)
        Dim cat = n.DatabaseIdentifier?.Value
        Dim schema = If(String.IsNullOrEmpty(cat) OrElse cat.Equals(Catalog, StringComparison.OrdinalIgnoreCase), "main", Attach(cat))
        Dim types As New Dictionary(Of String, SqlType)(StringComparer.OrdinalIgnoreCase)
        Using cmd = db.CreateCommand()
            cmd.CommandText = "SELECT name, type FROM pragma_table_info($t, $s)"
            cmd.Parameters.AddWithValue("$t", n.BaseIdentifier.Value) : cmd.Parameters.AddWithValue("$s", schema)
            Using r = cmd.ExecuteReader()
                While r.Read()
                    types(r.GetString(0)) = SqlType.Parse(r.GetString(1))
                End While
            End Using
        End Using
        Return types
    End Function

End Class
