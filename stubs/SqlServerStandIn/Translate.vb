' SQL Server stand-in (not SQL Server): turns one parsed T-SQL statement (ScriptDom tree) into MariaDB SQL, construct by
' construct. Variables and parameters become MySqlParameters (@_p0, @_p1 …) holding their typed values.
Imports System.Collections.Generic
Imports System.Globalization
Imports System.Linq
Imports System.Text
Imports Microsoft.SqlServer.TransactSql.ScriptDom
Imports MySqlConnector

''' <summary>A table visible to the expressions of a query: its alias (or name) and where it lives.</summary>
Friend Class TableRef
    Public AliasName As String
    Public Db As String        ' MariaDB schema, Nothing = current database
    Public Table As String     ' Nothing for a derived table
End Class

''' <summary>What the engine knows of a column of the statement's result before running it.</summary>
Friend Class ColInfo
    Public NoName As Boolean
    Public FromVariable As Boolean
    Public Type As TType
End Class

Friend Class Translator
    Private ReadOnly S As Session
    Public ReadOnly Params As New List(Of MySqlParameter)
    Private ReadOnly scopes As New List(Of List(Of TableRef))
    ''' <summary>T-SQL variables that live in MariaDB user variables while this statement runs (UPDATE … SET @v = …).</summary>
    Public ReadOnly UserVars As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    ''' <summary>Result columns of the top query as far as known (Nothing when the list has a *).</summary>
    Public TopColumns As List(Of ColInfo)
    ''' <summary>SELECT @v = expr …: the variables assigned, in column order.</summary>
    Public TopAssignments As List(Of SelectSetVariable)
    Private depth As Integer

    Public Sub New(session As Session)
        S = session
    End Sub

    ' ---------------------------------------------------------------- helpers
    Public Shared Function Q(name As String) As String
        Return "`" & name.Replace("`", "``") & "`"
    End Function

    Public Shared Function Lit(s As String) As String
        Return "'" & s.Replace("\", "\\").Replace("'", "''") & "'"
    End Function

    Public Function Param(value As Object) As String
        Dim name = "@_p" & Params.Count
        If value Is Nothing Then value = DBNull.Value
        Params.Add(New MySqlParameter(name, value))
        Return name
    End Function

    Private Function VarRef(name As String) As String
        Dim uv As String = Nothing
        If UserVars.TryGetValue(name, uv) Then Return uv
        Return Param(S.GetVar(name).Value)
    End Function

    Private Shared Function Unsupported(f As TSqlFragment) As TsqlException
        Dim text = FragmentText(f)
        If text.Length > 60 Then text = text.Substring(0, 60)
        Return New TsqlException(50000, "The SQL Server stand-in does not support: " & text)
    End Function

    Public Shared Function FragmentText(f As TSqlFragment) As String
        Dim sb As New StringBuilder()
        If f.ScriptTokenStream Is Nothing OrElse f.FirstTokenIndex < 0 Then Return f.GetType().Name
        For i = f.FirstTokenIndex To f.LastTokenIndex
            sb.Append(f.ScriptTokenStream(i).Text)
        Next
        Return sb.ToString()
    End Function

    ''' <summary>Table name as MariaDB knows it: [db].[dbo].[t] → `db`.`t`.</summary>
    Public Function Tbl(n As SchemaObjectName) As String
        If n.DatabaseIdentifier IsNot Nothing AndAlso n.DatabaseIdentifier.Value <> "" Then
            Return Q(S.MariaDbName(n.DatabaseIdentifier.Value)) & "." & Q(n.BaseIdentifier.Value)
        End If
        Return Q(n.BaseIdentifier.Value)
    End Function

    Private Function TblRef(n As SchemaObjectName, aliasName As String) As TableRef
        Return New TableRef With {
            .AliasName = If(aliasName, n.BaseIdentifier.Value),
            .Db = If(n.DatabaseIdentifier IsNot Nothing, S.MariaDbName(n.DatabaseIdentifier.Value), Nothing),
            .Table = n.BaseIdentifier.Value}
    End Function

    ' ---------------------------------------------------------------- type inference
    Public Function ColumnType(c As ColumnReferenceExpression) As TType
        If c.MultiPartIdentifier Is Nothing Then Return Nothing
        Dim ids = c.MultiPartIdentifier.Identifiers
        Dim col = ids(ids.Count - 1).Value
        Dim qual = If(ids.Count >= 2, ids(ids.Count - 2).Value, Nothing)
        For i = scopes.Count - 1 To 0 Step -1
            For Each t In scopes(i)
                If t.Table Is Nothing Then Continue For
                If qual IsNot Nothing AndAlso Not qual.Equals(t.AliasName, StringComparison.OrdinalIgnoreCase) AndAlso
                   Not qual.Equals(t.Table, StringComparison.OrdinalIgnoreCase) Then Continue For
                Dim cols = S.ColumnTypes(t.Db, t.Table)
                Dim tt As TType = Nothing
                If cols IsNot Nothing AndAlso cols.TryGetValue(col, tt) Then Return tt
            Next
        Next
        Return Nothing
    End Function

    Public Function InferType(e As ScalarExpression) As TType
        If e Is Nothing Then Return Nothing
        Select Case True
            Case TypeOf e Is StringLiteral
                Dim s = DirectCast(e, StringLiteral)
                Return New TType(If(s.IsNational, "nvarchar", "varchar"), Math.Max(1, s.Value.Length))
            Case TypeOf e Is IntegerLiteral
                Dim v As Long
                ' An integer literal outside the int range is typed bigint here. SQL Server types
                ' such a literal as numeric, so 3000000000 is numeric(10,0) there.
                If Long.TryParse(DirectCast(e, IntegerLiteral).Value, v) AndAlso (v > Integer.MaxValue OrElse v < Integer.MinValue) Then Return New TType("bigint")
                Return New TType("int")
            Case TypeOf e Is NumericLiteral
                Dim txt = DirectCast(e, NumericLiteral).Value
                Dim dot = txt.IndexOf("."c)
                Dim sc = If(dot < 0, 0, txt.Length - dot - 1)
                Return New TType("numeric", 0, Math.Max(txt.Replace(".", "").TrimStart("0"c).Length, sc + 1), sc)
            Case TypeOf e Is MoneyLiteral : Return New TType("money")
            Case TypeOf e Is RealLiteral : Return New TType("float")
            Case TypeOf e Is BinaryLiteral : Return New TType("varbinary", -1)
            Case TypeOf e Is VariableReference
                Dim name = DirectCast(e, VariableReference).Name
                Dim v = S.FindVar(name)
                Return If(v IsNot Nothing, v.Type, Nothing)
            Case TypeOf e Is ColumnReferenceExpression : Return ColumnType(DirectCast(e, ColumnReferenceExpression))
            Case TypeOf e Is ParenthesisExpression : Return InferType(DirectCast(e, ParenthesisExpression).Expression)
            Case TypeOf e Is UnaryExpression : Return InferType(DirectCast(e, UnaryExpression).Expression)
            Case TypeOf e Is CastCall : Return TType.FromReference(DirectCast(e, CastCall).DataType)
            Case TypeOf e Is ConvertCall : Return TType.FromReference(DirectCast(e, ConvertCall).DataType)
            Case TypeOf e Is TryCastCall : Return TType.FromReference(DirectCast(e, TryCastCall).DataType)
            Case TypeOf e Is TryConvertCall : Return TType.FromReference(DirectCast(e, TryConvertCall).DataType)
            Case TypeOf e Is ScalarSubquery
                Dim qs = TryCast(InnermostSpec(DirectCast(e, ScalarSubquery).QueryExpression), QuerySpecification)
                If qs Is Nothing OrElse qs.SelectElements.Count = 0 Then Return Nothing
                Dim se = TryCast(qs.SelectElements(0), SelectScalarExpression)
                If se Is Nothing Then Return Nothing
                PushScope(qs.FromClause)
                Try
                    Return InferType(se.Expression)
                Finally
                    PopScope()
                End Try
            Case TypeOf e Is SearchedCaseExpression
                Dim c = DirectCast(e, SearchedCaseExpression)
                Return If(InferType(c.WhenClauses(0).ThenExpression), InferType(c.ElseExpression))
            Case TypeOf e Is SimpleCaseExpression
                Dim c = DirectCast(e, SimpleCaseExpression)
                Return If(InferType(c.WhenClauses(0).ThenExpression), InferType(c.ElseExpression))
            Case TypeOf e Is IIfCall : Return InferType(DirectCast(e, IIfCall).ThenExpression)
            Case TypeOf e Is CoalesceExpression
                For Each x In DirectCast(e, CoalesceExpression).Expressions
                    Dim t = InferType(x)
                    If t IsNot Nothing Then Return t
                Next
                Return Nothing
            Case TypeOf e Is NullIfExpression : Return InferType(DirectCast(e, NullIfExpression).FirstExpression)
            ' LEFT and RIGHT are typed nvarchar(4000) whatever their argument; SQL Server returns
            ' varchar for a non-Unicode argument.
            Case TypeOf e Is LeftFunctionCall, TypeOf e Is RightFunctionCall
                Return New TType("nvarchar", 4000)
            ' Every parameterless call is typed datetime here, USER and SYSTEM_USER included,
            ' although SQL Server returns a name for those.
            Case TypeOf e Is ParameterlessCall : Return New TType("datetime")
            Case TypeOf e Is GlobalVariableExpression
                Select Case DirectCast(e, GlobalVariableExpression).Name.ToLowerInvariant()
                    Case "@@version", "@@servername", "@@servicename", "@@language" : Return New TType("nvarchar", 128)
                    Case "@@identity" : Return New TType("numeric", 0, 38, 0)
                    Case Else : Return New TType("int")
                End Select
            Case TypeOf e Is BinaryExpression
                Dim b = DirectCast(e, BinaryExpression)
                Dim a = InferType(b.FirstExpression)
                Dim c = InferType(b.SecondExpression)
                If b.BinaryExpressionType = BinaryExpressionType.Add AndAlso IsStringy(a, c) Then
                    Dim la = If(a IsNot Nothing AndAlso a.IsString, a.Length, 0)
                    Dim lc = If(c IsNot Nothing AndAlso c.IsString, c.Length, 0)
                    Dim national = (a IsNot Nothing AndAlso a.Name <> "varchar" AndAlso a.Name <> "char") OrElse (c IsNot Nothing AndAlso c.Name <> "varchar" AndAlso c.Name <> "char")
                    Return New TType(If(national, "nvarchar", "varchar"), If(la = -1 OrElse lc = -1 OrElse la + lc > If(national, 4000, 8000), -1, Math.Max(1, la + lc)))
                End If
                Return Arith(a, c, b.BinaryExpressionType)
            Case TypeOf e Is FunctionCall
                Return FunctionType(DirectCast(e, FunctionCall))
        End Select
        Return Nothing
    End Function

    Private Shared Function InnermostSpec(q As QueryExpression) As QueryExpression
        While TypeOf q Is QueryParenthesisExpression
            q = DirectCast(q, QueryParenthesisExpression).QueryExpression
        End While
        If TypeOf q Is BinaryQueryExpression Then Return InnermostSpec(DirectCast(q, BinaryQueryExpression).FirstQueryExpression)
        Return q
    End Function

    Private Shared Function IsStringy(a As TType, b As TType) As Boolean
        Dim sa = a IsNot Nothing AndAlso a.IsString
        Dim sb = b IsNot Nothing AndAlso b.IsString
        If sa AndAlso sb Then Return True
        ' a string with an operand of unknown type: T-SQL would concatenate when that operand is a string too
        If (sa AndAlso b Is Nothing) OrElse (sb AndAlso a Is Nothing) Then Return True
        Return False
    End Function

    Private Shared Function Arith(a As TType, b As TType, op As BinaryExpressionType) As TType
        If a Is Nothing Then Return b
        If b Is Nothing Then Return a
        If a.IsDateLike Then Return a
        If b.IsDateLike Then Return b
        If a.Name = "float" OrElse b.Name = "float" OrElse a.Name = "real" OrElse b.Name = "real" Then Return New TType("float")
        If a.IsExact OrElse b.IsExact Then
            Dim s1 = If(a.IsExact, a.Scale, 0), s2 = If(b.IsExact, b.Scale, 0)
            Dim p1 = If(a.IsExact, a.Precision, 10), p2 = If(b.IsExact, b.Precision, 10)
            Dim sc As Integer, pr As Integer
            Select Case op
                Case BinaryExpressionType.Multiply : sc = s1 + s2 : pr = p1 + p2 + 1
                Case BinaryExpressionType.Divide : sc = Math.Max(6, s1 + p2 + 1) : pr = p1 - s1 + s2 + sc
                Case Else : sc = Math.Max(s1, s2) : pr = Math.Max(p1 - s1, p2 - s2) + sc + 1
            End Select
            If pr > 38 Then sc = Math.Max(Math.Min(sc, 6), sc - (pr - 38)) : pr = 38
            Return New TType("decimal", 0, pr, Math.Min(sc, pr))
        End If
        If a.Name = "bigint" OrElse b.Name = "bigint" Then Return New TType("bigint")
        If a.IsInteger AndAlso b.IsInteger Then Return New TType("int")
        Return a
    End Function

    Private Function FunctionType(f As FunctionCall) As TType
        Dim name = f.FunctionName.Value.ToLowerInvariant()
        Dim arg0 = If(f.Parameters.Count > 0, InferType(f.Parameters(0)), Nothing)
        Select Case name
            Case "count", "len", "charindex", "datediff", "datepart", "year", "month", "day", "db_id", "object_id", "patindex", "datalength", "row_number", "rank", "dense_rank", "sign", "ascii", "unicode"
                Return New TType("int")
            Case "count_big" : Return New TType("bigint")
            Case "sum"
                If arg0 Is Nothing Then Return Nothing
                If arg0.IsExact Then Return New TType(If(arg0.Name = "money", "money", "decimal"), 0, 38, arg0.Scale)
                If arg0.Name = "bigint" Then Return New TType("bigint")
                If arg0.IsInteger Then Return New TType("int")
                Return arg0
            Case "avg"
                If arg0 Is Nothing Then Return Nothing
                If arg0.IsExact Then Return New TType("decimal", 0, 38, Math.Max(6, arg0.Scale))
                If arg0.IsInteger Then Return New TType("int")
                Return arg0
            Case "max", "min", "abs", "round", "floor", "ceiling", "isnull", "upper", "lower", "ltrim", "rtrim", "trim", "replace", "substring", "reverse", "stuff", "replicate", "dateadd"
                If name = "dateadd" Then Return If(f.Parameters.Count > 2, InferType(f.Parameters(2)), New TType("datetime"))
                If name = "isnull" AndAlso arg0 Is Nothing AndAlso f.Parameters.Count > 1 Then Return InferType(f.Parameters(1))
                Return arg0
            ' SYSDATETIME is typed datetime here; in SQL Server it returns datetime2(7).
            Case "getdate", "sysdatetime", "getutcdate", "current_timestamp" : Return New TType("datetime")
            Case "db_name", "object_name", "suser_sname", "user_name", "host_name", "app_name", "datename", "str", "format", "concat", "space", "char", "nchar"
                Return New TType("nvarchar", If(name = "concat", -1, 128))
            Case "newid" : Return New TType("uniqueidentifier")
            Case "scope_identity", "ident_current" : Return New TType("numeric", 0, 38, 0)
        End Select
        Return Nothing
    End Function

    ' ---------------------------------------------------------------- scopes
    Private Sub PushScope(from As FromClause)
        Dim l As New List(Of TableRef)
        If from IsNot Nothing Then
            For Each tr In from.TableReferences
                CollectTables(tr, l)
            Next
        End If
        scopes.Add(l)
    End Sub

    Public Sub PushTables(l As List(Of TableRef))
        scopes.Add(l)
    End Sub

    Public Sub PopScope()
        scopes.RemoveAt(scopes.Count - 1)
    End Sub

    Private Sub CollectTables(tr As TableReference, l As List(Of TableRef))
        Select Case True
            Case TypeOf tr Is NamedTableReference
                Dim n = DirectCast(tr, NamedTableReference)
                If SystemView(n.SchemaObject) Is Nothing Then
                    l.Add(TblRef(n.SchemaObject, If(n.Alias IsNot Nothing, n.Alias.Value, Nothing)))
                Else
                    l.Add(New TableRef With {.AliasName = If(n.Alias IsNot Nothing, n.Alias.Value, n.SchemaObject.BaseIdentifier.Value), .Db = "standin_meta", .Table = "sys_" & n.SchemaObject.BaseIdentifier.Value.ToLowerInvariant()})
                End If
            Case TypeOf tr Is JoinTableReference
                Dim j = DirectCast(tr, JoinTableReference)
                CollectTables(j.FirstTableReference, l)
                CollectTables(j.SecondTableReference, l)
            Case TypeOf tr Is JoinParenthesisTableReference
                CollectTables(DirectCast(tr, JoinParenthesisTableReference).Join, l)
            Case TypeOf tr Is TableReferenceWithAlias
                Dim a = DirectCast(tr, TableReferenceWithAlias)
                l.Add(New TableRef With {.AliasName = If(a.Alias IsNot Nothing, a.Alias.Value, ""), .Table = Nothing})
        End Select
    End Sub

    ' ---------------------------------------------------------------- expressions
    Public Function Expr(e As ScalarExpression) As String
        Select Case True
            Case e Is Nothing : Return "NULL"
            Case TypeOf e Is NullLiteral : Return "NULL"
            Case TypeOf e Is StringLiteral : Return Lit(DirectCast(e, StringLiteral).Value)
            Case TypeOf e Is IntegerLiteral, TypeOf e Is NumericLiteral, TypeOf e Is RealLiteral
                Return DirectCast(e, Literal).Value
            Case TypeOf e Is MoneyLiteral : Return DirectCast(e, Literal).Value.TrimStart("$"c)
            Case TypeOf e Is BinaryLiteral
                Dim v = DirectCast(e, BinaryLiteral).Value
                Return If(v.Length > 2, "X'" & v.Substring(2) & "'", "X''")
            Case TypeOf e Is DefaultLiteral : Return "DEFAULT"
            Case TypeOf e Is VariableReference : Return VarRef(DirectCast(e, VariableReference).Name)
            Case TypeOf e Is GlobalVariableExpression : Return GlobalVar(DirectCast(e, GlobalVariableExpression).Name)
            Case TypeOf e Is ColumnReferenceExpression : Return Column(DirectCast(e, ColumnReferenceExpression))
            Case TypeOf e Is ParenthesisExpression : Return "(" & Expr(DirectCast(e, ParenthesisExpression).Expression) & ")"
            Case TypeOf e Is UnaryExpression
                Dim u = DirectCast(e, UnaryExpression)
                Dim op = If(u.UnaryExpressionType = UnaryExpressionType.Negative, "-", If(u.UnaryExpressionType = UnaryExpressionType.BitwiseNot, "~", "+"))
                Return op & Expr(u.Expression)
            Case TypeOf e Is BinaryExpression : Return Binary(DirectCast(e, BinaryExpression))
            Case TypeOf e Is FunctionCall : Return Func(DirectCast(e, FunctionCall))
            Case TypeOf e Is LeftFunctionCall
                Dim f = DirectCast(e, LeftFunctionCall)
                Return "LEFT(" & String.Join(", ", f.Parameters.Select(Function(x) Expr(x))) & ")"
            Case TypeOf e Is RightFunctionCall
                Dim f = DirectCast(e, RightFunctionCall)
                Return "RIGHT(" & String.Join(", ", f.Parameters.Select(Function(x) Expr(x))) & ")"
            Case TypeOf e Is CastCall
                Dim c = DirectCast(e, CastCall)
                Return CastTo(Expr(c.Parameter), TType.FromReference(c.DataType), InferType(c.Parameter), Nothing)
            Case TypeOf e Is TryCastCall
                Dim c = DirectCast(e, TryCastCall)
                Return CastTo(Expr(c.Parameter), TType.FromReference(c.DataType), InferType(c.Parameter), Nothing)
            Case TypeOf e Is ConvertCall
                Dim c = DirectCast(e, ConvertCall)
                Return CastTo(Expr(c.Parameter), TType.FromReference(c.DataType), InferType(c.Parameter), c.Style)
            Case TypeOf e Is TryConvertCall
                Dim c = DirectCast(e, TryConvertCall)
                Return CastTo(Expr(c.Parameter), TType.FromReference(c.DataType), InferType(c.Parameter), c.Style)
            Case TypeOf e Is ScalarSubquery
                Return "(" & Query(DirectCast(e, ScalarSubquery).QueryExpression) & ")"
            Case TypeOf e Is SearchedCaseExpression
                Dim c = DirectCast(e, SearchedCaseExpression)
                Dim sb As New StringBuilder("CASE")
                For Each w In c.WhenClauses
                    sb.Append(" WHEN ").Append(Bool(w.WhenExpression)).Append(" THEN ").Append(Expr(w.ThenExpression))
                Next
                If c.ElseExpression IsNot Nothing Then sb.Append(" ELSE ").Append(Expr(c.ElseExpression))
                Return sb.Append(" END").ToString()
            Case TypeOf e Is SimpleCaseExpression
                Dim c = DirectCast(e, SimpleCaseExpression)
                Dim sb = New StringBuilder("CASE ").Append(Expr(c.InputExpression))
                For Each w In c.WhenClauses
                    sb.Append(" WHEN ").Append(Expr(w.WhenExpression)).Append(" THEN ").Append(Expr(w.ThenExpression))
                Next
                If c.ElseExpression IsNot Nothing Then sb.Append(" ELSE ").Append(Expr(c.ElseExpression))
                Return sb.Append(" END").ToString()
            Case TypeOf e Is CoalesceExpression
                Return "COALESCE(" & String.Join(", ", DirectCast(e, CoalesceExpression).Expressions.Select(Function(x) Expr(x))) & ")"
            Case TypeOf e Is NullIfExpression
                Dim n = DirectCast(e, NullIfExpression)
                Return "NULLIF(" & Expr(n.FirstExpression) & ", " & Expr(n.SecondExpression) & ")"
            Case TypeOf e Is IIfCall
                Dim c = DirectCast(e, IIfCall)
                Return "IF(" & Bool(c.Predicate) & ", " & Expr(c.ThenExpression) & ", " & Expr(c.ElseExpression) & ")"
            Case TypeOf e Is ParameterlessCall
                Select Case DirectCast(e, ParameterlessCall).ParameterlessCallType
                    Case ParameterlessCallType.CurrentTimestamp : Return "NOW(3)"
                    ' Every parameterless call other than CURRENT_TIMESTAMP gives the fixed name
                    ' dbo here, SYSTEM_USER included. SQL Server returns the login name for
                    ' SYSTEM_USER.
                    Case Else : Return Lit("dbo")
                End Select
        End Select
        Throw Unsupported(e)
    End Function

    Private Function GlobalVar(name As String) As String
        Select Case name.ToLowerInvariant()
            Case "@@rowcount" : Return Param(CInt(S.LastRowCount))
            ' LAST_INSERT_ID() gives 0 when the connection has generated no id yet, and the first
            ' generated id after a multi-row INSERT. SQL Server's @@IDENTITY gives NULL and the
            ' last id in those cases.
            Case "@@identity" : Return "LAST_INSERT_ID()"
            Case "@@version" : Return Param("Microsoft SQL Server stand-in (MariaDB " & S.ServerVersion & ")")
            Case "@@servername" : Return Param(Environment.MachineName)
            Case "@@servicename" : Return Param("SQLEXPRESS")
            Case "@@error" : Return Param(S.LastError)
            ' @@TRANCOUNT is always 0 here, whatever transactions are open; SQL Server returns the
            ' number of open transactions on the connection.
            Case "@@trancount" : Return Param(0)
            Case "@@spid" : Return "CONNECTION_ID()"
            ' @@LANGUAGE is a fixed value here, while SQL Server reports the session's current
            ' language.
            Case "@@language" : Return Param("us_english")
        End Select
        Throw New TsqlException(50000, "The SQL Server stand-in does not support " & name & ".")
    End Function

    Private Function Column(c As ColumnReferenceExpression) As String
        Select Case c.ColumnType
            Case Microsoft.SqlServer.TransactSql.ScriptDom.ColumnType.Wildcard
                If c.MultiPartIdentifier IsNot Nothing AndAlso c.MultiPartIdentifier.Count > 0 Then Return Q(c.MultiPartIdentifier.Identifiers.Last().Value) & ".*"
                Return "*"
        End Select
        If c.MultiPartIdentifier Is Nothing Then Throw Unsupported(c)
        Dim ids = c.MultiPartIdentifier.Identifiers
        ' db.schema.table.column → table.column; schema.table.column → table.column
        If ids.Count >= 2 Then Return Q(ids(ids.Count - 2).Value) & "." & Q(ids(ids.Count - 1).Value)
        Return Q(ids(0).Value)
    End Function

    Private Function Binary(b As BinaryExpression) As String
        Dim l = Expr(b.FirstExpression)
        Dim r = Expr(b.SecondExpression)
        Select Case b.BinaryExpressionType
            Case BinaryExpressionType.Add
                If IsStringy(InferType(b.FirstExpression), InferType(b.SecondExpression)) Then Return "CONCAT(" & l & ", " & r & ")"
                Return l & " + " & r
            Case BinaryExpressionType.Subtract : Return l & " - " & r
            Case BinaryExpressionType.Multiply : Return l & " * " & r
            Case BinaryExpressionType.Divide
                Dim a = InferType(b.FirstExpression), c = InferType(b.SecondExpression)
                If a IsNot Nothing AndAlso c IsNot Nothing AndAlso a.IsInteger AndAlso c.IsInteger Then Return l & " DIV " & r
                Return l & " / " & r
            Case BinaryExpressionType.Modulo : Return l & " % " & r
            Case BinaryExpressionType.BitwiseAnd : Return l & " & " & r
            Case BinaryExpressionType.BitwiseOr : Return l & " | " & r
            Case BinaryExpressionType.BitwiseXor : Return l & " ^ " & r
        End Select
        Throw Unsupported(b)
    End Function

    Private Shared Function DatePart(e As ScalarExpression) As String
        Dim p = Translator.FragmentText(e).Trim().Trim("'"c).ToLowerInvariant()
        Select Case p
            Case "yy", "yyyy", "year" : Return "YEAR"
            Case "qq", "q", "quarter" : Return "QUARTER"
            Case "mm", "m", "month" : Return "MONTH"
            Case "dy", "y", "dayofyear", "dd", "d", "day", "dw", "w", "weekday" : Return "DAY"
            Case "wk", "ww", "week" : Return "WEEK"
            Case "hh", "hour" : Return "HOUR"
            Case "mi", "n", "minute" : Return "MINUTE"
            Case "ss", "s", "second" : Return "SECOND"
            Case "ms", "millisecond" : Return "MILLISECOND"
            Case "mcs", "microsecond" : Return "MICROSECOND"
        End Select
        Throw New TsqlException(155, "'" & p & "' is not a recognized datepart option.")
    End Function

    Private Function Func(f As FunctionCall) As String
        If f.CallTarget IsNot Nothing Then Throw Unsupported(f)
        Dim name = f.FunctionName.Value.ToLowerInvariant()
        Dim ps = f.Parameters
        Dim args = Function() String.Join(", ", ps.Select(Function(x) Expr(x)))
        Dim distinct = If(f.UniqueRowFilter = UniqueRowFilter.Distinct, "DISTINCT ", "")
        Dim result As String
        Select Case name
            Case "isnull" : result = "IFNULL(" & args() & ")"
            Case "len" : result = "CHAR_LENGTH(TRIM(TRAILING ' ' FROM " & Expr(ps(0)) & "))"
            Case "datalength"
                Dim t = InferType(ps(0))
                result = If(t IsNot Nothing AndAlso (t.Name = "nvarchar" OrElse t.Name = "nchar" OrElse t.Name = "ntext"), "CHAR_LENGTH(" & Expr(ps(0)) & ") * 2", "OCTET_LENGTH(" & Expr(ps(0)) & ")")
            ' NOW(3) keeps only milliseconds, so SYSDATETIME loses the 100 ns precision that SQL
            ' Server gives it as datetime2(7).
            Case "getdate", "sysdatetime", "current_timestamp" : result = "NOW(3)"
            Case "getutcdate", "sysutcdatetime" : result = "UTC_TIMESTAMP(3)"
            Case "dateadd"
                Dim part = DatePart(ps(0))
                If part = "MILLISECOND" Then
                    result = "DATE_ADD(" & Expr(ps(2)) & ", INTERVAL (" & Expr(ps(1)) & ") * 1000 MICROSECOND)"
                Else
                    result = "DATE_ADD(" & Expr(ps(2)) & ", INTERVAL " & Expr(ps(1)) & " " & part & ")"
                End If
                Dim t = InferType(ps(2))
                If t IsNot Nothing AndAlso t.Name = "date" AndAlso (part = "YEAR" OrElse part = "MONTH" OrElse part = "DAY" OrElse part = "WEEK" OrElse part = "QUARTER") Then
                    result = "CAST(" & result & " AS DATE)"
                End If
            Case "datediff"
                Dim part = DatePart(ps(0))
                Dim a = Expr(ps(1)), b = Expr(ps(2))
                Select Case part
                    Case "DAY" : result = "DATEDIFF(" & b & ", " & a & ")"
                    Case "MONTH" : result = "((YEAR(" & b & ") * 12 + MONTH(" & b & ")) - (YEAR(" & a & ") * 12 + MONTH(" & a & ")))"
                    Case "YEAR" : result = "(YEAR(" & b & ") - YEAR(" & a & "))"
                    Case "QUARTER" : result = "((YEAR(" & b & ") * 4 + QUARTER(" & b & ")) - (YEAR(" & a & ") * 4 + QUARTER(" & a & ")))"
                    Case "MILLISECOND" : result = "(TIMESTAMPDIFF(MICROSECOND, " & a & ", " & b & ") DIV 1000)"
                    ' TIMESTAMPDIFF counts whole units elapsed, while SQL Server's DATEDIFF counts
                    ' the unit boundaries crossed. From 10:59 to 11:00, SQL Server gives 1 hour
                    ' and this gives 0; WEEK differs the same way. The DAY, MONTH, YEAR and
                    ' QUARTER cases above count boundaries as SQL Server does.
                    Case Else : result = "TIMESTAMPDIFF(" & part & ", " & a & ", " & b & ")"
                End Select
            Case "datepart"
                Dim part = DatePart(ps(0))
                Dim p0 = Translator.FragmentText(ps(0)).Trim().ToLowerInvariant()
                If p0 = "dw" OrElse p0 = "weekday" OrElse p0 = "w" Then
                    result = "DAYOFWEEK(" & Expr(ps(1)) & ")"
                ElseIf p0 = "dy" OrElse p0 = "y" OrElse p0 = "dayofyear" Then
                    result = "DAYOFYEAR(" & Expr(ps(1)) & ")"
                Else
                    result = "EXTRACT(" & part & " FROM " & Expr(ps(1)) & ")"
                End If
            ' The optional second argument of EOMONTH, the months to add, is ignored here. SQL
            ' Server adds those months before taking the month's last day.
            Case "eomonth" : result = "LAST_DAY(" & Expr(ps(0)) & ")"
            Case "charindex"
                result = "LOCATE(" & args() & ")"
            Case "ceiling" : result = "CEILING(" & args() & ")"
            Case "replicate" : result = "REPEAT(" & args() & ")"
            Case "newid" : result = "UUID()"
            Case "count_big" : result = "COUNT(" & distinct & If(ps.Count = 0, "*", args()) & ")"
            Case "count"
                result = "COUNT(" & distinct & If(ps.Count = 0, "*", args()) & ")"
            Case "sum", "avg", "max", "min"
                result = name.ToUpperInvariant() & "(" & distinct & args() & ")"
                Dim t = InferType(ps(0))
                If name = "avg" AndAlso t IsNot Nothing AndAlso t.IsInteger Then result = "TRUNCATE(" & result & ", 0)"
            Case "scope_identity" : result = "LAST_INSERT_ID()"
            Case "db_name"
                If ps.Count = 0 Then
                    result = Param(S.Database)
                Else
                    result = "(SELECT `name` FROM `standin_meta`.`sys_databases` WHERE `database_id` = " & Expr(ps(0)) & ")"
                End If
            Case "db_id"
                If ps.Count = 0 Then
                    result = "(SELECT `database_id` FROM `standin_meta`.`sys_databases` WHERE `name` = " & Param(S.Database) & ")"
                Else
                    result = "(SELECT `database_id` FROM `standin_meta`.`sys_databases` WHERE `name` = " & Expr(ps(0)) & ")"
                End If
            Case "object_id"
                ' an id for a table of the current (or named) database, NULL when there is none
                result = "(SELECT CRC32(CONCAT(`TABLE_SCHEMA`, '.', `TABLE_NAME`)) & 2147483647 FROM `information_schema`.`TABLES` WHERE `TABLE_SCHEMA` = IFNULL(NULLIF(SUBSTRING_INDEX(SUBSTRING_INDEX(" & Expr(ps(0)) & ", '.', -3), '.', IF(CHAR_LENGTH(" & Expr(ps(0)) & ") - CHAR_LENGTH(REPLACE(" & Expr(ps(0)) & ", '.', '')) >= 2, 1, 0)), ''), DATABASE()) AND `TABLE_NAME` = REPLACE(REPLACE(SUBSTRING_INDEX(" & Expr(ps(0)) & ", '.', -1), '[', ''), ']', ''))"
            Case "serverproperty"
                Dim prop = If(TypeOf ps(0) Is StringLiteral, DirectCast(ps(0), StringLiteral).Value.ToLowerInvariant(), "")
                Select Case prop
                    Case "productversion" : result = Lit("15.0.2000.5")
                    Case "productlevel" : result = Lit("RTM")
                    Case "edition" : result = Lit("Express Edition (64-bit)")
                    Case "engineedition" : result = "4"
                    Case "instancename" : result = Lit("SQLEXPRESS")
                    Case "servername", "machinename" : result = Param(Environment.MachineName & If(prop = "servername", "\SQLEXPRESS", ""))
                    Case "collation" : result = Lit("SQL_Latin1_General_CP1_CI_AS")
                    Case "isintegratedsecurityonly", "isclustered", "isfulltextinstalled" : result = "0"
                    Case Else : result = "NULL"
                End Select
            ' Every one of these gives the fixed login sa here. SQL Server returns the connected
            ' login, or the database user for USER_NAME and CURRENT_USER.
            Case "suser_sname", "system_user", "user_name", "current_user", "suser_name" : result = Lit("sa")
            Case "host_name" : result = Param(Environment.MachineName)
            Case "str"
                ' LPAD cuts a number longer than the length down to its leftmost characters. SQL
                ' Server's STR returns asterisks instead, so STR(12345, 3) gives *** there and 123
                ' here.
                result = "LPAD(ROUND(" & Expr(ps(0)) & ", " & If(ps.Count > 2, Expr(ps(2)), "0") & "), " & If(ps.Count > 1, Expr(ps(1)), "10") & ", ' ')"
            Case "square" : result = "POW(" & Expr(ps(0)) & ", 2)"
            Case "log" : result = If(ps.Count = 1, "LN(" & args() & ")", "LOG(" & Expr(ps(1)) & ", " & Expr(ps(0)) & ")")
            Case "atn2" : result = "ATAN2(" & args() & ")"
            ' The pattern accepts only plain decimal numbers with an optional exponent. SQL
            ' Server's ISNUMERIC also returns 1 for strings such as $ or 1,000 that convert to
            ' money.
            Case "isnumeric" : result = "(" & Expr(ps(0)) & " REGEXP '^[ ]*[-+]?[0-9]*\\.?[0-9]+([eE][-+]?[0-9]+)?[ ]*$')"
            Case "nchar" : result = "CHAR(" & args() & " USING utf8mb4)"
            Case "unicode" : result = "ORD(" & args() & ")"
            Case Else
                result = name.ToUpperInvariant() & "(" & distinct & args() & ")"
        End Select
        If f.OverClause IsNot Nothing Then result &= " " & Over(f.OverClause)
        Return result
    End Function

    Private Function Over(o As OverClause) As String
        Dim sb As New StringBuilder("OVER (")
        If o.Partitions IsNot Nothing AndAlso o.Partitions.Count > 0 Then
            sb.Append("PARTITION BY ").Append(String.Join(", ", o.Partitions.Select(Function(x) Expr(x))))
        End If
        If o.OrderByClause IsNot Nothing Then sb.Append(" ").Append(OrderBy(o.OrderByClause))
        Return sb.Append(")").ToString()
    End Function

    Private Function CastTo(inner As String, target As TType, source As TType, style As ScalarExpression) As String
        ' A string is compared numerically with 0 here, so 'true' casts to 0. SQL Server converts
        ' the strings TRUE and FALSE to 1 and 0.
        If target.Name = "bit" Then Return "IF((" & inner & ") IS NULL, NULL, (" & inner & ") <> 0)"
        If target.IsString AndAlso style IsNot Nothing AndAlso source IsNot Nothing AndAlso source.IsDateLike Then
            Dim fmt As String = Nothing
            Select Case FragmentText(style).Trim()
                Case "1" : fmt = "%m/%d/%y"
                Case "101" : fmt = "%m/%d/%Y"
                Case "3" : fmt = "%d/%m/%y"
                Case "103" : fmt = "%d/%m/%Y"
                Case "104" : fmt = "%d.%m.%Y"
                Case "105" : fmt = "%d-%m-%Y"
                Case "106" : fmt = "%d %b %Y"
                Case "108", "8", "24" : fmt = "%H:%i:%s"
                Case "110" : fmt = "%m-%d-%Y"
                Case "111" : fmt = "%Y/%m/%d"
                Case "112" : fmt = "%Y%m%d"
                Case "120", "20" : fmt = "%Y-%m-%d %H:%i:%s"
                Case "121", "21", "126" : fmt = If(source.Name = "date", "%Y-%m-%d", "%Y-%m-%d" & If(FragmentText(style).Trim() = "126", "T", " ") & "%H:%i:%s.%f")
                Case "23" : fmt = "%Y-%m-%d"
            End Select
            If fmt IsNot Nothing Then
                Dim r = "DATE_FORMAT(" & inner & ", " & Lit(fmt) & ")"
                If fmt.EndsWith(".%f") Then r = "LEFT(" & r & ", CHAR_LENGTH(" & r & ") - 3)"
                Return r
            End If
        End If
        If target.IsInteger AndAlso source IsNot Nothing AndAlso (source.IsExact OrElse source.Name = "float" OrElse source.Name = "real") Then
            inner = "TRUNCATE(" & inner & ", 0)"
        End If
        Dim ct = target.MariaCastType()
        If ct Is Nothing Then Return inner
        If ct = "CHAR" OrElse ct.StartsWith("CHAR(") Then Return "CAST(" & inner & " AS " & ct & " CHARACTER SET utf8mb4)"
        Return "CAST(" & inner & " AS " & ct & ")"
    End Function

    ' ---------------------------------------------------------------- predicates
    Public Function Bool(b As BooleanExpression) As String
        Select Case True
            Case TypeOf b Is BooleanComparisonExpression
                Dim c = DirectCast(b, BooleanComparisonExpression)
                Dim op As String
                Select Case c.ComparisonType
                    Case BooleanComparisonType.Equals : op = "="
                    Case BooleanComparisonType.GreaterThan : op = ">"
                    Case BooleanComparisonType.LessThan : op = "<"
                    Case BooleanComparisonType.GreaterThanOrEqualTo, BooleanComparisonType.NotLessThan : op = ">="
                    Case BooleanComparisonType.LessThanOrEqualTo, BooleanComparisonType.NotGreaterThan : op = "<="
                    Case BooleanComparisonType.NotEqualToBrackets, BooleanComparisonType.NotEqualToExclamation : op = "<>"
                    Case Else : Throw Unsupported(b)
                End Select
                Return Expr(c.FirstExpression) & " " & op & " " & Expr(c.SecondExpression)
            Case TypeOf b Is BooleanBinaryExpression
                Dim c = DirectCast(b, BooleanBinaryExpression)
                Return Bool(c.FirstExpression) & If(c.BinaryExpressionType = BooleanBinaryExpressionType.And, " AND ", " OR ") & Bool(c.SecondExpression)
            Case TypeOf b Is BooleanParenthesisExpression
                Return "(" & Bool(DirectCast(b, BooleanParenthesisExpression).Expression) & ")"
            Case TypeOf b Is BooleanNotExpression
                Return "NOT (" & Bool(DirectCast(b, BooleanNotExpression).Expression) & ")"
            Case TypeOf b Is BooleanIsNullExpression
                Dim c = DirectCast(b, BooleanIsNullExpression)
                Return Expr(c.Expression) & If(c.IsNot, " IS NOT NULL", " IS NULL")
            Case TypeOf b Is LikePredicate
                Dim c = DirectCast(b, LikePredicate)
                Dim patLit = TryCast(c.SecondExpression, StringLiteral)
                If c.EscapeExpression Is Nothing AndAlso patLit IsNot Nothing AndAlso patLit.Value.Contains("[") Then
                    ' T-SQL character classes ([a-c], [^x], [_]): as a regular expression over the whole value
                    Return If(c.NotDefined, "NOT (", "(") & Expr(c.FirstExpression) & " REGEXP " & Lit(LikeToRegex(patLit.Value)) & ")"
                End If
                ' T-SQL has no escape character unless ESCAPE is given; MariaDB's default is \.
                Dim esc = If(c.EscapeExpression IsNot Nothing, Expr(c.EscapeExpression), "'|'")
                Dim pat = Expr(c.SecondExpression)
                If c.EscapeExpression Is Nothing Then pat = "REPLACE(" & pat & ", '|', '||')"
                Return Expr(c.FirstExpression) & If(c.NotDefined, " NOT LIKE ", " LIKE ") & pat & " ESCAPE " & esc
            Case TypeOf b Is InPredicate
                Dim c = DirectCast(b, InPredicate)
                Dim rhs = If(c.Subquery IsNot Nothing, Query(c.Subquery.QueryExpression), String.Join(", ", c.Values.Select(Function(x) Expr(x))))
                Return Expr(c.Expression) & If(c.NotDefined, " NOT IN (", " IN (") & rhs & ")"
            Case TypeOf b Is ExistsPredicate
                Return "EXISTS (" & Query(DirectCast(b, ExistsPredicate).Subquery.QueryExpression) & ")"
            Case TypeOf b Is BooleanTernaryExpression
                Dim c = DirectCast(b, BooleanTernaryExpression)
                Return Expr(c.FirstExpression) & If(c.TernaryExpressionType = BooleanTernaryExpressionType.NotBetween, " NOT BETWEEN ", " BETWEEN ") &
                    Expr(c.SecondExpression) & " AND " & Expr(c.ThirdExpression)
            Case TypeOf b Is SubqueryComparisonPredicate
                Dim c = DirectCast(b, SubqueryComparisonPredicate)
                Dim op = "="
                Select Case c.ComparisonType
                    Case BooleanComparisonType.GreaterThan : op = ">"
                    Case BooleanComparisonType.LessThan : op = "<"
                    Case BooleanComparisonType.GreaterThanOrEqualTo : op = ">="
                    Case BooleanComparisonType.LessThanOrEqualTo : op = "<="
                    Case BooleanComparisonType.NotEqualToBrackets, BooleanComparisonType.NotEqualToExclamation : op = "<>"
                End Select
                Dim quant = If(c.SubqueryComparisonPredicateType = SubqueryComparisonPredicateType.All, "ALL", "ANY")
                Return Expr(c.Expression) & " " & op & " " & quant & " (" & Query(c.Subquery.QueryExpression) & ")"
        End Select
        Throw Unsupported(b)
    End Function

    Private Shared Function LikeToRegex(p As String) As String
        Dim sb As New StringBuilder("^")
        Dim i = 0
        While i < p.Length
            Dim ch = p(i)
            Select Case ch
                Case "%"c : sb.Append(".*")
                Case "_"c : sb.Append(".")
                Case "["c
                    Dim j = p.IndexOf("]"c, i + 2)
                    If j < 0 Then
                        sb.Append("\[")
                    Else
                        Dim inner = p.Substring(i + 1, j - i - 1)
                        If inner.StartsWith("^") Then
                            sb.Append("[^").Append(inner.Substring(1).Replace("\", "\\").Replace("]", "\]")).Append("]")
                        Else
                            sb.Append("[").Append(inner.Replace("\", "\\").Replace("]", "\]")).Append("]")
                        End If
                        i = j
                    End If
                Case Else
                    If ".*+?()[]{}|^$\".IndexOf(ch) >= 0 Then sb.Append("\")
                    sb.Append(ch)
            End Select
            i += 1
        End While
        Return sb.Append(" *$").ToString()
    End Function

    ' ---------------------------------------------------------------- queries
    Public Function Query(q As QueryExpression, Optional top As Boolean = False) As String
        depth += 1
        Try
            Select Case True
                Case TypeOf q Is QuerySpecification
                    Return Spec(DirectCast(q, QuerySpecification), top)
                Case TypeOf q Is QueryParenthesisExpression
                    Return "(" & Query(DirectCast(q, QueryParenthesisExpression).QueryExpression, top) & ")" & Tail(q)
                Case TypeOf q Is BinaryQueryExpression
                    Dim b = DirectCast(q, BinaryQueryExpression)
                    Dim op As String
                    Select Case b.BinaryQueryExpressionType
                        Case BinaryQueryExpressionType.Union : op = "UNION"
                        Case BinaryQueryExpressionType.Except : op = "EXCEPT"
                        Case Else : op = "INTERSECT"
                    End Select
                    If b.All Then op &= " ALL"
                    Return "(" & Query(b.FirstQueryExpression, top) & ") " & op & " (" & Query(b.SecondQueryExpression) & ")" & Tail(q)
            End Select
            Throw Unsupported(q)
        Finally
            depth -= 1
        End Try
    End Function

    Private Function Tail(q As QueryExpression) As String
        Dim sb As New StringBuilder()
        If q.OrderByClause IsNot Nothing Then sb.Append(" ").Append(OrderBy(q.OrderByClause))
        If q.OffsetClause IsNot Nothing Then
            sb.Append(" LIMIT ").Append(If(q.OffsetClause.FetchExpression IsNot Nothing, Expr(q.OffsetClause.FetchExpression), "18446744073709551615"))
            sb.Append(" OFFSET ").Append(Expr(q.OffsetClause.OffsetExpression))
        End If
        Return sb.ToString()
    End Function

    Private Function OrderBy(o As OrderByClause) As String
        Return "ORDER BY " & String.Join(", ", o.OrderByElements.Select(Function(x) Expr(x.Expression) & If(x.SortOrder = SortOrder.Descending, " DESC", "")))
    End Function

    Private Function Spec(qs As QuerySpecification, top As Boolean) As String
        PushScope(qs.FromClause)
        Try
            Dim sb As New StringBuilder("SELECT ")
            If qs.UniqueRowFilter = UniqueRowFilter.Distinct Then sb.Append("DISTINCT ")
            Dim cols As New List(Of ColInfo)
            Dim hasStar = False
            Dim first = True
            For Each el In qs.SelectElements
                If Not first Then sb.Append(", ")
                first = False
                Select Case True
                    Case TypeOf el Is SelectStarExpression
                        Dim st = DirectCast(el, SelectStarExpression)
                        hasStar = True
                        If st.Qualifier IsNot Nothing AndAlso st.Qualifier.Count > 0 Then
                            sb.Append(Q(st.Qualifier.Identifiers.Last().Value)).Append(".*")
                        Else
                            sb.Append("*")
                        End If
                    Case TypeOf el Is SelectScalarExpression
                        Dim se = DirectCast(el, SelectScalarExpression)
                        sb.Append(Expr(se.Expression))
                        Dim ci As New ColInfo With {.Type = InferType(se.Expression), .FromVariable = TypeOf se.Expression Is VariableReference}
                        If se.ColumnName IsNot Nothing Then
                            sb.Append(" AS ").Append(Q(se.ColumnName.Value))
                        ElseIf Not TypeOf se.Expression Is ColumnReferenceExpression Then
                            ci.NoName = True
                        End If
                        cols.Add(ci)
                    Case TypeOf el Is SelectSetVariable
                        Dim sv = DirectCast(el, SelectSetVariable)
                        S.GetVar(sv.Variable.Name)
                        If top Then
                            If TopAssignments Is Nothing Then TopAssignments = New List(Of SelectSetVariable)
                            TopAssignments.Add(sv)
                        End If
                        If sv.AssignmentKind = AssignmentKind.Equals Then
                            sb.Append(Expr(sv.Expression))
                        Else
                            sb.Append(Expr(New BinaryExpression With {.FirstExpression = sv.Variable, .SecondExpression = sv.Expression, .BinaryExpressionType = CompoundOp(sv.AssignmentKind)}))
                        End If
                        cols.Add(New ColInfo With {.Type = S.GetVar(sv.Variable.Name).Type})
                End Select
            Next
            If top AndAlso depth = 1 Then TopColumns = If(hasStar, Nothing, cols)
            If qs.FromClause IsNot Nothing Then
                sb.Append(" FROM ").Append(String.Join(", ", qs.FromClause.TableReferences.Select(Function(t) TableSource(t))))
            End If
            If qs.WhereClause IsNot Nothing Then sb.Append(" WHERE ").Append(Bool(qs.WhereClause.SearchCondition))
            If qs.GroupByClause IsNot Nothing Then
                sb.Append(" GROUP BY ").Append(String.Join(", ", qs.GroupByClause.GroupingSpecifications.Select(Function(g) Grouping(g))))
            End If
            If qs.HavingClause IsNot Nothing Then sb.Append(" HAVING ").Append(Bool(qs.HavingClause.SearchCondition))
            If qs.OrderByClause IsNot Nothing Then sb.Append(" ").Append(OrderBy(qs.OrderByClause))
            If qs.TopRowFilter IsNot Nothing Then sb.Append(" LIMIT ").Append(TopCount(qs.TopRowFilter))
            If qs.OffsetClause IsNot Nothing Then
                sb.Append(" LIMIT ").Append(If(qs.OffsetClause.FetchExpression IsNot Nothing, Expr(qs.OffsetClause.FetchExpression), "18446744073709551615"))
                sb.Append(" OFFSET ").Append(Expr(qs.OffsetClause.OffsetExpression))
            End If
            Return sb.ToString()
        Finally
            PopScope()
        End Try
    End Function

    Public Shared Function CompoundOp(k As AssignmentKind) As BinaryExpressionType
        Select Case k
            Case AssignmentKind.AddEquals : Return BinaryExpressionType.Add
            Case AssignmentKind.SubtractEquals : Return BinaryExpressionType.Subtract
            Case AssignmentKind.MultiplyEquals : Return BinaryExpressionType.Multiply
            Case AssignmentKind.DivideEquals : Return BinaryExpressionType.Divide
            Case AssignmentKind.ModEquals : Return BinaryExpressionType.Modulo
            Case AssignmentKind.BitwiseAndEquals : Return BinaryExpressionType.BitwiseAnd
            Case AssignmentKind.BitwiseOrEquals : Return BinaryExpressionType.BitwiseOr
            Case Else : Return BinaryExpressionType.BitwiseXor
        End Select
    End Function

    Private Function Grouping(g As GroupingSpecification) As String
        If TypeOf g Is ExpressionGroupingSpecification Then Return Expr(DirectCast(g, ExpressionGroupingSpecification).Expression)
        Throw Unsupported(g)
    End Function

    Private Function TopCount(t As TopRowFilter) As String
        If t.Percent Then Throw Unsupported(t)
        Dim e = t.Expression
        While TypeOf e Is ParenthesisExpression
            e = DirectCast(e, ParenthesisExpression).Expression
        End While
        If TypeOf e Is IntegerLiteral Then Return DirectCast(e, IntegerLiteral).Value
        Dim v = S.Evaluate(e, New TType("bigint"))
        Return If(v Is DBNull.Value, "0", CLng(v).ToString(CultureInfo.InvariantCulture))
    End Function

    ''' <summary>sys.databases and the like: the stand-in's own catalogue tables; Nothing for an ordinary table.</summary>
    Private Function SystemView(n As SchemaObjectName) As String
        Dim schema = If(n.SchemaIdentifier IsNot Nothing, n.SchemaIdentifier.Value.ToLowerInvariant(), "")
        Dim name = n.BaseIdentifier.Value.ToLowerInvariant()
        If schema = "sys" AndAlso name = "databases" Then Return "`standin_meta`.`sys_databases`"
        If (schema = "dbo" OrElse schema = "sys" OrElse schema = "") AndAlso name = "sysdatabases" Then
            Return "(SELECT `name`, `database_id` AS `dbid`, `create_date` AS `crdate`, `compatibility_level` AS `cmptlevel` FROM `standin_meta`.`sys_databases`)"
        End If
        ' sys.tables and sys.objects both list the rows of information_schema.TABLES, each typed U
        ' / USER_TABLE with schema_id 1, views included. SQL Server's sys.objects also lists
        ' views, procedures, constraints and other object kinds under their own types.
        If schema = "sys" AndAlso (name = "tables" OrElse name = "objects") Then
            Return "(SELECT `TABLE_NAME` AS `name`, CRC32(CONCAT(`TABLE_SCHEMA`, '.', `TABLE_NAME`)) & 2147483647 AS `object_id`, 1 AS `schema_id`, 'U' AS `type`, 'USER_TABLE' AS `type_desc`, `CREATE_TIME` AS `create_date` FROM `information_schema`.`TABLES` WHERE `TABLE_SCHEMA` = " & DbFor(n) & ")"
        End If
        If schema = "sys" AndAlso name = "columns" Then
            Return "(SELECT `COLUMN_NAME` AS `name`, CRC32(CONCAT(`TABLE_SCHEMA`, '.', `TABLE_NAME`)) & 2147483647 AS `object_id`, `ORDINAL_POSITION` AS `column_id`, `IS_NULLABLE` = 'YES' AS `is_nullable` FROM `information_schema`.`COLUMNS` WHERE `TABLE_SCHEMA` = " & DbFor(n) & ")"
        End If
        If schema = "information_schema" AndAlso name = "tables" Then
            ' TABLE_TYPE is BASE TABLE and TABLE_SCHEMA is dbo on every row here, views included,
            ' whereas SQL Server reports VIEW for a view and the object's real schema.
            Return "(SELECT " & Param(S.Database) & " AS `TABLE_CATALOG`, 'dbo' AS `TABLE_SCHEMA`, `TABLE_NAME`, 'BASE TABLE' AS `TABLE_TYPE` FROM `information_schema`.`TABLES` WHERE `TABLE_SCHEMA` = " & DbFor(n) & ")"
        End If
        If schema = "information_schema" AndAlso name = "columns" Then
            Return "(SELECT " & Param(S.Database) & " AS `TABLE_CATALOG`, 'dbo' AS `TABLE_SCHEMA`, `TABLE_NAME`, `COLUMN_NAME`, `ORDINAL_POSITION`, `COLUMN_DEFAULT`, `IS_NULLABLE`, SUBSTRING_INDEX(SUBSTRING(`COLUMN_COMMENT`, 6), '(', 1) AS `DATA_TYPE`, `CHARACTER_MAXIMUM_LENGTH`, `NUMERIC_PRECISION`, `NUMERIC_SCALE` FROM `information_schema`.`COLUMNS` WHERE `TABLE_SCHEMA` = " & DbFor(n) & ")"
        End If
        Return Nothing
    End Function

    Private Function DbFor(n As SchemaObjectName) As String
        If n.DatabaseIdentifier IsNot Nothing Then Return Lit(S.MariaDbName(n.DatabaseIdentifier.Value))
        Return "DATABASE()"
    End Function

    Public Function TableSource(t As TableReference) As String
        Select Case True
            Case TypeOf t Is NamedTableReference
                Dim n = DirectCast(t, NamedTableReference)
                Dim sysv = SystemView(n.SchemaObject)
                If sysv IsNot Nothing Then
                    Return sysv & " AS " & Q(If(n.Alias IsNot Nothing, n.Alias.Value, n.SchemaObject.BaseIdentifier.Value))
                End If
                Return Tbl(n.SchemaObject) & If(n.Alias IsNot Nothing, " AS " & Q(n.Alias.Value), "")
            Case TypeOf t Is QualifiedJoin
                Dim j = DirectCast(t, QualifiedJoin)
                Dim kind As String
                Select Case j.QualifiedJoinType
                    Case QualifiedJoinType.Inner : kind = " INNER JOIN "
                    Case QualifiedJoinType.LeftOuter : kind = " LEFT JOIN "
                    Case QualifiedJoinType.RightOuter : kind = " RIGHT JOIN "
                    Case Else : Throw Unsupported(t)
                End Select
                Return TableSource(j.FirstTableReference) & kind & TableSource(j.SecondTableReference) & " ON " & Bool(j.SearchCondition)
            Case TypeOf t Is UnqualifiedJoin
                Dim j = DirectCast(t, UnqualifiedJoin)
                If j.UnqualifiedJoinType <> UnqualifiedJoinType.CrossJoin Then Throw Unsupported(t)
                Return TableSource(j.FirstTableReference) & " CROSS JOIN " & TableSource(j.SecondTableReference)
            Case TypeOf t Is JoinParenthesisTableReference
                Return "(" & TableSource(DirectCast(t, JoinParenthesisTableReference).Join) & ")"
            Case TypeOf t Is QueryDerivedTable
                Dim d = DirectCast(t, QueryDerivedTable)
                Return "(" & Query(d.QueryExpression) & ") AS " & Q(d.Alias.Value)
        End Select
        Throw Unsupported(t)
    End Function

    ' ---------------------------------------------------------------- DML
    Private Function TargetTable(t As TableReference, ByRef ref As TableRef) As String
        Dim n = TryCast(t, NamedTableReference)
        If n Is Nothing Then Throw Unsupported(t)
        ref = TblRef(n.SchemaObject, If(n.Alias IsNot Nothing, n.Alias.Value, Nothing))
        Return Tbl(n.SchemaObject) & If(n.Alias IsNot Nothing, " AS " & Q(n.Alias.Value), "")
    End Function

    Public Function Insert(st As InsertStatement) As String
        Dim spec = st.InsertSpecification
        Dim ref As TableRef = Nothing
        Dim target = TargetTable(spec.Target, ref)
        Dim sb = New StringBuilder("INSERT INTO ").Append(target)
        PushTables(New List(Of TableRef) From {ref})
        Try
            If spec.Columns IsNot Nothing AndAlso spec.Columns.Count > 0 Then
                sb.Append(" (").Append(String.Join(", ", spec.Columns.Select(Function(c) Q(c.MultiPartIdentifier.Identifiers.Last().Value)))).Append(")")
            End If
            Select Case True
                Case TypeOf spec.InsertSource Is ValuesInsertSource
                    Dim v = DirectCast(spec.InsertSource, ValuesInsertSource)
                    If v.IsDefaultValues Then
                        sb.Append(" () VALUES ()")
                    Else
                        sb.Append(" VALUES ").Append(String.Join(", ", v.RowValues.Select(Function(r) "(" & String.Join(", ", r.ColumnValues.Select(Function(x) Expr(x))) & ")")))
                    End If
                Case TypeOf spec.InsertSource Is SelectInsertSource
                    sb.Append(" ").Append(Query(DirectCast(spec.InsertSource, SelectInsertSource).Select))
                Case Else
                    Throw Unsupported(spec.InsertSource)
            End Select
        Finally
            PopScope()
        End Try
        Return sb.ToString()
    End Function

    Public Function Update(st As UpdateStatement) As String
        Dim spec = st.UpdateSpecification
        Dim l As New List(Of TableRef)
        Dim ref As TableRef = Nothing
        Dim target As String
        Dim hasFrom = spec.FromClause IsNot Nothing
        If hasFrom Then
            PushScope(spec.FromClause)
            target = String.Join(", ", spec.FromClause.TableReferences.Select(Function(t) TableSource(t)))
        Else
            target = TargetTable(spec.Target, ref)
            PushTables(New List(Of TableRef) From {ref})
        End If
        Try
            ' variables assigned here live in MariaDB user variables while the UPDATE runs
            For Each sc In spec.SetClauses
                Dim a = TryCast(sc, AssignmentSetClause)
                If a IsNot Nothing AndAlso a.Variable IsNot Nothing Then
                    S.GetVar(a.Variable.Name)
                    UserVars(a.Variable.Name) = "@sv_" & a.Variable.Name.TrimStart("@"c)
                End If
            Next
            Dim sets As New List(Of String)
            For Each sc In spec.SetClauses
                Dim a = TryCast(sc, AssignmentSetClause)
                If a Is Nothing Then Throw Unsupported(sc)
                Dim value As String
                If a.AssignmentKind = AssignmentKind.Equals Then
                    value = Expr(a.NewValue)
                ElseIf a.Column IsNot Nothing AndAlso a.Variable Is Nothing Then
                    value = Expr(New BinaryExpression With {.FirstExpression = a.Column, .SecondExpression = a.NewValue, .BinaryExpressionType = CompoundOp(a.AssignmentKind)})
                Else
                    value = Expr(New BinaryExpression With {.FirstExpression = a.Variable, .SecondExpression = a.NewValue, .BinaryExpressionType = CompoundOp(a.AssignmentKind)})
                End If
                If a.Variable IsNot Nothing Then
                    Dim vt = S.GetVar(a.Variable.Name).Type
                    Dim ct = vt.MariaCastType()
                    value = "(" & UserVars(a.Variable.Name) & " := " & If(ct IsNot Nothing AndAlso Not vt.IsString, "CAST(" & value & " AS " & ct & ")", value) & ")"
                End If
                If a.Column IsNot Nothing Then
                    sets.Add(Column(a.Column) & " = " & value)
                Else
                    ' SET @v = expr without a column: not supported
                    Throw Unsupported(sc)
                End If
            Next
            Dim sb = New StringBuilder("UPDATE ").Append(target).Append(" SET ").Append(String.Join(", ", sets))
            If spec.WhereClause IsNot Nothing Then sb.Append(" WHERE ").Append(Bool(spec.WhereClause.SearchCondition))
            If spec.TopRowFilter IsNot Nothing Then sb.Append(" LIMIT ").Append(TopCount(spec.TopRowFilter))
            Return sb.ToString()
        Finally
            PopScope()
        End Try
    End Function

    Public Function Delete(st As DeleteStatement) As String
        Dim spec = st.DeleteSpecification
        Dim sb As New StringBuilder("DELETE ")
        Dim ref As TableRef = Nothing
        If spec.FromClause IsNot Nothing Then
            Dim n = TryCast(spec.Target, NamedTableReference)
            If n Is Nothing Then Throw Unsupported(spec.Target)
            PushScope(spec.FromClause)
            sb.Append(Q(n.SchemaObject.BaseIdentifier.Value)).Append(" FROM ").Append(String.Join(", ", spec.FromClause.TableReferences.Select(Function(t) TableSource(t))))
        Else
            sb.Append("FROM ").Append(TargetTable(spec.Target, ref))
            PushTables(New List(Of TableRef) From {ref})
        End If
        Try
            If spec.WhereClause IsNot Nothing Then sb.Append(" WHERE ").Append(Bool(spec.WhereClause.SearchCondition))
            If spec.TopRowFilter IsNot Nothing Then sb.Append(" LIMIT ").Append(TopCount(spec.TopRowFilter))
        Finally
            PopScope()
        End Try
        Return sb.ToString()
    End Function

    ' ---------------------------------------------------------------- DDL
    ''' <summary>A column definition in MariaDB form; the T-SQL type goes into the column's COMMENT ("tsql:nvarchar(50)").
    ''' useText: store a long nvarchar as TEXT (MariaDB's 65535-byte row limit).</summary>
    Public Function ColumnDef(c As ColumnDefinition, withDefault As Boolean, useText As Boolean, ByRef extraKey As String) As String
        If c.ComputedColumnExpression IsNot Nothing Then Throw Unsupported(c)
        Dim t = TType.FromReference(c.DataType)
        Dim mt = t.MariaColumnType()
        If useText AndAlso (t.Name = "nvarchar" OrElse t.Name = "varchar") AndAlso t.Length > 0 Then mt = If(t.Length <= 16383, "TEXT", "MEDIUMTEXT")
        Dim sb = New StringBuilder(Q(c.ColumnIdentifier.Value)).Append(" ").Append(mt)
        Dim notNull = False
        Dim isKey = False
        For Each k In c.Constraints
            Select Case True
                Case TypeOf k Is NullableConstraintDefinition
                    notNull = Not DirectCast(k, NullableConstraintDefinition).Nullable
                Case TypeOf k Is UniqueConstraintDefinition
                    Dim u = DirectCast(k, UniqueConstraintDefinition)
                    If u.IsPrimaryKey Then
                        sb.Append(" PRIMARY KEY") : notNull = True
                    Else
                        sb.Append(" UNIQUE")
                    End If
                    isKey = True
            End Select
        Next
        If c.IdentityOptions IsNot Nothing Then notNull = True
        sb.Append(If(notNull, " NOT NULL", " NULL"))
        If withDefault AndAlso c.DefaultConstraint IsNot Nothing Then
            Dim d = c.DefaultConstraint.Expression
            While TypeOf d Is ParenthesisExpression
                d = DirectCast(d, ParenthesisExpression).Expression
            End While
            If TypeOf d Is Literal OrElse (TypeOf d Is UnaryExpression AndAlso TypeOf DirectCast(d, UnaryExpression).Expression Is Literal) Then
                sb.Append(" DEFAULT ").Append(Expr(d))
            Else
                sb.Append(" DEFAULT (").Append(Expr(d)).Append(")")
            End If
        End If
        If c.IdentityOptions IsNot Nothing Then
            sb.Append(" AUTO_INCREMENT")
            If Not isKey Then extraKey = "UNIQUE KEY (" & Q(c.ColumnIdentifier.Value) & ")"
        End If
        sb.Append(" COMMENT ").Append(Lit("tsql:" & t.ToString()))
        Return sb.ToString()
    End Function

    Public Function TableConstraint(k As ConstraintDefinition) As String
        Dim u = TryCast(k, UniqueConstraintDefinition)
        If u Is Nothing Then Return Nothing ' foreign keys and checks are not kept
        Return If(u.IsPrimaryKey, "PRIMARY KEY (", "UNIQUE KEY (") & String.Join(", ", u.Columns.Select(Function(c) Q(c.Column.MultiPartIdentifier.Identifiers.Last().Value))) & ")"
    End Function
End Class
