' Stand-in for Microsoft SQL Server, written for ObdeBex: turns the T-SQL syntax tree (ScriptDom) of one
' statement into SQLite SQL. Comparisons with a column get the case-insensitive collation CI, other comparisons
' go through tsql_cmp, '+' becomes tsql_add, dates and 'True'/'False' literals take the stored form, written values
' take their column's type, TOP becomes LIMIT, dbo. and brackets go away.

Public Class Translator
    Private ReadOnly engine As Engine
    ''' <summary>Variables (lower case, without @) that the translated text uses as parameters.</summary>
    Public ReadOnly Used As New HashSet(Of String)
    ''' <summary>Types of the named result columns whose type SQLite cannot know (CAST, CONVERT, functions).</summary>
    Public ReadOnly Hints As New Dictionary(Of String, SqlType)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>The tables and views the statement reads (their base names).</summary>
    Public ReadOnly Tables As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)

    Public Sub New(engine As Engine)
        Me.engine = engine
    End Sub

    Public Shared Function Quote(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    Public Shared Function VarName(name As String) As String
        Return name.TrimStart("@"c).ToLowerInvariant()
    End Function

    Public Function Table(n As SchemaObjectName) As String
        Dim db = n.DatabaseIdentifier?.Value
        If Not String.IsNullOrEmpty(db) AndAlso Not db.Equals(engine.Catalog, StringComparison.OrdinalIgnoreCase) Then
            Return Quote(engine.Attach(db)) & "." & Quote(n.BaseIdentifier.Value)
        End If
        Return Quote(n.BaseIdentifier.Value)
    End Function

    ' ---- queries ----

    Public Function Query(q As QueryExpression, Optional noLimit As Boolean = False) As String
        Dim sql As String
        If TypeOf q Is QuerySpecification Then
            Return Spec(DirectCast(q, QuerySpecification), q.OrderByClause, noLimit)
        ElseIf TypeOf q Is BinaryQueryExpression Then
            Dim b = DirectCast(q, BinaryQueryExpression)
            ' Only UNION is handled here. EXCEPT and INTERSECT, which SQL Server runs, raise the
            ' unsupported error.
            If b.BinaryQueryExpressionType <> BinaryQueryExpressionType.Union Then Throw Unsupported(q)
            sql = Member(b.FirstQueryExpression) & " UNION" & If(b.All, " ALL ", " ") & Member(b.SecondQueryExpression)
        ElseIf TypeOf q Is QueryParenthesisExpression Then
            sql = Query(DirectCast(q, QueryParenthesisExpression).QueryExpression)
        Else
            Throw Unsupported(q)
        End If
        Return sql & OrderBy(q.OrderByClause)
    End Function

    Private Function Member(q As QueryExpression) As String
        Dim s = Query(q)
        If q.OrderByClause IsNot Nothing OrElse (TypeOf q Is QuerySpecification AndAlso DirectCast(q, QuerySpecification).TopRowFilter IsNot Nothing) Then
            Return "SELECT * FROM (" & s & ")"
        End If
        Return s
    End Function

    Private Function OrderBy(o As OrderByClause) As String
        If o Is Nothing Then Return ""
        Return " ORDER BY " & String.Join(", ", o.OrderByElements.Select(Function(e) Collated(e.Expression) & If(e.SortOrder = SortOrder.Descending, " DESC", "")))
    End Function

    Private Function Spec(s As QuerySpecification, order As OrderByClause, noLimit As Boolean) As String
        Dim sb As New StringBuilder("SELECT ")
        If s.UniqueRowFilter = UniqueRowFilter.Distinct Then sb.Append("DISTINCT ")
        sb.Append(String.Join(", ", s.SelectElements.Select(Function(e) SelectElement(e))))
        If s.FromClause IsNot Nothing Then sb.Append(" FROM ").Append(From(s.FromClause.TableReferences))
        If s.WhereClause IsNot Nothing Then sb.Append(" WHERE ").Append(Bool(s.WhereClause.SearchCondition))
        If s.GroupByClause IsNot Nothing Then
            ' GROUP BY ROLLUP, CUBE or GROUPING SETS fails this DirectCast with an
            ' InvalidCastException rather than a SqlError, while SQL Server accepts them.
            sb.Append(" GROUP BY ").Append(String.Join(", ", s.GroupByClause.GroupingSpecifications.Select(
                Function(g) Collated(DirectCast(g, ExpressionGroupingSpecification).Expression))))
        End If
        If s.HavingClause IsNot Nothing Then sb.Append(" HAVING ").Append(Bool(s.HavingClause.SearchCondition))
        sb.Append(OrderBy(order))
        ' TOP … PERCENT adds no LIMIT here, so every row comes back, while SQL Server returns only
        ' that share of the rows.
        If s.TopRowFilter IsNot Nothing AndAlso Not s.TopRowFilter.Percent AndAlso Not noLimit Then sb.Append(" LIMIT ").Append(Expr(s.TopRowFilter.Expression))
        Return sb.ToString()
    End Function

    Private Function SelectElement(e As SelectElement) As String
        If TypeOf e Is SelectStarExpression Then
            Dim q = DirectCast(e, SelectStarExpression).Qualifier
            Return If(q Is Nothing, "*", Quote(q.Identifiers.Last().Value) & ".*")
        ElseIf TypeOf e Is SelectScalarExpression Then
            Dim s = DirectCast(e, SelectScalarExpression)
            Dim name = s.ColumnName?.Value
            Dim t = StaticType(s.Expression)
            If name IsNot Nothing AndAlso t IsNot Nothing Then Hints(name) = t
            Return Expr(s.Expression) & If(name Is Nothing, "", " AS " & Quote(name))
        ElseIf TypeOf e Is SelectSetVariable Then
            Return Expr(DirectCast(e, SelectSetVariable).Expression)
        End If
        Throw Unsupported(e)
    End Function

    Public Function From(refs As IList(Of TableReference)) As String
        Return String.Join(", ", refs.Select(Function(r) TableRef(r)))
    End Function

    Public Function TableRef(r As TableReference) As String
        If TypeOf r Is NamedTableReference Then
            Dim n = DirectCast(r, NamedTableReference)
            Tables.Add(n.SchemaObject.BaseIdentifier.Value)
            Return Table(n.SchemaObject) & If(n.Alias Is Nothing, "", " AS " & Quote(n.Alias.Value))
        ElseIf TypeOf r Is QualifiedJoin Then
            Dim j = DirectCast(r, QualifiedJoin)
            Dim kind = JoinKind(j.QualifiedJoinType)
            Return TableRef(j.FirstTableReference) & " " & kind & " " & TableRef(j.SecondTableReference) & " ON " & Bool(j.SearchCondition)
        ElseIf TypeOf r Is UnqualifiedJoin Then
            Dim j = DirectCast(r, UnqualifiedJoin)
            ' CROSS APPLY and OUTER APPLY also arrive here as unqualified joins and become a plain
            ' cross join. OUTER APPLY therefore loses the unmatched left rows that SQL Server
            ' keeps with NULLs.
            Return TableRef(j.FirstTableReference) & " CROSS JOIN " & TableRef(j.SecondTableReference)
        ElseIf TypeOf r Is QueryDerivedTable Then
            Dim d = DirectCast(r, QueryDerivedTable)
            Return "(" & Query(d.QueryExpression) & ") AS " & Quote(d.Alias.Value)
        ElseIf TypeOf r Is JoinParenthesisTableReference Then
            Return "(" & TableRef(DirectCast(r, JoinParenthesisTableReference).Join) & ")"
        End If
        Throw Unsupported(r)
    End Function

    Private Shared Function JoinKind(t As QualifiedJoinType) As String
        Select Case t
            Case QualifiedJoinType.LeftOuter : Return "LEFT JOIN"
            ' RIGHT and FULL OUTER joins fall to the default and become inner joins, dropping the
            ' unmatched rows that SQL Server keeps.
            Case Else : Return "JOIN"
        End Select
    End Function

    ' ---- expressions ----

    ''' <summary>An expression with the case-insensitive collation, for comparing and sorting.</summary>
    Private Function Collated(e As ScalarExpression) As String
        Dim s = Expr(e)
        If TypeOf e Is Literal Then Return s
        If TypeOf e Is ColumnReferenceExpression OrElse TypeOf e Is VariableReference Then Return s & " COLLATE CI"
        Return "(" & s & ") COLLATE CI"
    End Function

    Public Function Expr(e As ScalarExpression) As String
        If TypeOf e Is ColumnReferenceExpression Then
            Dim c = DirectCast(e, ColumnReferenceExpression)
            If c.ColumnType = ColumnType.Wildcard Then Return "*"
            Dim ids = c.MultiPartIdentifier.Identifiers
            If ids.Count = 1 Then Return Quote(ids(0).Value)
            Return Quote(ids(ids.Count - 2).Value) & "." & Quote(ids(ids.Count - 1).Value)
        ElseIf TypeOf e Is StringLiteral Then
            Dim s = NormalizeText(DirectCast(e, StringLiteral).Value)
            ' A 'true' or 'false' string literal becomes 1 or 0 wherever it appears. This includes
            ' a select list, where SQL Server returns the text itself.
            If s.Equals("true", StringComparison.OrdinalIgnoreCase) Then Return "1"
            If s.Equals("false", StringComparison.OrdinalIgnoreCase) Then Return "0"
            Return "'" & s.Replace("'", "''") & "'"
        ElseIf TypeOf e Is NullLiteral Then
            Return "NULL"
        ElseIf TypeOf e Is Literal Then
            Return DirectCast(e, Literal).Value
        ElseIf TypeOf e Is VariableReference Then
            Dim n = VarName(DirectCast(e, VariableReference).Name)
            Used.Add(n)
            Return "@" & n
        ElseIf TypeOf e Is BinaryExpression Then
            Dim b = DirectCast(e, BinaryExpression)
            Dim l = Expr(b.FirstExpression), r = Expr(b.SecondExpression)
            ' The bitwise &, | and ^ operators match no case here, leave this branch and end at
            ' the unsupported error, though SQL Server evaluates them.
            Select Case b.BinaryExpressionType
                Case BinaryExpressionType.Add : Return "tsql_add(" & l & ", " & r & ")"
                Case BinaryExpressionType.Subtract : Return "(" & l & " - " & r & ")"
                Case BinaryExpressionType.Multiply : Return "(" & l & " * " & r & ")"
                Case BinaryExpressionType.Divide : Return "(" & l & " / " & r & ")"
                Case BinaryExpressionType.Modulo : Return "(" & l & " % " & r & ")"
            End Select
        ElseIf TypeOf e Is UnaryExpression Then
            Dim u = DirectCast(e, UnaryExpression)
            Dim x = Expr(u.Expression)
            ' Bitwise NOT (~) leaves its operand unchanged here, unlike SQL Server, which inverts
            ' its bits. Unary plus also passes through unchanged, as it does in SQL Server.
            Return If(u.UnaryExpressionType = UnaryExpressionType.Negative, "(-" & x & ")", x)
        ElseIf TypeOf e Is ParenthesisExpression Then
            Return "(" & Expr(DirectCast(e, ParenthesisExpression).Expression) & ")"
        ElseIf TypeOf e Is FunctionCall Then
            Return Func(DirectCast(e, FunctionCall))
        ElseIf TypeOf e Is LeftFunctionCall Then
            Return "tsql_left(" & String.Join(", ", DirectCast(e, LeftFunctionCall).Parameters.Select(Function(p) Expr(p))) & ")"
        ElseIf TypeOf e Is RightFunctionCall Then
            Return "tsql_right(" & String.Join(", ", DirectCast(e, RightFunctionCall).Parameters.Select(Function(p) Expr(p))) & ")"
        ElseIf TypeOf e Is CastCall Then
            Dim c = DirectCast(e, CastCall)
            Return "tsql_cast(" & Expr(c.Parameter) & ", '" & SqlType.FromDataType(c.DataType).ToString() & "')"
        ElseIf TypeOf e Is ConvertCall Then
            Dim c = DirectCast(e, ConvertCall)
            Return "tsql_cast(" & Expr(c.Parameter) & ", '" & SqlType.FromDataType(c.DataType).ToString() & "'" & If(c.Style Is Nothing, "", ", " & Expr(c.Style)) & ")"
        ElseIf TypeOf e Is SearchedCaseExpression Then
            Dim c = DirectCast(e, SearchedCaseExpression)
            Return "CASE" & String.Concat(c.WhenClauses.Select(Function(w) " WHEN " & Bool(w.WhenExpression) & " THEN " & Expr(w.ThenExpression))) &
                If(c.ElseExpression Is Nothing, "", " ELSE " & Expr(c.ElseExpression)) & " END"
        ElseIf TypeOf e Is SimpleCaseExpression Then
            Dim c = DirectCast(e, SimpleCaseExpression)
            Return "CASE " & Collated(c.InputExpression) & String.Concat(c.WhenClauses.Select(Function(w) " WHEN " & Expr(w.WhenExpression) & " THEN " & Expr(w.ThenExpression))) &
                If(c.ElseExpression Is Nothing, "", " ELSE " & Expr(c.ElseExpression)) & " END"
        ElseIf TypeOf e Is NullIfExpression Then
            Dim n = DirectCast(e, NullIfExpression)
            Return "nullif(" & Expr(n.FirstExpression) & ", " & Expr(n.SecondExpression) & ")"
        ElseIf TypeOf e Is ScalarSubquery Then
            Return "(" & Query(DirectCast(e, ScalarSubquery).QueryExpression) & ")"
        End If
        Throw Unsupported(e)
    End Function

    Public Function StaticType(e As ScalarExpression) As SqlType
        If TypeOf e Is ParenthesisExpression Then Return StaticType(DirectCast(e, ParenthesisExpression).Expression)
        If TypeOf e Is CastCall Then Return SqlType.FromDataType(DirectCast(e, CastCall).DataType)
        If TypeOf e Is ConvertCall Then Return SqlType.FromDataType(DirectCast(e, ConvertCall).DataType)
        Dim f = TryCast(e, FunctionCall)
        If f Is Nothing Then Return Nothing
        If f.CallTarget IsNot Nothing Then Return engine.FunctionType(f.FunctionName.Value)
        Select Case f.FunctionName.Value.ToLowerInvariant()
            Case "getdate", "dateadd" : Return New SqlType("datetime")
        End Select
        Return Nothing
    End Function

    Private Function Func(f As FunctionCall) As String
        Dim name = f.FunctionName.Value.ToLowerInvariant()
        Dim args = f.Parameters.Select(Function(p) Expr(p)).ToList()
        If f.CallTarget IsNot Nothing Then Return Quote(name) & "(" & String.Join(", ", args) & ")"
        Select Case name
            Case "dateadd", "datediff"
                Dim part = f.Parameters(0)
                args(0) = "'" & If(TypeOf part Is Literal, DirectCast(part, Literal).Value, TryCast(part, ColumnReferenceExpression)?.MultiPartIdentifier.Identifiers(0).Value) & "'"
            Case "isnull" : name = "ifnull"
            Case "len" : name = "tsql_len"
            Case "substring" : name = "substr"
            ' SQLite's last_insert_rowid() gives 0 when the connection has inserted no row, where
            ' SQL Server's SCOPE_IDENTITY gives NULL. It also ignores the current scope.
            Case "scope_identity" : Return "last_insert_rowid()"
            Case "count"
                If f.UniqueRowFilter = UniqueRowFilter.Distinct Then Return "count(DISTINCT " & args(0) & ")"
        End Select
        Return name & "(" & String.Join(", ", args) & ")"
    End Function

    Public Function Bool(b As BooleanExpression) As String
        If TypeOf b Is BooleanComparisonExpression Then
            Dim c = DirectCast(b, BooleanComparisonExpression)
            Dim op As String
            Select Case c.ComparisonType
                Case BooleanComparisonType.Equals : op = "="
                Case BooleanComparisonType.NotEqualToBrackets, BooleanComparisonType.NotEqualToExclamation : op = "<>"
                Case BooleanComparisonType.GreaterThan : op = ">"
                Case BooleanComparisonType.LessThan : op = "<"
                Case BooleanComparisonType.GreaterThanOrEqualTo, BooleanComparisonType.NotLessThan : op = ">="
                Case BooleanComparisonType.LessThanOrEqualTo, BooleanComparisonType.NotGreaterThan : op = "<="
                Case Else : Throw Unsupported(b)
            End Select
            ' A column gives SQLite the type to compare in; two expressions compare as SQL Server converts them.
            If TypeOf c.FirstExpression Is ColumnReferenceExpression OrElse TypeOf c.SecondExpression Is ColumnReferenceExpression Then
                Return Collated(c.FirstExpression) & " " & op & " " & Expr(c.SecondExpression)
            End If
            Return "tsql_cmp(" & Expr(c.FirstExpression) & ", " & Expr(c.SecondExpression) & ") " & op & " 0"
        ElseIf TypeOf b Is BooleanBinaryExpression Then
            Dim x = DirectCast(b, BooleanBinaryExpression)
            Return "(" & Bool(x.FirstExpression) & If(x.BinaryExpressionType = BooleanBinaryExpressionType.And, " AND ", " OR ") & Bool(x.SecondExpression) & ")"
        ElseIf TypeOf b Is BooleanNotExpression Then
            Return "NOT (" & Bool(DirectCast(b, BooleanNotExpression).Expression) & ")"
        ElseIf TypeOf b Is BooleanParenthesisExpression Then
            Return "(" & Bool(DirectCast(b, BooleanParenthesisExpression).Expression) & ")"
        ElseIf TypeOf b Is BooleanIsNullExpression Then
            Dim n = DirectCast(b, BooleanIsNullExpression)
            Return Expr(n.Expression) & If(n.IsNot, " IS NOT NULL", " IS NULL")
        ElseIf TypeOf b Is LikePredicate Then
            Dim l = DirectCast(b, LikePredicate)
            ' An ESCAPE clause is not read. SQLite's LIKE also does not understand the [ ]
            ' character sets that SQL Server patterns allow.
            Return Expr(l.FirstExpression) & If(l.NotDefined, " NOT LIKE ", " LIKE ") & Expr(l.SecondExpression)
        ElseIf TypeOf b Is InPredicate Then
            Dim i = DirectCast(b, InPredicate)
            Return Collated(i.Expression) & If(i.NotDefined, " NOT IN (", " IN (") &
                If(i.Subquery IsNot Nothing, Query(i.Subquery.QueryExpression), String.Join(", ", i.Values.Select(Function(v) Expr(v)))) & ")"
        ElseIf TypeOf b Is ExistsPredicate Then
            Return "EXISTS (" & Query(DirectCast(b, ExistsPredicate).Subquery.QueryExpression, True) & ")"
        ElseIf TypeOf b Is BooleanTernaryExpression Then
            Dim t = DirectCast(b, BooleanTernaryExpression)
            Return Collated(t.FirstExpression) & If(t.TernaryExpressionType = BooleanTernaryExpressionType.NotBetween, " NOT BETWEEN ", " BETWEEN ") &
                Expr(t.SecondExpression) & " AND " & Expr(t.ThirdExpression)
        End If
        Throw Unsupported(b)
    End Function

    ' ---- data changes ----

    ''' <summary>A value written into a column takes the column's type, as SQL Server converts it (a date loses its time, a decimal rounds).</summary>
    Private Shared Function Typed(types As Dictionary(Of String, SqlType), col As String, v As String) As String
        Dim t As SqlType = Nothing
        ' Text and binary values are written unchanged, so a string longer than its char or
        ' varchar column is stored whole. SQL Server raises a truncation error instead.
        If Not types.TryGetValue(col, t) OrElse t Is Nothing OrElse t.IsText() OrElse TdsType.FromSql(t).Code = TdsType.VARBINARY Then Return v
        Return "tsql_cast(" & v & ", '" & t.ToString() & "')"
    End Function

    Public Function Insert(s As InsertSpecification) As String
        Dim target = TableRef(s.Target)
        Dim types = engine.ColumnTypes(DirectCast(s.Target, NamedTableReference).SchemaObject)
        ' without a column list, every column but the identity (SQLite's INTEGER key) takes a value
        Dim names = If(s.Columns.Count = 0, types.Where(Function(t) t.Value?.Name <> "integer").Select(Function(t) t.Key).ToList(),
                       s.Columns.Select(Function(c) c.MultiPartIdentifier.Identifiers.Last().Value).ToList())
        Dim cols = " (" & String.Join(", ", names.Select(Function(c) Quote(c))) & ")"
        If TypeOf s.InsertSource Is ValuesInsertSource Then
            Dim v = DirectCast(s.InsertSource, ValuesInsertSource)
            If v.IsDefaultValues Then Return "INSERT INTO " & target & " DEFAULT VALUES"
            Return "INSERT INTO " & target & cols & " VALUES " & String.Join(", ", v.RowValues.Select(
                Function(r) "(" & String.Join(", ", r.ColumnValues.Select(Function(x, i) Typed(types, names(i), Expr(x)))) & ")"))
        ElseIf TypeOf s.InsertSource Is SelectInsertSource Then
            Dim src = String.Join(", ", names.Select(Function(c, i) Quote("c" & i)))
            Return "WITH __src(" & src & ") AS (" & Query(DirectCast(s.InsertSource, SelectInsertSource).Select) & ") INSERT INTO " & target & cols &
                " SELECT " & String.Join(", ", names.Select(Function(c, i) Typed(types, c, Quote("c" & i)))) & " FROM __src"
        End If
        Throw Unsupported(s.InsertSource)
    End Function

    ''' <summary>UPDATE; in UPDATE t SET .. FROM t JOIN x ON c, the target leaves the FROM list and c joins the WHERE.</summary>
    Public Function Update(s As UpdateSpecification) As String
        Dim target = DirectCast(s.Target, NamedTableReference)
        Dim where = If(s.WhereClause Is Nothing, Nothing, Bool(s.WhereClause.SearchCondition))
        Dim fromText As String = Nothing
        Dim targetText = TableRef(target)
        Dim real = target.SchemaObject
        If s.FromClause IsNot Nothing Then
            Dim refs = s.FromClause.TableReferences.ToList()
            Dim tname = target.SchemaObject.BaseIdentifier.Value
            For i = 0 To refs.Count - 1
                Dim rest As TableReference = Nothing, cond As String = Nothing, found As NamedTableReference = Nothing
                If Strip(refs(i), tname, rest, cond, found) Then
                    targetText = Table(found.SchemaObject) & If(found.Alias Is Nothing, "", " AS " & Quote(found.Alias.Value))
                    real = found.SchemaObject
                    If rest Is Nothing Then refs.RemoveAt(i) Else refs(i) = rest
                    If cond IsNot Nothing Then where = If(where Is Nothing, cond, "(" & cond & ") AND (" & where & ")")
                    Exit For
                End If
            Next
            If refs.Count > 0 Then fromText = From(refs)
        End If
        Dim types = engine.ColumnTypes(real)
        Return "UPDATE " & targetText & " SET " & String.Join(", ", s.SetClauses.Select(Function(c) SetClause(c, types))) &
            If(fromText Is Nothing, "", " FROM " & fromText) & If(where Is Nothing, "", " WHERE " & where)
    End Function

    ''' <summary>Finds the update target (by name or alias) as the leftmost table of an inner-join chain.</summary>
    Private Function Strip(r As TableReference, name As String, ByRef rest As TableReference, ByRef cond As String, ByRef found As NamedTableReference) As Boolean
        Dim n = TryCast(r, NamedTableReference)
        If n IsNot Nothing Then
            If n.SchemaObject.BaseIdentifier.Value.Equals(name, StringComparison.OrdinalIgnoreCase) OrElse
               (n.Alias IsNot Nothing AndAlso n.Alias.Value.Equals(name, StringComparison.OrdinalIgnoreCase)) Then
                found = n : rest = Nothing : Return True
            End If
            Return False
        End If
        Dim j = TryCast(r, QualifiedJoin)
        If j Is Nothing OrElse j.QualifiedJoinType <> QualifiedJoinType.Inner Then Return False
        Dim innerRest As TableReference = Nothing, innerCond As String = Nothing
        If Not Strip(j.FirstTableReference, name, innerRest, innerCond, found) Then Return False
        Dim c = Bool(j.SearchCondition)
        cond = If(innerCond Is Nothing, c, innerCond & " AND " & c)
        If innerRest Is Nothing Then
            rest = j.SecondTableReference
        Else
            ' the join condition moved to WHERE: the rest joins as a cross join
            rest = New UnqualifiedJoin() With {.FirstTableReference = innerRest, .SecondTableReference = j.SecondTableReference, .UnqualifiedJoinType = UnqualifiedJoinType.CrossJoin}
        End If
        Return True
    End Function

    Private Function SetClause(c As SetClause, types As Dictionary(Of String, SqlType)) As String
        Dim a = TryCast(c, AssignmentSetClause)
        ' SET @variable = … inside an UPDATE, which SQL Server allows, has no column and raises
        ' the unsupported error here.
        If a Is Nothing OrElse a.Column Is Nothing Then Throw Unsupported(c)
        Dim name = a.Column.MultiPartIdentifier.Identifiers.Last().Value
        Dim col = Quote(name)
        Dim v = Expr(a.NewValue)
        ' The assignment kind is not read, so SET x += 1 stores 1 here, where SQL Server adds 1 to
        ' x.
        Return col & " = " & Typed(types, name, v)
    End Function

    Public Function Delete(s As DeleteSpecification) As String
        ' DELETE with a FROM clause, which SQL Server uses for joined deletes, raises the
        ' unsupported error here.
        If s.FromClause IsNot Nothing Then Throw Unsupported(s.FromClause)
        Return "DELETE FROM " & TableRef(s.Target) & If(s.WhereClause Is Nothing, "", " WHERE " & Bool(s.WhereClause.SearchCondition))
    End Function

    Public Shared Function Unsupported(f As TSqlFragment) As SqlError
        ' Every unhandled construct reports error number 102 here, whatever SQL Server itself
        ' would do with it.
        Return New SqlError(102, "The SQL Server stand-in does not support " & f.GetType().Name & ".")
    End Function
End Class
