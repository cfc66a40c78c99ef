' Stand-in for MySQL's Entity Framework 4 provider, which no registry serves here, written from its callers.
Imports System.Collections.Specialized
Imports System.Data
Imports System.Data.Common.CommandTrees
Imports System.Data.Metadata.Edm
Imports System.Text
Imports MySql.Data.MySqlClient

''' <summary>One SELECT being built. Elem is the row it yields: an OrderedDictionary (name -> Elem) or a SQL string.</summary>
Friend Class Stmt
    Public From As String
    Public Where As New List(Of String)
    Public GroupBy As String, OrderBy As String, Limit As String, Offset As String
    Public Distinct, Grouped, Projected, IsJoin As Boolean
    Public Elem As Object
    Public ReadOnly Property IsBare As Boolean
        Get
            Return Where.Count = 0 AndAlso Not (Grouped Or Distinct Or Projected) AndAlso OrderBy Is Nothing AndAlso Limit Is Nothing AndAlso Offset Is Nothing
        End Get
    End Property
    Public ReadOnly Property Limited As Boolean
        Get
            Return Limit IsNot Nothing OrElse Offset IsNot Nothing OrElse Distinct OrElse Grouped
        End Get
    End Property
End Class

''' <summary>Turns an EF4 command tree into MariaDB SQL; constants become parameters of the command.</summary>
Public Class SqlGenerator
    Private ReadOnly cmd As MySqlCommand
    Private ReadOnly scope As New Dictionary(Of String, Object)
    Private aliasCount As Integer

    Public Sub New(cmd As MySqlCommand)
        Me.cmd = cmd
    End Sub

    Public Function Generate(tree As DbCommandTree) As String
        If TypeOf tree Is DbQueryCommandTree Then Return ToSql(Rel(DirectCast(tree, DbQueryCommandTree).Query))
        If TypeOf tree Is DbInsertCommandTree Then
            Dim t = DirectCast(tree, DbInsertCommandTree)
            ' An INSERT that must read back store-generated values, such as an auto-increment key,
            ' throws in this stub, unlike MySQL's provider, which follows the insert with a SELECT
            ' of those values.
            If t.Returning IsNot Nothing Then Throw New NotSupportedException("INSERT with store-generated values")
            BindTarget(t.Target)
            Dim cols As New List(Of String), vals As New List(Of String)
            For Each c As DbSetClause In t.SetClauses
                cols.Add(Sql(c.Property)) : vals.Add(Sql(c.Value))
            Next
            Return "INSERT INTO " & TargetTable(t.Target) & " (" & String.Join(", ", cols) & ") VALUES (" & String.Join(", ", vals) & ")"
        End If
        If TypeOf tree Is DbUpdateCommandTree Then
            Dim t = DirectCast(tree, DbUpdateCommandTree)
            ' Likewise an UPDATE returning store-generated values throws here, where MySQL's
            ' provider reads them back after the update.
            If t.Returning IsNot Nothing Then Throw New NotSupportedException("UPDATE with store-generated values")
            BindTarget(t.Target)
            Dim sets As New List(Of String)
            For Each c As DbSetClause In t.SetClauses
                sets.Add(Sql(c.Property) & " = " & Sql(c.Value))
            Next
            If sets.Count = 0 Then ' nothing to set: touch the key so the row count still tells whether the row is there
                Dim k = Q(DirectCast(t.Target.Expression, DbScanExpression).Target.ElementType.KeyMembers(0).Name)
                sets.Add(k & " = " & k)
            End If
            Return "UPDATE " & TargetTable(t.Target) & " SET " & String.Join(", ", sets) & " WHERE " & Sql(t.Predicate)
        End If
        If TypeOf tree Is DbDeleteCommandTree Then
            Dim t = DirectCast(tree, DbDeleteCommandTree)
            BindTarget(t.Target)
            Return "DELETE FROM " & TargetTable(t.Target) & " WHERE " & Sql(t.Predicate)
        End If
        Throw New NotSupportedException(tree.GetType().Name)
    End Function

    ' ---- DML targets: columns are referred to unqualified
    Private Sub BindTarget(b As DbExpressionBinding)
        Dim el As New OrderedDictionary()
        For Each m In DirectCast(b.Expression, DbScanExpression).Target.ElementType.Members
            el(m.Name) = Q(m.Name)
        Next
        scope(b.VariableName) = el
    End Sub

    Private Function TargetTable(b As DbExpressionBinding) As String
        Return Q(TableName(DirectCast(b.Expression, DbScanExpression).Target))
    End Function

    Private Shared Function TableName(es As EntitySetBase) As String
        Dim mp As MetadataProperty = Nothing
        If es.MetadataProperties.TryGetValue("Table", False, mp) AndAlso mp.Value IsNot Nothing Then Return CStr(mp.Value)
        Return es.Name
    End Function

    ' ---- relational expressions
    Private Function Rel(e As DbExpression) As Stmt
        Select Case e.ExpressionKind
            Case DbExpressionKind.Scan
                Dim es = DirectCast(e, DbScanExpression).Target
                Dim a = NewAlias(), el As New OrderedDictionary(), dq As MetadataProperty = Nothing
                For Each m In es.ElementType.Members
                    el(m.Name) = Q(a) & "." & Q(m.Name)
                Next
                Dim src = If(es.MetadataProperties.TryGetValue("DefiningQuery", False, dq) AndAlso dq.Value IsNot Nothing, "(" & CStr(dq.Value) & ")", Q(TableName(es)))
                Return New Stmt With {.From = src & " AS " & Q(a), .Elem = el}
            Case DbExpressionKind.Filter
                Dim f = DirectCast(e, DbFilterExpression)
                Dim s = Input(f.Input, Function(x) x.Limited)
                s.Where.Add(Sql(f.Predicate))
                Return s
            Case DbExpressionKind.Project
                ' Compose onto the input's SELECT, so an ORDER BY/LIMIT stays beside the final column list.
                Dim p = DirectCast(e, DbProjectExpression)
                Dim s = Input(p.Input, Function(x) x.Grouped OrElse x.Distinct)
                s.Elem = Elem(p.Projection) : s.Projected = True
                Return s
            Case DbExpressionKind.Sort
                Dim so = DirectCast(e, DbSortExpression)
                Dim s = Input(so.Input, Function(x) x.Limited)
                s.OrderBy = OrderBy(so.SortOrder)
                Return s
            Case DbExpressionKind.Skip
                Dim sk = DirectCast(e, DbSkipExpression)
                Dim s = Input(sk.Input, Function(x) x.Limited)
                s.OrderBy = OrderBy(sk.SortOrder) : s.Offset = Sql(sk.Count)
                Return s
            Case DbExpressionKind.Limit
                Dim l = DirectCast(e, DbLimitExpression)
                Dim s = Rel(l.Argument)
                If s.Limit IsNot Nothing Then s = Wrap(s)
                s.Limit = Sql(l.Limit)
                Return s
            Case DbExpressionKind.Distinct
                Dim s = Rel(DirectCast(e, DbDistinctExpression).Argument)
                If s.Limited Then s = Wrap(s)
                s.Distinct = True
                Return s
            Case DbExpressionKind.GroupBy
                Dim g = DirectCast(e, DbGroupByExpression)
                Dim s = Rel(g.Input.Expression)
                If s.Limited Then s = Wrap(s)
                scope(g.Input.VariableName) = s.Elem : scope(g.Input.GroupVariableName) = s.Elem
                Dim row = DirectCast(DirectCast(g.ResultType.EdmType, CollectionType).TypeUsage.EdmType, RowType)
                Dim el As New OrderedDictionary(), keys As New List(Of String), i = 0
                For Each k In g.Keys
                    Dim x = Sql(k) : keys.Add(x) : el(row.Properties(i).Name) = x : i += 1
                Next
                For Each agg In g.Aggregates
                    Dim fa = DirectCast(agg, DbFunctionAggregate)
                    Dim fn = fa.Function.Name.ToUpperInvariant()
                    If fn = "BIGCOUNT" Then fn = "COUNT"
                    el(row.Properties(i).Name) = fn & "(" & If(fa.Distinct, "DISTINCT ", "") & String.Join(", ", fa.Arguments.Select(Function(x) Sql(x))) & ")"
                    i += 1
                Next
                s.Elem = el : s.Grouped = True : s.OrderBy = Nothing
                If keys.Count > 0 Then s.GroupBy = String.Join(", ", keys)
                Return s
            Case DbExpressionKind.InnerJoin, DbExpressionKind.LeftOuterJoin
                Dim j = DirectCast(e, DbJoinExpression)
                Dim l = JoinInput(j.Left, False), r = JoinInput(j.Right, True)
                Dim kw = If(e.ExpressionKind = DbExpressionKind.InnerJoin, " INNER JOIN ", " LEFT OUTER JOIN ")
                Dim el As New OrderedDictionary() From {{j.Left.VariableName, l.Elem}, {j.Right.VariableName, r.Elem}}
                Return New Stmt With {.From = l.From & kw & r.From & " ON " & Sql(j.JoinCondition), .Elem = el, .IsJoin = True}
            Case DbExpressionKind.CrossJoin
                Dim parts As New List(Of String), el As New OrderedDictionary()
                For Each b In DirectCast(e, DbCrossJoinExpression).Inputs
                    Dim s = JoinInput(b, parts.Count > 0)
                    parts.Add(s.From) : el(b.VariableName) = s.Elem
                Next
                Return New Stmt With {.From = String.Join(" CROSS JOIN ", parts), .Elem = el, .IsJoin = True}
            Case DbExpressionKind.UnionAll, DbExpressionKind.Except, DbExpressionKind.Intersect
                Dim b = DirectCast(e, DbBinaryExpression)
                Dim l = Rel(b.Left), r = Rel(b.Right)
                Dim op = If(e.ExpressionKind = DbExpressionKind.UnionAll, " UNION ALL ", " " & e.ExpressionKind.ToString().ToUpperInvariant() & " ")
                Return Wrap("(" & ToSql(l) & ")" & op & "(" & ToSql(r) & ")", l.Elem)
            Case DbExpressionKind.NewInstance
                If TypeOf e.ResultType.EdmType Is CollectionType Then ' a constant table, e.g. the single-row table of Any()
                    Dim a = NewAlias()
                    Dim rows = DirectCast(e, DbNewInstanceExpression).Arguments.Select(Function(x) "SELECT " & Sql(x) & " AS `X`").ToList()
                    If rows.Count = 0 Then rows.Add("SELECT NULL AS `X` FROM DUAL WHERE 1 = 0")
                    Return New Stmt With {.From = "(" & String.Join(" UNION ALL ", rows) & ") AS " & Q(a), .Elem = Q(a) & ".`X`"}
                End If
        End Select
        Throw New NotSupportedException("MariaDB provider: " & e.ExpressionKind.ToString() & " as a relational input")
    End Function

    Private Function Input(b As DbExpressionBinding, mustWrap As Func(Of Stmt, Boolean)) As Stmt
        Dim s = Rel(b.Expression)
        If mustWrap(s) Then s = Wrap(s)
        scope(b.VariableName) = s.Elem
        Return s
    End Function

    Private Function JoinInput(b As DbExpressionBinding, isRight As Boolean) As Stmt
        Dim s = Rel(b.Expression)
        If Not s.IsBare Then s = Wrap(s)
        If isRight AndAlso s.IsJoin Then s.From = "(" & s.From & ")"
        scope(b.VariableName) = s.Elem
        Return s
    End Function

    Private Function Wrap(s As Stmt) As Stmt
        Return Wrap(ToSql(s), s.Elem)
    End Function

    ''' <summary>A derived table over a query whose columns Remap aliased from the row el.</summary>
    Private Function Wrap(query As String, el As Object) As Stmt
        Dim a = NewAlias()
        Return New Stmt With {.From = "(" & query & ") AS " & Q(a), .Elem = Remap(el, "X", a, New HashSet(Of String), Nothing)}
    End Function

    ''' <summary>Gives each leaf of a row a unique column alias; returns the row as seen from outside (tbl.alias).</summary>
    Private Function Remap(el As Object, name As String, tbl As String, used As HashSet(Of String), cols As List(Of String)) As Object
        Dim d = TryCast(el, OrderedDictionary)
        If d Is Nothing Then
            Dim u = name, i = 0
            Do While Not used.Add(u.ToLowerInvariant())
                i += 1 : u = name & i
            Loop
            If cols IsNot Nothing Then cols.Add(CStr(el) & " AS " & Q(u))
            Return Q(tbl) & "." & Q(u)
        End If
        Dim r As New OrderedDictionary()
        For Each k As DictionaryEntry In d
            r(k.Key) = Remap(k.Value, CStr(k.Key), tbl, used, cols)
        Next
        Return r
    End Function

    Private Function ToSql(s As Stmt) As String
        Dim cols As New List(Of String)
        Remap(s.Elem, "X", "", New HashSet(Of String), cols)
        Dim sb As New StringBuilder("SELECT ")
        If s.Distinct Then sb.Append("DISTINCT ")
        sb.Append(String.Join(", ", cols)).Append(" FROM ").Append(s.From)
        If s.Where.Count > 0 Then sb.Append(" WHERE ").Append(String.Join(" AND ", s.Where))
        If s.GroupBy IsNot Nothing Then sb.Append(" GROUP BY ").Append(s.GroupBy)
        If s.OrderBy IsNot Nothing Then sb.Append(" ORDER BY ").Append(s.OrderBy)
        If s.Limit IsNot Nothing OrElse s.Offset IsNot Nothing Then sb.Append(" LIMIT ").Append(If(s.Limit, "18446744073709551615"))
        If s.Offset IsNot Nothing Then sb.Append(" OFFSET ").Append(s.Offset)
        Return sb.ToString()
    End Function

    Private Function OrderBy(keys As IList(Of DbSortClause)) As String
        Return String.Join(", ", keys.Select(Function(k) Sql(k.Expression) & If(k.Ascending, " ASC", " DESC")))
    End Function

    ' ---- scalar expressions
    Private Function Elem(e As DbExpression) As Object
        Select Case e.ExpressionKind
            Case DbExpressionKind.VariableReference
                Return scope(DirectCast(e, DbVariableReferenceExpression).VariableName)
            Case DbExpressionKind.Property
                Dim p = DirectCast(e, DbPropertyExpression)
                Dim inst = TryCast(Elem(p.Instance), OrderedDictionary)
                If inst Is Nothing OrElse Not inst.Contains(p.Property.Name) Then Throw New NotSupportedException("MariaDB provider: property " & p.Property.Name)
                Return inst(p.Property.Name)
            Case DbExpressionKind.NewInstance
                If TypeOf e.ResultType.EdmType Is RowType Then
                    Dim n = DirectCast(e, DbNewInstanceExpression), row = DirectCast(e.ResultType.EdmType, RowType), d As New OrderedDictionary()
                    For i = 0 To n.Arguments.Count - 1
                        d(row.Properties(i).Name) = Elem(n.Arguments(i))
                    Next
                    Return d
                End If
        End Select
        Return Sql(e)
    End Function

    Private Shared ReadOnly IntegerKinds As String() = {"Byte", "SByte", "Int16", "Int32", "Int64"}

    Private Shared ReadOnly Operators As New Dictionary(Of DbExpressionKind, String) From {
        {DbExpressionKind.Equals, " = "}, {DbExpressionKind.NotEquals, " <> "}, {DbExpressionKind.LessThan, " < "},
        {DbExpressionKind.LessThanOrEquals, " <= "}, {DbExpressionKind.GreaterThan, " > "}, {DbExpressionKind.GreaterThanOrEquals, " >= "},
        {DbExpressionKind.And, " AND "}, {DbExpressionKind.Or, " OR "}, {DbExpressionKind.Plus, " + "}, {DbExpressionKind.Minus, " - "},
        {DbExpressionKind.Multiply, " * "}, {DbExpressionKind.Divide, " / "}, {DbExpressionKind.Modulo, " % "}}

    Private Function Sql(e As DbExpression) As String
        Select Case e.ExpressionKind
            Case DbExpressionKind.Constant : Return Param(DirectCast(e, DbConstantExpression).Value, e.ResultType)
            Case DbExpressionKind.Null : Return "NULL"
            Case DbExpressionKind.ParameterReference : Return "@" & DirectCast(e, DbParameterReferenceExpression).ParameterName
            Case DbExpressionKind.Property, DbExpressionKind.VariableReference
                Dim x = TryCast(Elem(e), String)
                If x Is Nothing Then Throw New NotSupportedException("MariaDB provider: a row used as a value")
                Return x
            Case DbExpressionKind.Equals, DbExpressionKind.NotEquals, DbExpressionKind.LessThan, DbExpressionKind.LessThanOrEquals, DbExpressionKind.GreaterThan, DbExpressionKind.GreaterThanOrEquals, DbExpressionKind.And, DbExpressionKind.Or
                Dim c = DirectCast(e, DbBinaryExpression)
                Return "(" & Sql(c.Left) & Operators(e.ExpressionKind) & Sql(c.Right) & ")"
            Case DbExpressionKind.Not : Return "(NOT " & Sql(DirectCast(e, DbNotExpression).Argument) & ")"
            Case DbExpressionKind.IsNull : Return "(" & Sql(DirectCast(e, DbIsNullExpression).Argument) & " IS NULL)"
            Case DbExpressionKind.Like
                Dim l = DirectCast(e, DbLikeExpression)
                Return "(" & Sql(l.Argument) & " LIKE " & Sql(l.Pattern) & If(l.Escape.ExpressionKind = DbExpressionKind.Null, "", " ESCAPE " & Sql(l.Escape)) & ")"
            Case DbExpressionKind.Case
                Dim c = DirectCast(e, DbCaseExpression), sb As New StringBuilder("CASE")
                For i = 0 To c.When.Count - 1
                    sb.Append(" WHEN ").Append(Sql(c.When(i))).Append(" THEN ").Append(Sql(c.Then(i)))
                Next
                Return sb.Append(" ELSE ").Append(Sql(c.Else)).Append(" END").ToString()
            Case DbExpressionKind.Cast
                Dim x = Sql(DirectCast(e, DbCastExpression).Argument)
                If IntegerKinds.Contains(Kind(e.ResultType)) Then Return "CAST(" & x & " AS SIGNED)"
                Select Case Kind(e.ResultType)
                    Case "Single", "Double" : Return "CAST(" & x & " AS DOUBLE)"
                    Case "Decimal" : Return "CAST(" & x & " AS DECIMAL(38,10))"
                    Case "String" : Return "CAST(" & x & " AS CHAR)"
                    Case "DateTime" : Return "CAST(" & x & " AS DATETIME)"
                    Case "Binary" : Return "CAST(" & x & " AS BINARY)"
                    Case Else : Return x
                End Select
            Case DbExpressionKind.Plus, DbExpressionKind.Minus, DbExpressionKind.Multiply, DbExpressionKind.Divide, DbExpressionKind.Modulo
                Dim a = DirectCast(e, DbArithmeticExpression).Arguments
                ' Between integers, / is MariaDB's decimal division: integer division is DIV, which truncates like .NET.
                Dim op = If(e.ExpressionKind = DbExpressionKind.Divide AndAlso IntegerKinds.Contains(Kind(e.ResultType)), " DIV ", Operators(e.ExpressionKind))
                Return "(" & Sql(a(0)) & op & Sql(a(1)) & ")"
            Case DbExpressionKind.UnaryMinus : Return "(-" & Sql(DirectCast(e, DbArithmeticExpression).Arguments(0)) & ")"
            Case DbExpressionKind.Function : Return FunctionSql(DirectCast(e, DbFunctionExpression))
            Case DbExpressionKind.IsEmpty : Return "NOT EXISTS (" & SubQuery(DirectCast(e, DbIsEmptyExpression).Argument) & ")"
            Case DbExpressionKind.Element : Return "(" & SubQuery(DirectCast(e, DbElementExpression).Argument) & ")"
        End Select
        Throw New NotSupportedException("MariaDB provider: " & e.ExpressionKind.ToString())
    End Function

    Private Function SubQuery(e As DbExpression) As String
        Dim saved As New Dictionary(Of String, Object)(scope)
        Dim r = ToSql(Rel(e))
        scope.Clear()
        For Each kv In saved : scope.Add(kv.Key, kv.Value) : Next
        Return r
    End Function

    Private Function FunctionSql(f As DbFunctionExpression) As String
        Dim args = f.Arguments.Select(Function(x) Sql(x)).ToList()
        Dim name = f.Function.Name
        If f.Function.NamespaceName = "Edm" Then
            Select Case name
                Case "IndexOf" : name = "LOCATE" ' IndexOf(toFind, target) = LOCATE(toFind, target), both 1-based
                Case "Length" : name = "CHAR_LENGTH"
                Case "ToUpper" : name = "UPPER"
                Case "ToLower" : name = "LOWER"
                Case "CurrentDateTime" : name = "NOW"
                Case "Concat", "Trim", "LTrim", "RTrim", "Left", "Right", "Substring", "Reverse", "Replace", "Year", "Month", "Day", "Hour", "Minute", "Second", "Abs", "Round", "Floor", "Ceiling"
                Case Else : Throw New NotSupportedException("MariaDB provider: function Edm." & name)
            End Select
        End If
        Return name.ToUpperInvariant() & "(" & String.Join(", ", args) & ")"
    End Function

    Private Function Param(value As Object, type As TypeUsage) As String
        Dim name = "p" & cmd.Parameters.Count
        Do While cmd.Parameters.Contains(name) ' the query's own parameters are already there, and one may be called p0
            name &= "_"
        Loop
        cmd.Parameters.Add(New MySqlParameter(name, value) With {.DbType = DbTypeOf(type)})
        Return "@" & name
    End Function

    Private Shared Function Kind(t As TypeUsage) As String
        Dim pt = TryCast(t.EdmType, PrimitiveType)
        Return If(pt Is Nothing, "", pt.PrimitiveTypeKind.ToString())
    End Function

    Public Shared Function DbTypeOf(t As TypeUsage) As DbType
        Dim r As DbType
        If [Enum].TryParse(Kind(t), r) Then Return r
        Return DbType.Object
    End Function

    Private Function NewAlias() As String
        aliasCount += 1
        Return "t" & aliasCount
    End Function

    Private Shared Function Q(name As String) As String
        Return "`" & name.Replace("`", "``") & "`"
    End Function
End Class
