' Stands in for an Entity Framework 6 provider for PostgreSQL (NuGet serves none), written for this project:
' turns the command trees EF6 hands the provider (queries, inserts/updates/deletes, function imports) into
' PostgreSQL text for an NpgsqlCommand. Identifiers are always double-quoted; string comparisons fold case (Fold),
' as SQL Server's collation does, for the searches that rely on it.
Imports System.Data.Entity.Core.Common.CommandTrees
Imports System.Data.Entity.Core.Metadata.Edm
Imports System.Globalization
Imports Npgsql
Imports NpgsqlTypes

Friend NotInheritable Class SqlGenerator

    ' A row's shape: a leaf holds SQL (or, in a column map, a column name); otherwise named members in order.
    Private Class Node
        Public Sql As String
        Public ReadOnly Names As New List(Of String)
        Public ReadOnly Kids As New Dictionary(Of String, Node)
        Sub New(Optional sql As String = Nothing)
            Me.Sql = sql
        End Sub
        Sub Add(name As String, n As Node)
            Names.Add(name) : Kids(name) = n
        End Sub
        Iterator Function Leaves(Optional path As String = Nothing) As IEnumerable(Of KeyValuePair(Of String, Node))
            If Sql IsNot Nothing Then
                Yield New KeyValuePair(Of String, Node)(If(path, "X"), Me)
            Else
                For Each n In Names
                    For Each l In Kids(n).Leaves(If(path Is Nothing, n, path & "_" & n))
                        Yield l
                    Next
                Next
            End If
        End Function
    End Class

    ' One SELECT. Columns Nothing means "*", or over a join that none are listed yet. Rows is the shape of the rows
    ' its FROM reads, as SQL: Filter/Project/Sort/Skip/Limit/GroupBy over it are merged into it while it is Plain.
    Private Class Sel
        Public Columns As List(Of String)
        Public From, GroupBy, OrderBy, Offset, Limit As String
        Public Rows As Node
        Public Where As New List(Of String)
        Public Distinct As Boolean
        ReadOnly Property Plain As Boolean
            Get
                Return Columns Is Nothing AndAlso Rows IsNot Nothing AndAlso GroupBy Is Nothing AndAlso Not Distinct
            End Get
        End Property
        ' Nothing but FROM: a join that further joins can extend in place.
        ReadOnly Property Bare As Boolean
            Get
                Return Plain AndAlso Where.Count = 0 AndAlso OrderBy Is Nothing AndAlso Limit Is Nothing AndAlso Offset Is Nothing
            End Get
        End Property
        Function Text() As String
            Dim sb As New Text.StringBuilder("SELECT ")
            If Distinct Then sb.Append("DISTINCT ")
            sb.Append(If(Columns Is Nothing, "*", String.Join(", ", Columns))).Append(" FROM ").Append(From)
            If Where.Count > 0 Then sb.Append(" WHERE ").Append(String.Join(" AND ", Where))
            If GroupBy IsNot Nothing Then sb.Append(" GROUP BY ").Append(GroupBy)
            If OrderBy IsNot Nothing Then sb.Append(" ORDER BY ").Append(OrderBy)
            If Limit IsNot Nothing Then sb.Append(" LIMIT ").Append(Limit)
            If Offset IsNot Nothing Then sb.Append(" OFFSET ").Append(Offset)
            Return sb.ToString()
        End Function
    End Class

    ' A collection: a table, or a SELECT and the column map of its rows. A join's SELECT has no map (and lists no
    ' columns) until it is read as a whole (Materialize): joins nest in one FROM, as SQL Server's provider writes them.
    Private Class Rel
        Public Table As String
        Public Sel As Sel
        Public Map As Node
    End Class

    Private ReadOnly _cmd As NpgsqlCommand
    Private ReadOnly _vars As New Dictionary(Of String, Node)
    Private _dml As Boolean
    Private _aliases As Integer

    ' An alias of the generator's own (EF's variable names have no underscore), unique in the command.
    Private Function NewAlias(prefix As String) As String
        _aliases += 1
        Return "_" & prefix & _aliases.ToString(CultureInfo.InvariantCulture)
    End Function

    Private Sub New(cmd As NpgsqlCommand)
        _cmd = cmd
    End Sub

    Friend Shared Function CreateCommand(tree As DbCommandTree) As NpgsqlCommand
        Dim cmd As New NpgsqlCommand()
        Dim g As New SqlGenerator(cmd)
        For Each p In tree.Parameters
            cmd.Parameters.Add(NewParameter(p.Key, Kind(p.Value)))
        Next
        Select Case tree.CommandTreeKind
            Case DbCommandTreeKind.Query
                ' EF reads the result by position: the columns are always listed, in the order of the row type.
                Dim r = g.Relation(DirectCast(tree, DbQueryCommandTree).Query)
                If r.Sel Is Nothing OrElse r.Sel.Columns Is Nothing Then
                    Dim s = g.Over(r, "Result", Function(x) True)
                    Project(s, s.Rows)
                    r = New Rel With {.Sel = s}
                End If
                cmd.CommandText = r.Sel.Text()
            Case DbCommandTreeKind.Insert, DbCommandTreeKind.Update, DbCommandTreeKind.Delete
                cmd.CommandText = g.Modification(DirectCast(tree, DbModificationCommandTree))
            Case DbCommandTreeKind.Function
                cmd.CommandText = FunctionCall(DirectCast(tree, DbFunctionCommandTree), cmd)
            Case Else
                Throw New NotSupportedException("EFNpgsql: command tree " & tree.CommandTreeKind.ToString())
        End Select
        Return cmd
    End Function

    ' ---------- names and types ----------

    Friend Shared Function Q(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    Private Shared Function Kind(t As TypeUsage) As PrimitiveTypeKind
        Return DirectCast(t.EdmType, PrimitiveType).PrimitiveTypeKind
    End Function

    Private Shared Function IsPrimitive(t As TypeUsage) As Boolean
        Return t.EdmType.BuiltInTypeKind = BuiltInTypeKind.PrimitiveType
    End Function

    Private Shared Function IsString(e As DbExpression) As Boolean
        Return IsPrimitive(e.ResultType) AndAlso Kind(e.ResultType) = PrimitiveTypeKind.String
    End Function

    ' SQL Server compares strings without regard to case; the generated SQL folds both sides here, in one place.
    Private Shared Function Fold(sql As String) As String
        Return "lower(" & sql & ")"
    End Function

    Friend Shared Function StoreTypeName(k As PrimitiveTypeKind) As String
        Select Case k
            Case PrimitiveTypeKind.Boolean : Return "bool"
            Case PrimitiveTypeKind.Byte : Return "tinyint"
            Case PrimitiveTypeKind.SByte, PrimitiveTypeKind.Int16 : Return "smallint"
            Case PrimitiveTypeKind.Int32 : Return "int4"
            Case PrimitiveTypeKind.Int64 : Return "int8"
            Case PrimitiveTypeKind.Decimal : Return "numeric"
            Case PrimitiveTypeKind.Single : Return "float4"
            Case PrimitiveTypeKind.Double : Return "float8"
            Case PrimitiveTypeKind.String : Return "text"
            Case PrimitiveTypeKind.DateTime : Return "timestamp"
            Case PrimitiveTypeKind.Guid : Return "uuid"
            Case PrimitiveTypeKind.Binary : Return "bytea"
        End Select
        Throw New NotSupportedException("EFNpgsql: type " & k.ToString())
    End Function

    ' The type a value is cast to in SQL (Byte is kept as smallint).
    Private Shared Function SqlType(t As TypeUsage) As String
        Dim n = StoreTypeName(Kind(t))
        Return If(n = "tinyint", "smallint", n)
    End Function

    ' PostgreSQL text holds no character 0, which SQL Server's columns keep (encoded values such as StrEncode's hold
    ' any character): a string written is stored with each character 0 as EscapeChar "0" and each EscapeChar doubled,
    ' and Unescape gives it back as it was when it is read.
    Friend Const EscapeChar As Char = ChrW(&HE000)

    Friend Shared Function Escape(v As Object) As Object
        Dim s = TryCast(v, String)
        If s Is Nothing OrElse (s.IndexOf(ChrW(0)) < 0 AndAlso s.IndexOf(EscapeChar) < 0) Then Return v
        Return s.Replace(EscapeChar, EscapeChar & EscapeChar).Replace(ChrW(0), EscapeChar & "0")
    End Function

    Friend Shared Function Unescape(v As Object) As Object
        Dim s = TryCast(v, String)
        If s Is Nothing OrElse s.IndexOf(EscapeChar) < 0 Then Return v
        Dim b As New Text.StringBuilder(s.Length)
        Dim i = 0
        While i < s.Length
            If s(i) = EscapeChar AndAlso i + 1 < s.Length Then
                i += 1
                b.Append(If(s(i) = "0"c, ChrW(0), s(i)))
            Else
                b.Append(s(i))
            End If
            i += 1
        End While
        Return b.ToString()
    End Function

    ''' <summary>
    ''' Kinds not listed, such as Time or DateTimeOffset, which EF6 defines as primitive kinds, are
    ''' sent as text parameters here, while StoreTypeName, and so SqlType, throws for those same
    ''' kinds.
    ''' </summary>
    Private Shared Function NewParameter(name As String, k As PrimitiveTypeKind) As NpgsqlParameter
        Dim t As NpgsqlDbType
        Select Case k
            Case PrimitiveTypeKind.Boolean : t = NpgsqlDbType.Boolean
            Case PrimitiveTypeKind.Byte, PrimitiveTypeKind.SByte, PrimitiveTypeKind.Int16 : t = NpgsqlDbType.Smallint
            Case PrimitiveTypeKind.Int32 : t = NpgsqlDbType.Integer
            Case PrimitiveTypeKind.Int64 : t = NpgsqlDbType.Bigint
            Case PrimitiveTypeKind.Decimal : t = NpgsqlDbType.Numeric
            Case PrimitiveTypeKind.Single : t = NpgsqlDbType.Real
            Case PrimitiveTypeKind.Double : t = NpgsqlDbType.Double
            Case PrimitiveTypeKind.DateTime : t = NpgsqlDbType.Timestamp
            Case PrimitiveTypeKind.Guid : t = NpgsqlDbType.Uuid
            Case PrimitiveTypeKind.Binary : t = NpgsqlDbType.Bytea
            Case Else : t = NpgsqlDbType.Text
        End Select
        Return New NpgsqlParameter(name, t)
    End Function

    Private Shared Function TableName(s As EntitySetBase) As String
        Return Q(If(String.IsNullOrEmpty(DirectCast(s, EntitySet).Table), s.Name, DirectCast(s, EntitySet).Table))
    End Function

    Private Shared Function ColumnMap(t As EdmType) As Node
        Dim n As New Node()
        For Each m In DirectCast(t, StructuralType).Members
            If m.BuiltInTypeKind <> BuiltInTypeKind.EdmProperty Then Continue For
            n.Add(m.Name, If(IsPrimitive(m.TypeUsage), New Node(m.Name), ColumnMap(m.TypeUsage.EdmType)))
        Next
        Return n
    End Function

    Private Shared Function ElementType(collection As TypeUsage) As TypeUsage
        Return DirectCast(collection.EdmType, CollectionType).TypeUsage
    End Function

    ' ---------- variables ----------

    ' Binds a variable to the rows of alias: each column of map becomes "alias"."column".
    Private Sub Bind(variable As String, [alias] As String, map As Node)
        _vars(variable) = Qualify(map, [alias])
    End Sub

    Private Shared Function Qualify(map As Node, [alias] As String) As Node
        If map.Sql IsNot Nothing Then Return New Node(Q([alias]) & "." & Q(map.Sql))
        Dim n As New Node()
        For Each k In map.Names
            n.Add(k, Qualify(map.Kids(k), [alias]))
        Next
        Return n
    End Function

    ' ---------- collections ----------

    Private Shared Sub Materialize(r As Rel)
        If r.Map Is Nothing Then r.Map = Project(r.Sel, r.Sel.Rows)
    End Sub

    Private Shared Function FromItem(r As Rel, [alias] As String, Optional lateral As Boolean = False) As String
        If r.Table IsNot Nothing Then Return r.Table & " AS " & Q([alias])
        Materialize(r)
        Return If(lateral, "LATERAL ", "") & "(" & r.Sel.Text() & ") AS " & Q([alias])
    End Function

    ' A SELECT * over r bound to variable, reusing r's own SELECT when ok(it) allows merging into it.
    Private Function Over(r As Rel, variable As String, ok As Func(Of Sel, Boolean)) As Sel
        If r.Sel IsNot Nothing AndAlso r.Sel.Plain AndAlso ok(r.Sel) Then
            _vars(variable) = r.Sel.Rows
            Return r.Sel
        End If
        Dim s As New Sel With {.From = FromItem(r, variable)}
        s.Rows = Qualify(r.Map, variable)
        _vars(variable) = s.Rows
        Return s
    End Function

    ' One side of a join, bound to variable and added to the join's rows: a join in place, else a table or subquery.
    Private Function JoinOperand(r As Rel, variable As String, rows As Node, right As Boolean) As String
        Dim text As String
        If r.Sel IsNot Nothing AndAlso r.Map Is Nothing AndAlso r.Sel.Bare Then
            text = If(right, "(" & r.Sel.From & ")", r.Sel.From)
            _vars(variable) = r.Sel.Rows
        Else
            text = FromItem(r, variable)
            _vars(variable) = Qualify(r.Map, variable)
        End If
        rows.Add(variable, _vars(variable))
        Return text
    End Function

    ' Names the leaves of shape as the columns of s; returns the column map of the result.
    Private Shared Function Project(s As Sel, shape As Node) As Node
        s.Columns = New List(Of String)()
        Dim used As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
        Return Name(s, shape, Nothing, used)
    End Function

    Private Shared Function Name(s As Sel, shape As Node, path As String, used As HashSet(Of String)) As Node
        If shape.Sql IsNot Nothing Then
            Dim col = If(path, "X")
            Dim i = used.Count
            While col.Length > 60 OrElse used.Contains(col)
                i += 1 : col = "C" & i.ToString(CultureInfo.InvariantCulture)
            End While
            used.Add(col)
            s.Columns.Add(shape.Sql & " AS " & Q(col))
            Return New Node(col)
        End If
        Dim n As New Node()
        For Each k In shape.Names
            n.Add(k, Name(s, shape.Kids(k), If(path Is Nothing, k, path & "_" & k), used))
        Next
        Return n
    End Function

    Private Function Relation(e As DbExpression) As Rel
        Select Case e.ExpressionKind
            Case DbExpressionKind.Scan
                Dim es = DirectCast(e, DbScanExpression).Target
                Return New Rel With {.Table = TableName(es), .Map = ColumnMap(es.ElementType)}

            Case DbExpressionKind.Filter
                Dim f = DirectCast(e, DbFilterExpression)
                Dim r = Relation(f.Input.Expression)
                Dim s = Over(r, f.Input.VariableName, Function(x) x.Limit Is Nothing AndAlso x.Offset Is Nothing)
                s.Where.Add(Scalar(f.Predicate))
                Return New Rel With {.Sel = s, .Map = r.Map}

            Case DbExpressionKind.Project
                Dim p = DirectCast(e, DbProjectExpression)
                Dim r = Relation(p.Input.Expression)
                Dim s = Over(r, p.Input.VariableName, Function(x) True)
                Return New Rel With {.Sel = s, .Map = Project(s, Value(p.Projection))}

            Case DbExpressionKind.Sort
                Dim o = DirectCast(e, DbSortExpression)
                Dim r = Relation(o.Input.Expression)
                Dim s = Over(r, o.Input.VariableName, Function(x) x.Limit Is Nothing AndAlso x.Offset Is Nothing)
                s.OrderBy = OrderBy(o.SortOrder)
                Return New Rel With {.Sel = s, .Map = r.Map}

            Case DbExpressionKind.Skip
                Dim k = DirectCast(e, DbSkipExpression)
                Dim r = Relation(k.Input.Expression)
                Dim s = Over(r, k.Input.VariableName, Function(x) x.Limit Is Nothing AndAlso x.Offset Is Nothing)
                s.OrderBy = OrderBy(k.SortOrder)
                s.Offset = Scalar(k.Count)
                Return New Rel With {.Sel = s, .Map = r.Map}

            Case DbExpressionKind.Limit
                Dim l = DirectCast(e, DbLimitExpression)
                Dim r = Relation(l.Argument)
                Dim s = r.Sel
                If s Is Nothing OrElse s.Limit IsNot Nothing Then
                    Dim a = NewAlias("Limit")
                    s = New Sel With {.From = FromItem(r, a)}
                    s.Rows = Qualify(r.Map, a)
                End If
                s.Limit = Scalar(l.Limit)
                Return New Rel With {.Sel = s, .Map = r.Map}

            Case DbExpressionKind.Distinct
                Dim r = Relation(DirectCast(e, DbDistinctExpression).Argument)
                If r.Sel IsNot Nothing Then Materialize(r)
                Dim s = r.Sel
                If s Is Nothing OrElse s.Columns Is Nothing OrElse s.OrderBy IsNot Nothing OrElse s.Limit IsNot Nothing OrElse s.Offset IsNot Nothing Then
                    s = New Sel With {.From = FromItem(r, NewAlias("Distinct"))}
                End If
                s.Distinct = True
                Return New Rel With {.Sel = s, .Map = r.Map}

            Case DbExpressionKind.InnerJoin, DbExpressionKind.LeftOuterJoin, DbExpressionKind.FullOuterJoin
                Dim j = DirectCast(e, DbJoinExpression)
                Dim l = Relation(j.Left.Expression), r = Relation(j.Right.Expression)
                Dim op = If(e.ExpressionKind = DbExpressionKind.InnerJoin, " INNER JOIN ", If(e.ExpressionKind = DbExpressionKind.LeftOuterJoin, " LEFT OUTER JOIN ", " FULL OUTER JOIN "))
                Dim s As New Sel With {.Rows = New Node()}
                s.From = JoinOperand(l, j.Left.VariableName, s.Rows, False) & op & JoinOperand(r, j.Right.VariableName, s.Rows, True)
                s.From &= " ON " & Scalar(j.JoinCondition)
                Return New Rel With {.Sel = s}

            Case DbExpressionKind.CrossJoin
                Dim c = DirectCast(e, DbCrossJoinExpression)
                Dim s As New Sel With {.Rows = New Node()}
                s.From = String.Join(" CROSS JOIN ", c.Inputs.Select(Function(i, n) JoinOperand(Relation(i.Expression), i.VariableName, s.Rows, n > 0)).ToList())
                Return New Rel With {.Sel = s}

            Case DbExpressionKind.CrossApply, DbExpressionKind.OuterApply
                Dim a = DirectCast(e, DbApplyExpression)
                Dim s As New Sel With {.Rows = New Node()}
                s.From = JoinOperand(Relation(a.Input.Expression), a.Input.VariableName, s.Rows, False)
                Dim r = Relation(a.Apply.Expression), v = a.Apply.VariableName
                s.From &= If(e.ExpressionKind = DbExpressionKind.CrossApply, " CROSS JOIN ", " LEFT OUTER JOIN ") & FromItem(r, v, True) &
                    If(e.ExpressionKind = DbExpressionKind.OuterApply, " ON TRUE", "")
                _vars(v) = Qualify(r.Map, v)
                s.Rows.Add(v, _vars(v))
                Return New Rel With {.Sel = s}

            Case DbExpressionKind.GroupBy
                Dim g = DirectCast(e, DbGroupByExpression)
                Dim r = Relation(g.Input.Expression)
                Dim s = Over(r, g.Input.VariableName, Function(x) x.Limit Is Nothing AndAlso x.Offset Is Nothing AndAlso x.OrderBy Is Nothing)
                _vars(g.Input.GroupVariableName) = _vars(g.Input.VariableName)
                Dim row = DirectCast(ElementType(g.ResultType).EdmType, RowType)
                Dim shape As New Node(), keys As New List(Of String)
                For i = 0 To g.Keys.Count - 1
                    keys.Add(Scalar(g.Keys(i)))
                    shape.Add(row.Properties(i).Name, New Node(keys(i)))
                Next
                For i = 0 To g.Aggregates.Count - 1
                    shape.Add(row.Properties(g.Keys.Count + i).Name, New Node(Aggregate(DirectCast(g.Aggregates(i), DbFunctionAggregate))))
                Next
                If keys.Count > 0 Then s.GroupBy = String.Join(", ", keys)
                Return New Rel With {.Sel = s, .Map = Project(s, shape)}

            Case DbExpressionKind.UnionAll, DbExpressionKind.Except, DbExpressionKind.Intersect
                Dim b = DirectCast(e, DbBinaryExpression)
                Dim l = Relation(b.Left), r = Relation(b.Right)
                Dim op = If(e.ExpressionKind = DbExpressionKind.UnionAll, " UNION ALL ", If(e.ExpressionKind = DbExpressionKind.Except, " EXCEPT ", " INTERSECT "))
                Dim ls As New Sel(), rs As New Sel(), la = NewAlias("L"), ra = NewAlias("R"), u = NewAlias("U")
                Dim lf = FromItem(l, la), rf = FromItem(r, ra)
                Dim map = Project(ls, Qualify(l.Map, la))
                Project(rs, Qualify(r.Map, ra))
                Dim text = "SELECT " & String.Join(", ", ls.Columns) & " FROM " & lf & op & "SELECT " & String.Join(", ", rs.Columns) & " FROM " & rf
                Return New Rel With {.Sel = New Sel With {.From = "(" & text & ") AS " & Q(u), .Rows = Qualify(map, u)}, .Map = map}

            Case DbExpressionKind.NewInstance
                ' A collection built in place, e.g. the single row EF selects scalar subqueries from.
                Dim n = DirectCast(e, DbNewInstanceExpression)
                Dim rows As New List(Of String), map As Node = Nothing
                For Each a In n.Arguments
                    Dim s As New Sel With {.From = Nothing}
                    map = Project(s, Value(a))
                    rows.Add("SELECT " & String.Join(", ", s.Columns))
                Next
                If rows.Count = 0 Then
                    Dim s As New Sel()
                    map = Project(s, NullShape(ElementType(n.ResultType)))
                    rows.Add("SELECT " & String.Join(", ", s.Columns) & " WHERE FALSE")
                End If
                Dim ra = NewAlias("Rows")
                Dim sel As New Sel With {.From = "(" & String.Join(" UNION ALL ", rows) & ") AS " & Q(ra), .Rows = Qualify(map, ra)}
                Return New Rel With {.Sel = sel, .Map = map}
        End Select
        ' Collection kinds that EF6 can produce but this list leaves out, such as OfType or a
        ' table-valued function call, end in this exception.
        Throw New NotSupportedException("EFNpgsql: collection " & e.ExpressionKind.ToString())
    End Function

    Private Function NullShape(t As TypeUsage) As Node
        If IsPrimitive(t) Then Return New Node("CAST(NULL AS " & SqlType(t) & ")")
        Dim n As New Node()
        For Each m In DirectCast(t.EdmType, StructuralType).Members.OfType(Of EdmProperty)()
            n.Add(m.Name, NullShape(m.TypeUsage))
        Next
        Return n
    End Function

    Private Function OrderBy(keys As IList(Of DbSortClause)) As String
        Return String.Join(", ", keys.Select(Function(k)
                                                 Dim x = Scalar(k.Expression)
                                                 If IsString(k.Expression) Then x = Fold(x)
                                                 Return x & If(k.Ascending, " ASC NULLS FIRST", " DESC NULLS LAST")
                                             End Function))
    End Function

    Private Function Aggregate(a As DbFunctionAggregate) As String
        Dim arg = If(a.Distinct, "DISTINCT ", "") & Scalar(a.Arguments(0))
        Dim fn As String
        ' Only these canonical aggregates are handled; EF6's other canonical aggregates, such as
        ' StDev, StDevP, Var and VarP, throw NotSupportedException here.
        Select Case a.Function.Name
            Case "Count", "BigCount" : fn = "COUNT"
            Case "Sum" : fn = "SUM"
            Case "Max" : fn = "MAX"
            Case "Min" : fn = "MIN"
            Case "Avg" : fn = "AVG"
            Case Else : Throw New NotSupportedException("EFNpgsql: aggregate " & a.Function.Name)
        End Select
        Return "CAST(" & fn & "(" & arg & ") AS " & SqlType(a.ResultType) & ")"
    End Function

    ' ---------- values ----------

    ' A row-typed value as a shape of SQL leaves, or a primitive one as a single leaf.
    Private Function Value(e As DbExpression) As Node
        If IsPrimitive(e.ResultType) Then Return New Node(Scalar(e))
        Return Resolve(e)
    End Function

    Private Function Resolve(e As DbExpression) As Node
        Select Case e.ExpressionKind
            Case DbExpressionKind.VariableReference
                Return _vars(DirectCast(e, DbVariableReferenceExpression).VariableName)
            Case DbExpressionKind.Property
                Dim p = DirectCast(e, DbPropertyExpression)
                Return Resolve(p.Instance).Kids(p.Property.Name)
            Case DbExpressionKind.NewInstance
                Dim n = DirectCast(e, DbNewInstanceExpression)
                Dim members = DirectCast(e.ResultType.EdmType, StructuralType).Members.OfType(Of EdmProperty)().ToList()
                Dim shape As New Node()
                For i = 0 To n.Arguments.Count - 1
                    shape.Add(members(i).Name, Value(n.Arguments(i)))
                Next
                Return shape
            Case DbExpressionKind.Null
                Return NullShape(e.ResultType)
        End Select
        Throw New NotSupportedException("EFNpgsql: row value " & e.ExpressionKind.ToString())
    End Function

    Private Function Scalar(e As DbExpression) As String
        Select Case e.ExpressionKind
            Case DbExpressionKind.Constant
                Return Constant(DirectCast(e, DbConstantExpression))
            Case DbExpressionKind.Null
                Return If(_dml, "NULL", "CAST(NULL AS " & SqlType(e.ResultType) & ")")
            Case DbExpressionKind.ParameterReference
                Return "@" & DirectCast(e, DbParameterReferenceExpression).ParameterName
            Case DbExpressionKind.VariableReference, DbExpressionKind.Property
                Return Resolve(e).Sql
            Case DbExpressionKind.Equals, DbExpressionKind.NotEquals, DbExpressionKind.LessThan, DbExpressionKind.LessThanOrEquals,
                 DbExpressionKind.GreaterThan, DbExpressionKind.GreaterThanOrEquals
                Dim c = DirectCast(e, DbComparisonExpression)
                Dim l = Scalar(c.Left), r = Scalar(c.Right)
                If IsString(c.Left) OrElse IsString(c.Right) Then l = Fold(l) : r = Fold(r)
                Return "(" & l & " " & ComparisonOp(e.ExpressionKind) & " " & r & ")"
            Case DbExpressionKind.Like
                Dim k = DirectCast(e, DbLikeExpression)
                Return "(" & Scalar(k.Argument) & " ILIKE " & Scalar(k.Pattern) &
                    If(k.Escape.ExpressionKind = DbExpressionKind.Null, "", " ESCAPE " & Scalar(k.Escape)) & ")"
            Case DbExpressionKind.And
                Dim b = DirectCast(e, DbBinaryExpression)
                Return "(" & Scalar(b.Left) & " AND " & Scalar(b.Right) & ")"
            Case DbExpressionKind.Or
                Dim b = DirectCast(e, DbBinaryExpression)
                Return "(" & Scalar(b.Left) & " OR " & Scalar(b.Right) & ")"
            Case DbExpressionKind.Not
                Return "(NOT " & Scalar(DirectCast(e, DbNotExpression).Argument) & ")"
            Case DbExpressionKind.IsNull
                Dim a = DirectCast(e, DbIsNullExpression).Argument
                If IsPrimitive(a.ResultType) Then Return "(" & Scalar(a) & " IS NULL)"
                Return "(" & String.Join(" AND ", Value(a).Leaves().Select(Function(x) x.Value.Sql & " IS NULL")) & ")"
            Case DbExpressionKind.Plus, DbExpressionKind.Minus, DbExpressionKind.Multiply, DbExpressionKind.Divide, DbExpressionKind.Modulo
                Dim b = DirectCast(e, DbArithmeticExpression)
                Dim op = If(e.ExpressionKind = DbExpressionKind.Plus, " + ", If(e.ExpressionKind = DbExpressionKind.Minus, " - ",
                         If(e.ExpressionKind = DbExpressionKind.Multiply, " * ", If(e.ExpressionKind = DbExpressionKind.Divide, " / ", " % "))))
                Return "(" & Scalar(b.Arguments(0)) & op & Scalar(b.Arguments(1)) & ")"
            Case DbExpressionKind.UnaryMinus
                Return "(-" & Scalar(DirectCast(e, DbArithmeticExpression).Arguments(0)) & ")"
            Case DbExpressionKind.Case
                Dim c = DirectCast(e, DbCaseExpression)
                Dim sb As New Text.StringBuilder("CASE")
                For i = 0 To c.When.Count - 1
                    sb.Append(" WHEN ").Append(Scalar(c.When(i))).Append(" THEN ").Append(Scalar(c.Then(i)))
                Next
                Return sb.Append(" ELSE ").Append(Scalar(c.Else)).Append(" END").ToString()
            Case DbExpressionKind.Cast
                ' Like SQL Server, a cast from a fraction to a whole number drops the fraction.
                Dim a = DirectCast(e, DbCastExpression).Argument, x = Scalar(a)
                If IsPrimitive(a.ResultType) AndAlso {PrimitiveTypeKind.Decimal, PrimitiveTypeKind.Double, PrimitiveTypeKind.Single}.Contains(Kind(a.ResultType)) AndAlso
                   {PrimitiveTypeKind.Byte, PrimitiveTypeKind.Int16, PrimitiveTypeKind.Int32, PrimitiveTypeKind.Int64}.Contains(Kind(e.ResultType)) Then x = "trunc(" & x & ")"
                Return "CAST(" & x & " AS " & SqlType(e.ResultType) & ")"
            Case DbExpressionKind.Function
                Return FunctionSql(DirectCast(e, DbFunctionExpression))
            Case DbExpressionKind.Element
                Dim r = Relation(DirectCast(e, DbElementExpression).Argument), a = NewAlias("Element")
                Dim from = FromItem(r, a)
                Return "(SELECT " & Qualify(r.Map, a).Leaves().First().Value.Sql & " FROM " & from & ")"
            Case DbExpressionKind.IsEmpty
                Return "(NOT EXISTS (SELECT 1 FROM " & FromItem(Relation(DirectCast(e, DbIsEmptyExpression).Argument), NewAlias("Exists")) & "))"
            Case DbExpressionKind.In
                Dim i = DirectCast(e, DbInExpression)
                Dim f As Func(Of String, String) = If(IsString(i.Item), AddressOf Fold, Function(x) x)
                Return "(" & f(Scalar(i.Item)) & " IN (" & String.Join(", ", i.List.Select(Function(x) f(Scalar(x)))) & "))"
        End Select
        ' Expression kinds that EF6 can place in a command tree but that are not listed above,
        ' among them IsOf, Treat, Deref and Lambda, end in this exception.
        Throw New NotSupportedException("EFNpgsql: expression " & e.ExpressionKind.ToString())
    End Function

    Private Shared Function ComparisonOp(k As DbExpressionKind) As String
        Select Case k
            Case DbExpressionKind.Equals : Return "="
            Case DbExpressionKind.NotEquals : Return "<>"
            Case DbExpressionKind.LessThan : Return "<"
            Case DbExpressionKind.LessThanOrEquals : Return "<="
            Case DbExpressionKind.GreaterThan : Return ">"
            Case Else : Return ">="
        End Select
    End Function

    Private Function Constant(c As DbConstantExpression) As String
        Dim k = Kind(c.ResultType)
        If _dml Then
            ' Values written by inserts and updates travel as parameters.
            Dim p = NewParameter("p" & _cmd.Parameters.Count.ToString(CultureInfo.InvariantCulture), k)
            p.Value = Escape(c.Value)
            _cmd.Parameters.Add(p)
            Return "@" & p.ParameterName
        End If
        ' Every literal is cast: a bare number in GROUP BY or ORDER BY would name a column by position.
        Dim v = c.Value
        Select Case k
            Case PrimitiveTypeKind.Boolean : Return If(CBool(v), "TRUE", "FALSE")
            Case PrimitiveTypeKind.String : Return "CAST('" & CStr(Escape(v)).Replace("'", "''") & "' AS text)"
            Case PrimitiveTypeKind.DateTime : Return "CAST('" & CDate(v).ToString("yyyy-MM-dd HH:mm:ss.ffffff", CultureInfo.InvariantCulture) & "' AS timestamp)"
            Case PrimitiveTypeKind.Guid : Return "CAST('" & v.ToString() & "' AS uuid)"
            Case PrimitiveTypeKind.Binary : Return "CAST('\x" & BitConverter.ToString(DirectCast(v, Byte())).Replace("-", "") & "' AS bytea)"
            Case PrimitiveTypeKind.Double, PrimitiveTypeKind.Single
                Return "CAST('" & CDbl(v).ToString("R", CultureInfo.InvariantCulture) & "' AS " & SqlType(c.ResultType) & ")"
            Case Else
                Return "CAST(" & DirectCast(v, IFormattable).ToString(Nothing, CultureInfo.InvariantCulture) & " AS " & SqlType(c.ResultType) & ")"
        End Select
    End Function

    ' Canonical (Edm) functions the project's LINQ uses; a store function is called by its own quoted name.
    Private Function FunctionSql(f As DbFunctionExpression) As String
        Dim a = f.Arguments.Select(Function(x) Scalar(x)).ToList()
        If f.Function.NamespaceName <> "Edm" Then Return Q(f.Function.Name) & "(" & String.Join(", ", a) & ")"
        Select Case f.Function.Name
            Case "Concat" : Return "(" & a(0) & " || " & a(1) & ")"
            Case "Contains" : Return "(strpos(" & Fold(a(0)) & ", " & Fold(a(1)) & ") > 0)"
            Case "StartsWith" : Return "(strpos(" & Fold(a(0)) & ", " & Fold(a(1)) & ") = 1)"
            Case "EndsWith" : Return "(right(" & Fold(a(0)) & ", char_length(" & a(1) & ")) = " & Fold(a(1)) & ")"
            Case "IndexOf" : Return "strpos(" & Fold(a(1)) & ", " & Fold(a(0)) & ")"
            Case "Length" : Return "CAST(char_length(" & a(0) & ") AS int4)"
            Case "Left", "Right", "Replace", "Reverse", "LTrim", "RTrim"
                Return f.Function.Name.ToLowerInvariant() & "(" & String.Join(", ", a) & ")"
            Case "Trim" : Return "btrim(" & a(0) & ")"
            Case "Substring" : Return "substr(" & String.Join(", ", a) & ")"
            Case "ToLower" : Return "lower(" & a(0) & ")"
            Case "ToUpper" : Return "upper(" & a(0) & ")"
            Case "Year", "Month", "Day", "Hour", "Minute", "DayOfYear"
                Return "CAST(date_part('" & If(f.Function.Name = "DayOfYear", "doy", f.Function.Name.ToLowerInvariant()) & "', " & a(0) & ") AS int4)"
            Case "Second" : Return "CAST(floor(date_part('second', " & a(0) & ")) AS int4)"
            Case "CurrentDateTime" : Return "LOCALTIMESTAMP"
            Case "CurrentUtcDateTime" : Return "(now() AT TIME ZONE 'UTC')"
            Case "TruncateTime" : Return "date_trunc('day', " & a(0) & ")"
            Case "AddDays", "AddMonths", "AddYears", "AddHours", "AddMinutes", "AddSeconds"
                Return "(" & a(0) & " + " & a(1) & " * INTERVAL '1 " & f.Function.Name.Substring(3, f.Function.Name.Length - 4).ToLowerInvariant() & "')"
            Case "DiffDays" : Return "(CAST(" & a(1) & " AS date) - CAST(" & a(0) & " AS date))"
            Case "DiffMonths"
                Return "CAST((date_part('year', " & a(1) & ") - date_part('year', " & a(0) & ")) * 12 + date_part('month', " & a(1) & ") - date_part('month', " & a(0) & ") AS int4)"
            Case "DiffYears" : Return "CAST(date_part('year', " & a(1) & ") - date_part('year', " & a(0) & ") AS int4)"
            Case "CreateDateTime" : Return "make_timestamp(" & String.Join(", ", a) & ")"
            Case "Abs", "Floor", "Power", "Round"
                Return f.Function.Name.ToLowerInvariant() & "(" & String.Join(", ", a) & ")"
            Case "Ceiling" : Return "ceil(" & a(0) & ")"
            Case "Truncate" : Return "trunc(" & String.Join(", ", a) & ")"
            ' Bitwise operators on integers (VB's And, Or, Xor, Not on numbers), as SQL Server's &, |, ^, ~.
            Case "BitwiseAnd" : Return "(" & a(0) & " & " & a(1) & ")"
            Case "BitwiseOr" : Return "(" & a(0) & " | " & a(1) & ")"
            Case "BitwiseXor" : Return "(" & a(0) & " # " & a(1) & ")"
            Case "BitwiseNot" : Return "(~" & a(0) & ")"
        End Select
        ' Canonical functions that EF6 defines but this list leaves out, such as Millisecond,
        ' AddMilliseconds, DiffHours or NewGuid, end here with NotSupportedException.
        Throw New NotSupportedException("EFNpgsql: function Edm." & f.Function.Name)
    End Function

    ' ---------- inserts, updates, deletes ----------

    Private Function Modification(t As DbModificationCommandTree) As String
        _dml = True
        Dim target = DirectCast(t.Target.Expression, DbScanExpression).Target
        Dim v = t.Target.VariableName
        Bind(v, v, ColumnMap(target.ElementType))
        Dim table = TableName(target) & " AS " & Q(v)
        Dim sql As String, returning As DbExpression = Nothing
        Select Case t.CommandTreeKind
            Case DbCommandTreeKind.Insert
                Dim i = DirectCast(t, DbInsertCommandTree)
                Dim sets = i.SetClauses.Cast(Of DbSetClause)().ToList()
                sql = "INSERT INTO " & table & If(sets.Count = 0, " DEFAULT VALUES",
                    " (" & String.Join(", ", sets.Select(Function(s) Q(DirectCast(s.Property, DbPropertyExpression).Property.Name))) &
                    ") VALUES (" & String.Join(", ", sets.Select(Function(s) Scalar(s.Value))) & ")")
                returning = i.Returning
            Case DbCommandTreeKind.Update
                Dim u = DirectCast(t, DbUpdateCommandTree)
                Dim sets = u.SetClauses.Cast(Of DbSetClause)().Select(Function(s) Q(DirectCast(s.Property, DbPropertyExpression).Property.Name) & " = " & Scalar(s.Value)).ToList()
                If sets.Count = 0 Then
                    ' Nothing to write (e.g. only a relationship changed): touch one column so that the row count still tells.
                    Dim et = DirectCast(target.ElementType, EntityType)
                    Dim col = If(et.Properties.FirstOrDefault(Function(p) Not et.KeyMembers.Contains(p.Name)), et.Properties(0)).Name
                    sets.Add(Q(col) & " = " & Q(col))
                End If
                sql = "UPDATE " & table & " SET " & String.Join(", ", sets) & " WHERE " & Scalar(u.Predicate)
                returning = u.Returning
            Case Else
                sql = "DELETE FROM " & table & " WHERE " & Scalar(DirectCast(t, DbDeleteCommandTree).Predicate)
        End Select
        If returning IsNot Nothing Then
            ' Store-generated values (identity keys) come back by their column names.
            sql &= " RETURNING " & String.Join(", ", Value(returning).Leaves().Select(Function(x) x.Value.Sql & " AS " & Q(x.Key)))
        End If
        Return sql
    End Function

    ' ---------- function imports ----------

    ' SELECT * FROM "fn"("p" => @p, ...): arguments by name; OUT parameters are not passed, Npgsql reads them back
    ' from the function's result row into the output parameters.
    Private Shared Function FunctionCall(t As DbFunctionCommandTree, cmd As NpgsqlCommand) As String
        Dim f = t.EdmFunction
        Dim args As New List(Of String)
        For Each p In f.Parameters
            Dim dir = If(p.Mode = ParameterMode.Out, ParameterDirection.Output, If(p.Mode = ParameterMode.InOut, ParameterDirection.InputOutput, ParameterDirection.Input))
            If cmd.Parameters.Contains(p.Name) Then cmd.Parameters(p.Name).Direction = dir
            If dir <> ParameterDirection.Output Then args.Add(Q(p.Name) & " => @" & p.Name)
        Next
        Return "SELECT * FROM " & Q(If(f.StoreFunctionNameAttribute, f.Name)) & "(" & String.Join(", ", args) & ")"
    End Function
End Class
