' Stand-in for the Jet engine's result typing (behind NC.Fx.Data.FxDao of the in-house framework NC.Fx):
' the type Jet gives each column of a SELECT, read from its select list before the statement is rewritten,
' so a result is typed alike with rows or without. A base column takes its table's type (SMALLINT → Int16,
' INTEGER → Int32, REAL → Double, TEXT → String, DATETIME → DateTime); a computed one the type of its
' outermost function or operator.

Namespace NC.Fx.Data

    Public NotInheritable Class JetTypes

        ''' <summary>One output column: its name (folded), its type, or the parameter whose value it is.</summary>
        Public Class Hint
            Public Name As String
            Public Type As Type
            Public Param As String
            ''' <summary>The column comes from a * of the select list: its position isn't known.</summary>
            Public FromStar As Boolean
        End Class

        ''' <summary>The tables and derived tables a SELECT reads, by alias and by name (folded).</summary>
        Private Class Scope
            Public Parent As Scope
            Public ReadOnly Tables As New Dictionary(Of String, String)(StringComparer.Ordinal)
            Public ReadOnly Derived As New Dictionary(Of String, List(Of Hint))(StringComparer.Ordinal)
        End Class

        ''' <summary>The null literal: it takes the type of what it meets.</summary>
        Private NotInheritable Class NullType
        End Class

        Private Shared ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "ON", "AS", "GROUP", "BY", "ORDER", "HAVING", "JOIN",
            "INNER", "LEFT", "RIGHT", "OUTER", "FULL", "CROSS", "UNION", "ALL", "DISTINCT", "DISTINCTROW", "IN",
            "IS", "LIKE", "BETWEEN", "TOP", "NULL", "EXISTS"}

        Private Shared ReadOnly Comparisons As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "=", "<>", "<", ">", "<=", ">=", "!=", "AND", "OR", "NOT", "IS", "LIKE", "BETWEEN", "IN"}

        Private Shared ReadOnly TextFunctions As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "CSTR", "FORMAT", "LEFT", "RIGHT", "MID", "TRIM", "LTRIM", "RTRIM", "UCASE", "LCASE", "SPACE", "STR",
            "STRCONV", "CHR", "STRING", "LEFT$", "RIGHT$", "MID$", "TRIM$", "FORMAT$"}

        Private Sub New()
        End Sub

        ''' <summary>The output columns of a SELECT statement as Jet types them; Nothing for any other statement.</summary>
        Friend Shared Function OfSelect(ByVal root As JetSql.Grp, ByVal schema As JetSchema) As List(Of Hint)
            If root.Count = 0 OrElse Not IsWord(root(0), "SELECT") OrElse IndexOfWord(root, "INTO", 0) >= 0 Then Return Nothing
            Return QueryColumns(root, schema, Nothing)
        End Function

        ''' <summary>A query's columns: the first SELECT's names, each typed wide enough for every UNION branch.</summary>
        Private Shared Function QueryColumns(ByVal g As List(Of Object), ByVal schema As JetSchema, ByVal parent As Scope) As List(Of Hint)
            Dim result As List(Of Hint) = Nothing
            Dim start As Integer = 0
            While start < g.Count
                Dim last As Integer = IndexOfWord(g, "UNION", start + 1)
                If last < 0 Then last = g.Count
                Dim core As List(Of Object) = g.GetRange(start, last - start)
                start = last + 1
                If start < g.Count AndAlso IsWord(g(start), "ALL") Then start += 1
                ' a branch may sit in parentheses
                While core.Count = 1 AndAlso TypeOf core(0) Is JetSql.Grp
                    core = New List(Of Object)(DirectCast(core(0), JetSql.Grp))
                End While
                Dim cols As List(Of Hint) = CoreColumns(core, schema, parent)
                If result Is Nothing Then
                    result = cols
                ElseIf cols Is Nothing OrElse cols.Count <> result.Count Then
                    Return result
                Else
                    For k As Integer = 0 To result.Count - 1
                        result(k).Type = Widen(result(k).Type, cols(k).Type)
                        If cols(k).Param IsNot Nothing OrElse result(k).Param IsNot Nothing Then
                            result(k).Param = Nothing
                            result(k).Type = Nothing
                        End If
                    Next
                End If
            End While
            Return result
        End Function

        Private Shared Function CoreColumns(ByVal core As List(Of Object), ByVal schema As JetSchema, ByVal parent As Scope) As List(Of Hint)
            If core.Count = 0 OrElse Not IsWord(core(0), "SELECT") Then Return Nothing
            Dim first As Integer = 1
            While first < core.Count AndAlso (IsWord(core(first), "DISTINCT") OrElse IsWord(core(first), "DISTINCTROW") OrElse IsWord(core(first), "ALL"))
                first += 1
            End While
            If first + 1 < core.Count AndAlso IsWord(core(first), "TOP") Then
                first += 2
                If first < core.Count AndAlso IsWord(core(first), "PERCENT") Then first += 1
            End If
            Dim fromAt As Integer = IndexOfWord(core, "FROM", first)
            If fromAt < 0 Then fromAt = core.Count
            Dim scope As New Scope()
            scope.Parent = parent
            If fromAt < core.Count Then
                Dim fromEnd As Integer = fromAt + 1
                While fromEnd < core.Count AndAlso Not (IsWord(core(fromEnd), "WHERE") OrElse IsWord(core(fromEnd), "GROUP") OrElse IsWord(core(fromEnd), "HAVING") OrElse IsWord(core(fromEnd), "ORDER"))
                    fromEnd += 1
                End While
                AddSources(core.GetRange(fromAt + 1, fromEnd - fromAt - 1), schema, scope)
            End If
            Dim cols As New List(Of Hint)
            Dim items As List(Of List(Of Object)) = SplitCommas(core.GetRange(first, fromAt - first))
            For k As Integer = 0 To items.Count - 1
                Dim expr As List(Of Object) = items(k)
                Dim h As New Hint()
                If expr.Count > 2 AndAlso IsWord(expr(expr.Count - 2), "AS") AndAlso TypeOf expr(expr.Count - 1) Is JetSql.Tok Then
                    h.Name = JetSql.FoldName(DirectCast(expr(expr.Count - 1), JetSql.Tok).Name)
                    expr = expr.GetRange(0, expr.Count - 2)
                ElseIf expr.Count > 0 AndAlso IsOp(expr(expr.Count - 1), "*") Then
                    h.Name = "*"
                ElseIf expr.Count = 1 OrElse (expr.Count = 3 AndAlso IsOp(expr(1), ".")) Then
                    Dim t As JetSql.Tok = TryCast(expr(expr.Count - 1), JetSql.Tok)
                    If t IsNot Nothing Then h.Name = JetSql.FoldName(t.Name)
                End If
                If h.Name Is Nothing Then h.Name = "EXPR" & (1000 + k).ToString(CultureInfo.InvariantCulture)
                If h.Name = "*" Then
                    Dim expanded As List(Of Hint) = StarColumns(expr, schema, scope)
                    If expanded IsNot Nothing Then
                        cols.AddRange(expanded)
                        Continue For
                    End If
                    h.FromStar = True
                Else
                    Dim p As JetSql.Tok = If(expr.Count = 1, TryCast(expr(0), JetSql.Tok), Nothing)
                    If p IsNot Nothing AndAlso p.Kind = JetSql.TK.Param Then
                        h.Param = p.Text.Substring(1)
                    Else
                        h.Type = ExprType(expr, schema, scope)
                        If h.Type Is GetType(NullType) Then h.Type = Nothing
                    End If
                End If
                cols.Add(h)
            Next
            Return cols
        End Function

        ''' <summary>The columns a * (or t.*) stands for, by name; Nothing when a source isn't known.</summary>
        Private Shared Function StarColumns(ByVal expr As List(Of Object), ByVal schema As JetSchema, ByVal scope As Scope) As List(Of Hint)
            Dim qualifier As String = Nothing
            If expr.Count = 3 AndAlso TypeOf expr(0) Is JetSql.Tok Then qualifier = JetSql.FoldName(DirectCast(expr(0), JetSql.Tok).Name)
            Dim result As New List(Of Hint)
            For Each d As KeyValuePair(Of String, List(Of Hint)) In scope.Derived
                If qualifier IsNot Nothing AndAlso d.Key <> qualifier Then Continue For
                If d.Value Is Nothing Then Return Nothing
                For Each c As Hint In d.Value
                    result.Add(New Hint With {.Name = c.Name, .Type = c.Type, .Param = c.Param, .FromStar = True})
                Next
            Next
            Dim seen As New HashSet(Of String)(StringComparer.Ordinal)
            For Each t As KeyValuePair(Of String, String) In scope.Tables
                If qualifier IsNot Nothing AndAlso t.Key <> qualifier Then Continue For
                If Not seen.Add(t.Value) Then Continue For
                For Each col As String In schema.ColumnsOf(t.Value)
                    result.Add(New Hint With {.Name = JetSql.FoldName(col), .Type = DeclaredType(schema.ColumnTypeOf(t.Value, col)), .FromStar = True})
                Next
            Next
            Return result
        End Function

        ''' <summary>Notes the tables (with their aliases) and derived tables of a FROM clause.</summary>
        Private Shared Sub AddSources(ByVal items As List(Of Object), ByVal schema As JetSchema, ByVal scope As Scope)
            Dim inOn As Boolean = False
            For i As Integer = 0 To items.Count - 1
                Dim o As Object = items(i)
                If IsWord(o, "ON") Then inOn = True
                If IsWord(o, "JOIN") Then inOn = False
                Dim grp As JetSql.Grp = TryCast(o, JetSql.Grp)
                If grp IsNot Nothing Then
                    If grp.Count > 0 AndAlso IsWord(grp(0), "SELECT") Then
                        Dim [alias] As String = If(AliasAfter(items, i), "#" & scope.Derived.Count.ToString(CultureInfo.InvariantCulture))
                        scope.Derived([alias]) = QueryColumns(grp, schema, Nothing)
                    ElseIf Not inOn Then
                        AddSources(grp, schema, scope)
                    End If
                    Continue For
                End If
                If inOn Then Continue For
                Dim t As JetSql.Tok = TryCast(o, JetSql.Tok)
                If t Is Nothing OrElse t.Kind <> JetSql.TK.Ident OrElse (Not t.Quoted AndAlso Keywords.Contains(t.Text)) Then Continue For
                If i > 0 AndAlso (IsWord(items(i - 1), "AS") OrElse IsOp(items(i - 1), ".")) Then Continue For
                Dim table As String = schema.TableName(t.Name)
                If table Is Nothing Then Continue For
                scope.Tables(JetSql.FoldName(t.Name)) = table
                Dim a As String = AliasAfter(items, i)
                If a IsNot Nothing Then scope.Tables(a) = table
            Next
        End Sub

        Private Shared Function AliasAfter(ByVal items As List(Of Object), ByVal i As Integer) As String
            Dim j As Integer = i + 1
            If j < items.Count AndAlso IsWord(items(j), "AS") Then j += 1
            If j >= items.Count Then Return Nothing
            Dim t As JetSql.Tok = TryCast(items(j), JetSql.Tok)
            If t Is Nothing OrElse t.Kind <> JetSql.TK.Ident OrElse (Not t.Quoted AndAlso Keywords.Contains(t.Text)) Then Return Nothing
            Return JetSql.FoldName(t.Name)
        End Function

        ''' <summary>Jet's type of an expression; Nothing when it can't be told from the statement.</summary>
        Private Shared Function ExprType(ByVal expr As List(Of Object), ByVal schema As JetSchema, ByVal scope As Scope) As Type
            If expr.Count = 0 Then Return Nothing
            For Each o As Object In expr
                Dim t As JetSql.Tok = TryCast(o, JetSql.Tok)
                If t IsNot Nothing AndAlso Not t.Quoted AndAlso (t.Kind = JetSql.TK.Op OrElse t.Kind = JetSql.TK.Ident) AndAlso Comparisons.Contains(t.Text) Then Return Nothing
            Next
            If expr.Exists(Function(o) IsOp(o, "&")) Then Return GetType(String)
            ' + and - (binary), then * / \ Mod
            Dim parts As List(Of List(Of Object)) = SplitBinary(expr, {"+", "-"})
            If parts.Count > 1 Then
                Dim r As Type = ExprType(parts(0), schema, scope)
                For k As Integer = 1 To parts.Count - 1
                    Dim t As Type = ExprType(parts(k), schema, scope)
                    If r Is GetType(String) AndAlso t Is GetType(String) Then Continue For
                    If Not IsNumeric(r) OrElse Not IsNumeric(t) Then Return Nothing
                    r = Widen(r, t)
                Next
                Return r
            End If
            parts = SplitBinary(expr, {"*", "/", "\", "MOD"})
            If parts.Count > 1 Then
                If expr.Exists(Function(o) IsOp(o, "/")) Then Return GetType(Double)
                Dim r As Type = ExprType(parts(0), schema, scope)
                For k As Integer = 1 To parts.Count - 1
                    Dim t As Type = ExprType(parts(k), schema, scope)
                    If Not IsNumeric(r) OrElse Not IsNumeric(t) Then Return Nothing
                    r = Widen(r, t)
                Next
                Return r
            End If
            If IsOp(expr(0), "-") OrElse IsOp(expr(0), "+") Then Return ExprType(expr.GetRange(1, expr.Count - 1), schema, scope)
            Return TermType(expr, schema, scope)
        End Function

        Private Shared Function TermType(ByVal expr As List(Of Object), ByVal schema As JetSchema, ByVal scope As Scope) As Type
            Dim grp As JetSql.Grp = TryCast(expr(0), JetSql.Grp)
            If grp IsNot Nothing Then
                If expr.Count <> 1 Then Return Nothing
                If grp.Count > 0 AndAlso IsWord(grp(0), "SELECT") Then
                    Dim cols As List(Of Hint) = QueryColumns(grp, schema, scope)
                    If cols Is Nothing OrElse cols.Count = 0 Then Return Nothing
                    Return cols(0).Type
                End If
                Return ExprType(grp, schema, scope)
            End If
            Dim t As JetSql.Tok = DirectCast(expr(0), JetSql.Tok)
            If expr.Count = 1 Then
                Select Case t.Kind
                    Case JetSql.TK.Str
                        Return GetType(String)
                    Case JetSql.TK.Num
                        If t.Text.Contains(".") OrElse t.Upper.Contains("E") Then Return GetType(Double)
                        ' a whole number is a Long (the program writes CInt(n) where it wants an Integer)
                        Dim n As Long
                        If Not Long.TryParse(t.Text, NumberStyles.None, CultureInfo.InvariantCulture, n) OrElse n > Integer.MaxValue Then Return GetType(Double)
                        Return GetType(Integer)
                    Case JetSql.TK.Ident
                        If Not t.Quoted AndAlso t.Upper = "NULL" Then Return GetType(NullType)
                        Return ColumnType(Nothing, t.Name, schema, scope)
                End Select
                Return Nothing
            End If
            If t.Kind <> JetSql.TK.Ident Then Return Nothing
            If expr.Count = 3 AndAlso IsOp(expr(1), ".") AndAlso TypeOf expr(2) Is JetSql.Tok Then
                Return ColumnType(t.Name, DirectCast(expr(2), JetSql.Tok).Name, schema, scope)
            End If
            Dim args As JetSql.Grp = TryCast(expr(1), JetSql.Grp)
            If expr.Count = 2 AndAlso args IsNot Nothing Then Return FunctionType(t.Upper, SplitCommas(args), schema, scope)
            Return Nothing
        End Function

        ''' <summary>The type of a Jet function's result.</summary>
        Private Shared Function FunctionType(ByVal name As String, ByVal args As List(Of List(Of Object)), ByVal schema As JetSchema, ByVal scope As Scope) As Type
            If TextFunctions.Contains(name) Then Return GetType(String)
            Select Case name
                Case "CINT" : Return GetType(Short)
                Case "CLNG", "COUNT", "LEN", "INSTR" : Return GetType(Integer)
                Case "CDBL", "VAL", "SUM", "AVG" : Return GetType(Double)
                Case "CSNG" : Return GetType(Single)
                Case "CDATE", "DATEVALUE", "TIMEVALUE", "DATESERIAL", "TIMESERIAL", "NOW", "DATE" : Return GetType(DateTime)
                Case "MAX", "MIN", "FIRST", "LAST", "INT", "FIX", "ABS"
                    If args.Count < 1 Then Return Nothing
                    Return ExprType(args(0), schema, scope)
                Case "ROUND"
                    If args.Count < 1 Then Return Nothing
                    Dim r As Type = ExprType(args(0), schema, scope)
                    Return If(IsNumeric(r), r, Nothing)
                Case "IIF"
                    If args.Count <> 3 Then Return Nothing
                    Return Widen(ExprType(args(1), schema, scope), ExprType(args(2), schema, scope))
                Case "SWITCH"
                    Dim r As Type = GetType(NullType)
                    For k As Integer = 1 To args.Count - 1 Step 2
                        r = Widen(r, ExprType(args(k), schema, scope))
                    Next
                    Return r
            End Select
            Return Nothing
        End Function

        ''' <summary>A column's type: of the derived table or table its qualifier names, else of the first table in scope that has it.</summary>
        Private Shared Function ColumnType(ByVal qualifier As String, ByVal name As String, ByVal schema As JetSchema, ByVal scope As Scope) As Type
            Dim fold As String = JetSql.FoldName(name)
            Dim s As Scope = scope
            While s IsNot Nothing
                If qualifier IsNot Nothing Then
                    Dim q As String = JetSql.FoldName(qualifier)
                    Dim cols As List(Of Hint) = Nothing
                    If s.Derived.TryGetValue(q, cols) Then Return DerivedType(cols, fold)
                    Dim table As String = Nothing
                    If s.Tables.TryGetValue(q, table) Then Return DeclaredType(schema.ColumnTypeOf(table, name))
                Else
                    For Each table As String In s.Tables.Values
                        Dim declared As String = schema.ColumnTypeOf(table, name)
                        If declared IsNot Nothing Then Return DeclaredType(declared)
                    Next
                    For Each cols As List(Of Hint) In s.Derived.Values
                        If cols IsNot Nothing AndAlso cols.Exists(Function(h) h.Name = fold) Then Return DerivedType(cols, fold)
                    Next
                End If
                s = s.Parent
            End While
            Return Nothing
        End Function

        Private Shared Function DerivedType(ByVal cols As List(Of Hint), ByVal fold As String) As Type
            If cols Is Nothing Then Return Nothing
            Dim h As Hint = cols.Find(Function(c) c.Name = fold)
            If h Is Nothing Then Return Nothing
            Return h.Type
        End Function

        ''' <summary>The .NET type of a declared column type, as Jet's OLE DB provider hands the column out.</summary>
        Public Shared Function DeclaredType(ByVal declared As String) As Type
            Dim d As String = If(declared, "").ToUpperInvariant()
            If d.Length = 0 Then Return Nothing
            If d.Contains("SMALLINT") OrElse d.Contains("SHORT") Then Return GetType(Short)
            If d.Contains("TINYINT") OrElse d.Contains("BYTE") Then Return GetType(Byte)
            ' A declared LONGTEXT or LONGBINARY contains LONG and so gives Integer in this stub,
            ' while Jet treats LONGTEXT as a memo (String) and hands LONGBINARY out as a byte
            ' array. AUTOINCREMENT contains none of the words tested here, so it gives Nothing,
            ' while Jet types it as a Long (Int32).
            If d.Contains("INT") OrElse d.Contains("LONG") OrElse d.Contains("COUNTER") Then Return GetType(Integer)
            ' REAL, FLOAT4 and IEEESINGLE are Jet's names for Single. In this stub REAL and FLOAT4
            ' give Double, and IEEESINGLE matches no test and gives Nothing.
            If d.Contains("REAL") OrElse d.Contains("DOUB") OrElse d.Contains("FLOA") OrElse d.Contains("NUM") Then Return GetType(Double)
            If d.Contains("DATE") OrElse d.Contains("TIME") Then Return GetType(DateTime)
            If d.Contains("TEXT") OrElse d.Contains("CHAR") OrElse d.Contains("MEMO") OrElse d.Contains("CLOB") Then Return GetType(String)
            ' CURRENCY, MONEY, DECIMAL, BIT, YESNO, LOGICAL and GUID columns all reach this line
            ' and give Nothing in this stub. Jet's OLE DB provider hands them out as Decimal,
            ' Decimal, Decimal, Boolean, Boolean, Boolean and Guid.
            Return Nothing
        End Function

        Private Shared Function IsNumeric(ByVal t As Type) As Boolean
            Return Rank(t) >= 0
        End Function

        Private Shared Function Rank(ByVal t As Type) As Integer
            If t Is GetType(Byte) Then Return 0
            If t Is GetType(Short) Then Return 1
            If t Is GetType(Integer) Then Return 2
            If t Is GetType(Single) Then Return 3
            If t Is GetType(Double) Then Return 4
            Return -1
        End Function

        ''' <summary>The type that holds both: the wider number, Null taking the other's type; Nothing when they differ in kind.</summary>
        Private Shared Function Widen(ByVal a As Type, ByVal b As Type) As Type
            If a Is GetType(NullType) Then Return b
            If b Is GetType(NullType) Then Return a
            If a Is Nothing OrElse b Is Nothing Then Return Nothing
            If a Is b Then Return a
            If IsNumeric(a) AndAlso IsNumeric(b) Then Return If(Rank(a) >= Rank(b), a, b)
            Return Nothing
        End Function

#Region "Helpers"
        Private Shared Function IsWord(ByVal o As Object, ByVal word As String) As Boolean
            Dim t As JetSql.Tok = TryCast(o, JetSql.Tok)
            Return t IsNot Nothing AndAlso Not t.Quoted AndAlso (t.Kind = JetSql.TK.Ident OrElse t.Kind = JetSql.TK.Op) AndAlso String.Equals(t.Text, word, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Shared Function IsOp(ByVal o As Object, ByVal op As String) As Boolean
            Dim t As JetSql.Tok = TryCast(o, JetSql.Tok)
            Return t IsNot Nothing AndAlso t.Kind = JetSql.TK.Op AndAlso t.Text = op
        End Function

        Private Shared Function IndexOfWord(ByVal g As List(Of Object), ByVal word As String, ByVal start As Integer) As Integer
            For i As Integer = start To g.Count - 1
                If IsWord(g(i), word) Then Return i
            Next
            Return -1
        End Function

        Private Shared Function SplitCommas(ByVal items As List(Of Object)) As List(Of List(Of Object))
            Dim parts As New List(Of List(Of Object))
            Dim cur As New List(Of Object)
            For Each o As Object In items
                Dim t As JetSql.Tok = TryCast(o, JetSql.Tok)
                If t IsNot Nothing AndAlso t.Kind = JetSql.TK.Comma Then
                    parts.Add(cur)
                    cur = New List(Of Object)
                Else
                    cur.Add(o)
                End If
            Next
            parts.Add(cur)
            Return parts
        End Function

        ''' <summary>Splits at the given binary operators (an operator right after another, or first, is unary).</summary>
        Private Shared Function SplitBinary(ByVal items As List(Of Object), ByVal ops As String()) As List(Of List(Of Object))
            Dim parts As New List(Of List(Of Object))
            Dim cur As New List(Of Object)
            For i As Integer = 0 To items.Count - 1
                Dim o As Object = items(i)
                Dim isSplit As Boolean = False
                If cur.Count > 0 AndAlso Not IsOperator(items(i - 1)) Then
                    For Each op As String In ops
                        If IsOp(o, op) OrElse (op = "MOD" AndAlso IsWord(o, "MOD")) Then isSplit = True
                    Next
                End If
                If isSplit Then
                    parts.Add(cur)
                    cur = New List(Of Object)
                Else
                    cur.Add(o)
                End If
            Next
            parts.Add(cur)
            Return parts
        End Function

        Private Shared Function IsOperator(ByVal o As Object) As Boolean
            Dim t As JetSql.Tok = TryCast(o, JetSql.Tok)
            Return t IsNot Nothing AndAlso t.Kind = JetSql.TK.Op AndAlso t.Text <> ")" AndAlso t.Text <> "."
        End Function
#End Region

    End Class

End Namespace
