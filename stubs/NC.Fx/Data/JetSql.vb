' Stand-in for the Jet engine's SQL dialect (behind NC.Fx.Data.FxDao of the in-house framework NC.Fx):
' rewrites a Jet SQL statement into SQLite SQL that gives Jet's result. The Jet functions it calls are
' registered by JetFunctions; JetCommand binds the parameters and builds the DataTable.

Namespace NC.Fx.Data

    Public NotInheritable Class JetSql

        ''' <summary>One rewritten statement.</summary>
        Public Class Result
            ''' <summary>SQLite text; its placeholders are @jp0, @jp1, ... in order.</summary>
            Public Text As String
            ''' <summary>The caller's parameter name of each placeholder (no ":" or "@").</summary>
            Public ReadOnly Parameters As New List(Of String)
            ''' <summary>Per placeholder: it is compared with or stored into a Date/Time column.</summary>
            Public ReadOnly DateParameters As New List(Of Boolean)
            ''' <summary>Per placeholder: it is compared with or stored into a Text column.</summary>
            Public ReadOnly TextParameters As New List(Of Boolean)
            ''' <summary>A statement SQLite has no counterpart for and that changes nothing here (ALTER COLUMN).</summary>
            Public NoOp As Boolean
            ''' <summary>The statement may change the schema (ALTER, CREATE, DROP).</summary>
            Public ChangesSchema As Boolean
            ''' <summary>Schema spelling of a name → the caller's spelling of it (full/half width).</summary>
            Public ReadOnly CallerNames As New Dictionary(Of String, String)(StringComparer.Ordinal)
            ''' <summary>The tables the statement names (schema spelling).</summary>
            Public ReadOnly Tables As New HashSet(Of String)(StringComparer.Ordinal)
            ''' <summary>A SELECT's output columns as Jet types them, read from its select list (Nothing for other statements).</summary>
            Public Columns As List(Of JetTypes.Hint)
        End Class

        Friend Enum TK
            Str
            Ident
            Num
            Param
            Op
            Comma
        End Enum

        Friend Class Tok
            Public Kind As TK
            Public Text As String
            Public Orig As String
            Public Quoted As Boolean
            Public Sub New(ByVal kind As TK, ByVal text As String)
                Me.Kind = kind
                Me.Text = text
                Me.Orig = text
            End Sub
            Public ReadOnly Property Name As String
                Get
                    If Quoted Then Return Text.Substring(1, Text.Length - 2)
                    Return Text
                End Get
            End Property
            Public ReadOnly Property Upper As String
                Get
                    Return Text.ToUpperInvariant()
                End Get
            End Property
        End Class

        ''' <summary>A parenthesised part of a statement: its items are Tok or Grp.</summary>
        Friend Class Grp
            Inherits List(Of Object)
            Public Sub New()
            End Sub
            Public Sub New(ByVal items As IEnumerable(Of Object))
                MyBase.New(items)
            End Sub
        End Class

        Private Shared ReadOnly Functions As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
            {"ISNULL", "jet_isnull"}, {"LEFT", "jet_left"}, {"RIGHT", "jet_right"}, {"MID", "jet_mid"},
            {"LEN", "jet_len"}, {"INSTR", "jet_instr"}, {"FORMAT", "jet_format"}, {"VAL", "jet_val"},
            {"CINT", "jet_cint"}, {"CLNG", "jet_clng"}, {"CDBL", "jet_cdbl"}, {"CSNG", "jet_cdbl"},
            {"CSTR", "jet_cstr"}, {"CDATE", "jet_cdate"}, {"INT", "jet_int"}, {"FIX", "jet_fix"},
            {"NZ", "jet_nz"}, {"SWITCH", "jet_switch"}, {"STRCONV", "jet_strconv"}, {"UCASE", "upper"},
            {"LCASE", "lower"}, {"ROUND", "jet_round"}, {"IIF", "iif"}, {"ABS", "abs"}, {"SPACE", "jet_space"}, {"STR", "jet_str"}}

        Private Shared ReadOnly Boundaries As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "ON", "AS", "GROUP", "BY", "ORDER", "HAVING", "JOIN",
            "INNER", "LEFT", "RIGHT", "OUTER", "FULL", "CROSS", "THEN", "ELSE", "WHEN", "CASE", "END", "IN", "IS",
            "LIKE", "BETWEEN", "ASC", "DESC", "UNION", "ALL", "DISTINCT", "SET", "VALUES", "INTO", "UPDATE",
            "DELETE", "INSERT", "TOP", "LIMIT", "EXISTS", "ESCAPE", "=", "<>", "<", ">", "<=", ">=", "!=", ";",
            "OFFSET", "WINDOW", "OVER", "ALTER", "TABLE", "ADD", "COLUMN", "CREATE", "DROP", "DEFAULT", "PRIMARY", "KEY"}

        Private Shared ReadOnly Comparisons As New HashSet(Of String) From {"=", "<>", "<", ">", "<=", ">=", "!="}

        Private Sub New()
        End Sub

        ''' <summary>A name folded the way Jet matches names: width, kana form and case ignored.</summary>
        Public Shared Function FoldName(ByVal name As String) As String
            If name Is Nothing Then Return ""
            Return name.Normalize(NormalizationForm.FormKC).ToUpperInvariant()
        End Function

#Region "Lexer"
        Private Shared Function IsNameChar(ByVal c As Char) As Boolean
            Return Char.IsLetterOrDigit(c) OrElse c = "_"c OrElse AscW(c) >= &H80 OrElse c = "$"c
        End Function

        Friend Shared Function Lex(ByVal sql As String) As List(Of Tok)
            Dim toks As New List(Of Tok)
            Dim i As Integer = 0
            Dim n As Integer = sql.Length
            While i < n
                Dim c As Char = sql(i)
                If Char.IsWhiteSpace(c) AndAlso c <> ChrW(&H3000) Then
                    i += 1
                ElseIf c = "'"c OrElse c = """"c Then
                    Dim sb As New StringBuilder()
                    ' An unclosed quote, [ or # makes the token run to the end of the text here,
                    ' unlike Jet, which rejects the statement with a syntax error.
                    Dim j As Integer = i + 1
                    While j < n
                        If sql(j) = c Then
                            If j + 1 < n AndAlso sql(j + 1) = c Then
                                sb.Append(c)
                                j += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        sb.Append(sql(j))
                        j += 1
                    End While
                    toks.Add(New Tok(TK.Str, Quote(sb.ToString())))
                    i = j + 1
                ElseIf c = "["c Then
                    Dim j As Integer = sql.IndexOf("]"c, i)
                    If j < 0 Then j = n - 1
                    Dim t As New Tok(TK.Ident, sql.Substring(i, j - i + 1))
                    t.Quoted = True
                    toks.Add(t)
                    i = j + 1
                ElseIf c = "#"c Then
                    Dim j As Integer = sql.IndexOf("#"c, i + 1)
                    If j < 0 Then j = n
                    Dim lit As String = sql.Substring(i + 1, j - i - 1)
                    Dim stored As Object = ToStoredDate(lit)
                    toks.Add(New Tok(TK.Str, Quote(CStr(stored))))
                    i = j + 1
                ElseIf (c = ":"c OrElse c = "@"c OrElse c = "?"c) AndAlso i + 1 < n AndAlso IsNameChar(sql(i + 1)) Then
                    Dim j As Integer = i + 1
                    While j < n AndAlso IsNameChar(sql(j))
                        j += 1
                    End While
                    toks.Add(New Tok(TK.Param, sql.Substring(i, j - i)))
                    i = j
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1)) AndAlso (toks.Count = 0 OrElse toks(toks.Count - 1).Kind <> TK.Ident)) Then
                    Dim j As Integer = i
                    While j < n AndAlso (Char.IsDigit(sql(j)) OrElse sql(j) = "."c) AndAlso AscW(sql(j)) < &H80
                        j += 1
                    End While
                    If j < n AndAlso IsNameChar(sql(j)) AndAlso Not (sql(j) = "E"c OrElse sql(j) = "e"c) Then
                        ' a name that starts with a digit
                        While j < n AndAlso IsNameChar(sql(j))
                            j += 1
                        End While
                        toks.Add(New Tok(TK.Ident, sql.Substring(i, j - i)))
                    Else
                        toks.Add(New Tok(TK.Num, sql.Substring(i, j - i)))
                    End If
                    i = j
                ElseIf IsNameChar(c) Then
                    Dim j As Integer = i
                    While j < n AndAlso IsNameChar(sql(j))
                        j += 1
                    End While
                    toks.Add(New Tok(TK.Ident, sql.Substring(i, j - i)))
                    i = j
                ElseIf c = ","c Then
                    toks.Add(New Tok(TK.Comma, ","))
                    i += 1
                Else
                    Dim two As String = If(i + 1 < n, sql.Substring(i, 2), "")
                    If two = "<>" OrElse two = "<=" OrElse two = ">=" OrElse two = "!=" OrElse two = "||" Then
                        toks.Add(New Tok(TK.Op, two))
                        i += 2
                    Else
                        toks.Add(New Tok(TK.Op, c.ToString()))
                        i += 1
                    End If
                End If
            End While
            Return toks
        End Function

        Friend Shared Function Quote(ByVal s As String) As String
            Return "'" & s.Replace("'", "''") & "'"
        End Function

        Friend Shared Function Parse(ByVal toks As List(Of Tok)) As Grp
            Dim pos As Integer = 0
            Return ParseGroup(toks, pos)
        End Function

        Private Shared Function ParseGroup(ByVal toks As List(Of Tok), ByRef pos As Integer) As Grp
            Dim g As New Grp()
            While pos < toks.Count
                Dim t As Tok = toks(pos)
                pos += 1
                If t.Kind = TK.Op AndAlso t.Text = "(" Then
                    g.Add(ParseGroup(toks, pos))
                ElseIf t.Kind = TK.Op AndAlso t.Text = ")" Then
                    Return g
                Else
                    g.Add(t)
                End If
            End While
            Return g
        End Function

        Friend Shared Function Render(ByVal g As Grp) As String
            Dim sb As New StringBuilder()
            RenderTo(g, sb)
            Return sb.ToString()
        End Function

        Private Shared Sub RenderTo(ByVal items As IEnumerable(Of Object), ByVal sb As StringBuilder)
            Dim first As Boolean = True
            For Each o As Object In items
                If Not first Then sb.Append(" "c)
                first = False
                Dim sub1 As Grp = TryCast(o, Grp)
                If sub1 IsNot Nothing Then
                    sb.Append("("c)
                    RenderTo(sub1, sb)
                    sb.Append(")"c)
                Else
                    sb.Append(DirectCast(o, Tok).Text)
                End If
            Next
        End Sub

        Private Shared Function RenderItems(ByVal items As IEnumerable(Of Object)) As String
            Dim sb As New StringBuilder()
            RenderTo(items, sb)
            Return sb.ToString()
        End Function
#End Region

#Region "Helpers"
        Private Shared Function IsWord(ByVal o As Object, ByVal word As String) As Boolean
            Dim t As Tok = TryCast(o, Tok)
            Return t IsNot Nothing AndAlso Not t.Quoted AndAlso (t.Kind = TK.Ident OrElse t.Kind = TK.Op) AndAlso String.Equals(t.Text, word, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Shared Function IsOp(ByVal o As Object, ByVal op As String) As Boolean
            Dim t As Tok = TryCast(o, Tok)
            Return t IsNot Nothing AndAlso t.Kind = TK.Op AndAlso t.Text = op
        End Function

        Private Shared Function IsComma(ByVal o As Object) As Boolean
            Dim t As Tok = TryCast(o, Tok)
            Return t IsNot Nothing AndAlso t.Kind = TK.Comma
        End Function

        Private Shared Function IndexOfWord(ByVal g As List(Of Object), ByVal word As String, ByVal start As Integer, ByVal last As Integer) As Integer
            For i As Integer = start To last - 1
                If IsWord(g(i), word) Then Return i
            Next
            Return -1
        End Function

        ''' <summary>Splits items at commas of this level.</summary>
        Private Shared Function SplitCommas(ByVal items As List(Of Object)) As List(Of List(Of Object))
            Dim parts As New List(Of List(Of Object))
            Dim cur As New List(Of Object)
            For Each o As Object In items
                Dim t As Tok = TryCast(o, Tok)
                If t IsNot Nothing AndAlso t.Kind = TK.Comma Then
                    parts.Add(cur)
                    cur = New List(Of Object)
                Else
                    cur.Add(o)
                End If
            Next
            parts.Add(cur)
            Return parts
        End Function

        Private Shared Function JoinCommas(ByVal parts As IEnumerable(Of List(Of Object))) As Grp
            Dim g As New Grp()
            For Each p As List(Of Object) In parts
                If g.Count > 0 Then g.Add(New Tok(TK.Comma, ","))
                g.AddRange(p)
            Next
            Return g
        End Function

        Private Shared Function Ident(ByVal text As String) As Tok
            Return New Tok(TK.Ident, text)
        End Function
#End Region

        ''' <summary>Rewrites one Jet statement for SQLite against the given schema.</summary>
        Public Shared Function Rewrite(ByVal sql As String, ByVal schema As JetSchema) As Result
            Dim r As New Result()
            Dim root As Grp = Parse(Lex(sql))
            ' drop a trailing ";"
            While root.Count > 0 AndAlso IsOp(root(root.Count - 1), ";")
                root.RemoveAt(root.Count - 1)
            End While
            If root.Count = 0 Then
                r.NoOp = True
                r.Text = ""
                Return r
            End If
            If IsWord(root(0), "ALTER") OrElse IsWord(root(0), "CREATE") OrElse IsWord(root(0), "DROP") Then r.ChangesSchema = True
            r.Columns = JetTypes.OfSelect(root, schema)
            If Not RewriteStatement(root, schema, r) Then Return r
            CollectTables(root, schema, r.Tables)
            ' LIKE patterns go through unchanged, so SQLite reads % and _ as the wildcards, unlike
            ' Jet through DAO, which matches with * and ?.
            RewriteLevel(root, schema, r)
            FinishParameters(root, schema, r)
            r.Text = Render(root)
            Return r
        End Function

#Region "Statement forms"
        ''' <summary>Jet statement forms SQLite writes differently. False when nothing is left to run.</summary>
        Private Shared Function RewriteStatement(ByVal root As Grp, ByVal schema As JetSchema, ByVal r As Result) As Boolean
            ' ALTER TABLE t ALTER COLUMN c type: SQLite has neither the statement nor the column sizes it sets;
            ' COUNTER(1,1) / Identity(1,1) restarts the AutoNumber.
            If IsWord(root(0), "ALTER") AndAlso root.Count >= 5 AndAlso IsWord(root(3), "ALTER") Then
                Dim tableName As String = If(schema.TableName(DirectCast(root(2), Tok).Name), DirectCast(root(2), Tok).Name)
                For i As Integer = 4 To root.Count - 1
                    If IsWord(root(i), "COUNTER") OrElse IsWord(root(i), "IDENTITY") Then
                        root.Clear()
                        root.AddRange(Parse(Lex("DELETE FROM sqlite_sequence WHERE name = " & Quote(tableName))))
                        r.ChangesSchema = False
                        Return True
                    End If
                Next
                r.NoOp = True
                r.Text = ""
                Return False
            End If
            ' CREATE TABLE with Jet's COUNTER type: an AutoNumber column.
            If IsWord(root(0), "CREATE") AndAlso root.Count >= 4 AndAlso TypeOf root(3) Is Grp Then
                Dim cols As List(Of List(Of Object)) = SplitCommas(DirectCast(root(3), Grp))
                For Each col As List(Of Object) In cols
                    Dim k As Integer = col.FindIndex(Function(o) IsWord(o, "COUNTER"))
                    If k >= 0 Then
                        col.RemoveRange(k, col.Count - k)
                        col.AddRange(Lex("INTEGER PRIMARY KEY AUTOINCREMENT"))
                    End If
                Next
                root(3) = JoinCommas(cols)
            End If
            ' DELETE * FROM t, DELETE t.* FROM t, DELETE t WHERE ...
            If IsWord(root(0), "DELETE") AndAlso root.Count >= 2 Then
                If IsOp(root(1), "*") Then
                    root.RemoveAt(1)
                ElseIf root.Count >= 4 AndAlso IsOp(root(2), ".") AndAlso IsOp(root(3), "*") Then
                    root.RemoveRange(1, 3)
                ElseIf TypeOf root(1) Is Tok AndAlso DirectCast(root(1), Tok).Kind = TK.Ident AndAlso Not IsWord(root(1), "FROM") Then
                    If root.Count = 2 OrElse IsWord(root(2), "WHERE") Then root.Insert(1, Ident("FROM"))
                End If
            End If
            ' UPDATE a INNER JOIN b ON cond SET ... [WHERE w] → UPDATE a SET ... FROM b WHERE cond AND (w)
            If IsWord(root(0), "UPDATE") Then
                Dim setAt As Integer = IndexOfWord(root, "SET", 1, root.Count)
                Dim joinAt As Integer = IndexOfWord(root, "JOIN", 1, If(setAt < 0, root.Count, setAt))
                If setAt > 0 AndAlso joinAt > 0 Then RewriteUpdateJoin(root, setAt, r)
            End If
            ' SELECT ... INTO t FROM ... → CREATE TABLE t AS SELECT ... FROM ...
            If IsWord(root(0), "SELECT") Then
                Dim intoAt As Integer = IndexOfWord(root, "INTO", 1, root.Count)
                Dim fromAt As Integer = IndexOfWord(root, "FROM", 1, root.Count)
                If intoAt > 0 AndAlso (fromAt < 0 OrElse intoAt < fromAt) Then
                    Dim target As Object = root(intoAt + 1)
                    root.RemoveRange(intoAt, 2)
                    root.InsertRange(0, New Object() {Ident("CREATE"), Ident("TABLE"), target, Ident("AS")})
                    r.ChangesSchema = True
                End If
            End If
            Return True
        End Function

        Private Shared Sub RewriteUpdateJoin(ByVal root As Grp, ByVal setAt As Integer, ByVal r As Result)
            ' target: the first table (with its alias, if any)
            Dim sourceEnd As Integer = setAt
            Dim whereAt As Integer = IndexOfWord(root, "WHERE", setAt, root.Count)
            Dim source As List(Of Object) = root.GetRange(1, sourceEnd - 1)
            Dim assigns As List(Of Object) = root.GetRange(setAt + 1, If(whereAt < 0, root.Count, whereAt) - setAt - 1)
            Dim cond As List(Of Object) = If(whereAt < 0, New List(Of Object), root.GetRange(whereAt + 1, root.Count - whereAt - 1))
            ' the join chain may sit in parentheses: (a INNER JOIN b ON ...) 
            While source.Count = 1 AndAlso TypeOf source(0) Is Grp
                source = New List(Of Object)(DirectCast(source(0), Grp))
            End While
            Dim joinAt As Integer = source.FindIndex(Function(o) IsWord(o, "JOIN"))
            Dim kindAt As Integer = joinAt - 1
            While kindAt > 0 AndAlso (IsWord(source(kindAt), "INNER") OrElse IsWord(source(kindAt), "LEFT") OrElse IsWord(source(kindAt), "OUTER") OrElse IsWord(source(kindAt), "RIGHT"))
                kindAt -= 1
            End While
            Dim target As List(Of Object) = source.GetRange(0, kindAt + 1)
            Dim targetName As String = DirectCast(target(target.Count - 1), Tok).Name
            Dim rest As List(Of Object) = source.GetRange(joinAt + 1, source.Count - joinAt - 1)
            Dim onAt As Integer = rest.FindIndex(Function(o) IsWord(o, "ON"))
            Dim others As List(Of Object) = rest.GetRange(0, onAt)
            Dim onCond As List(Of Object) = rest.GetRange(onAt + 1, rest.Count - onAt - 1)
            ' SET t.c = ... → SET c = ...
            Dim parts As List(Of List(Of Object)) = SplitCommas(assigns)
            For Each p As List(Of Object) In parts
                If p.Count >= 3 AndAlso IsOp(p(1), ".") Then p.RemoveRange(0, 2)
            Next
            Dim text As New StringBuilder()
            text.Append("UPDATE ").Append(RenderItems(target)).Append(" SET ").Append(Render(JoinCommas(parts)))
            text.Append(" FROM ").Append(RenderItems(others)).Append(" WHERE (").Append(RenderItems(onCond)).Append(")")
            If cond.Count > 0 Then text.Append(" AND (").Append(RenderItems(cond)).Append(")")
            root.Clear()
            root.AddRange(Parse(Lex(text.ToString())))
        End Sub
#End Region

#Region "Levels"
        ''' <summary>Rewrites one parenthesised level after its inner levels.</summary>
        Private Shared Sub RewriteLevel(ByVal g As Grp, ByVal schema As JetSchema, ByVal r As Result)
            For Each o As Object In g
                If TypeOf o Is Grp Then RewriteLevel(DirectCast(o, Grp), schema, r)
            Next
            Dim isCreate As Boolean = g.Count > 0 AndAlso (IsWord(g(0), "CREATE") OrElse IsWord(g(0), "ALTER"))
            For i As Integer = 0 To g.Count - 1
                Dim t As Tok = TryCast(g(i), Tok)
                If t Is Nothing OrElse t.Kind <> TK.Ident OrElse t.Quoted Then Continue For
                Dim nextIsGroup As Boolean = i + 1 < g.Count AndAlso TypeOf g(i + 1) Is Grp
                Dim prevIsDot As Boolean = i > 0 AndAlso IsOp(g(i - 1), ".")
                Dim u As String = t.Upper
                If u = "DISTINCTROW" Then
                    t.Text = "DISTINCT"
                ElseIf nextIsGroup AndAlso Not prevIsDot AndAlso Functions.ContainsKey(u) AndAlso Not isCreate Then
                    t.Text = Functions(u)
                    ' Max(SELECT ...) → Max((SELECT ...))
                ElseIf (u = "YES" OrElse u = "TRUE" OrElse u = "NO" OrElse u = "FALSE") AndAlso Not nextIsGroup AndAlso Not prevIsDot _
                    AndAlso Not (i > 0 AndAlso IsWord(g(i - 1), "AS")) AndAlso Not (i + 1 < g.Count AndAlso IsOp(g(i + 1), ".")) _
                    AndAlso Not schema.IsKnown(t.Name) AndAlso Not isCreate Then
                    t.Kind = TK.Num
                    t.Text = If(u = "YES" OrElse u = "TRUE", "-1", "0")
                End If
            Next
            ' an aggregate over a bare sub-query: Max(SELECT ...) → Max((SELECT ...))
            For i As Integer = 0 To g.Count - 2
                Dim t As Tok = TryCast(g(i), Tok)
                Dim inner As Grp = TryCast(g(i + 1), Grp)
                If t IsNot Nothing AndAlso inner IsNot Nothing AndAlso t.Kind = TK.Ident AndAlso Not Boundaries.Contains(t.Text) _
                    AndAlso inner.Count > 0 AndAlso IsWord(inner(0), "SELECT") Then
                    g(i + 1) = New Grp(New Object() {inner})
                End If
            Next
            OrderByTableColumns(g, schema)
            FoldNames(g, schema, r)
            DropGroupByNumbers(g)
            If Not isCreate Then RewriteOperators(g)
            CompareInAsJet(g)
            RewriteTop(g)
        End Sub

        ''' <summary>
        ''' ORDER BY a name that is both a select alias and a column of the FROM tables: Jet sorts by the
        ''' table's column, SQLite by the alias; the name is qualified with its table.
        ''' </summary>
        Private Shared Sub OrderByTableColumns(ByVal g As Grp, ByVal schema As JetSchema)
            Dim selectAt As Integer = g.FindIndex(Function(o) IsWord(o, "SELECT"))
            If selectAt < 0 OrElse g.Exists(Function(o) IsWord(o, "UNION")) Then Return
            Dim fromAt As Integer = IndexOfWord(g, "FROM", selectAt + 1, g.Count)
            Dim orderAt As Integer = If(fromAt < 0, -1, IndexOfWord(g, "ORDER", fromAt + 1, g.Count))
            If orderAt < 0 OrElse orderAt + 1 >= g.Count OrElse Not IsWord(g(orderAt + 1), "BY") Then Return
            Dim aliases As New HashSet(Of String)
            For Each item As List(Of Object) In SplitCommas(g.GetRange(selectAt + 1, fromAt - selectAt - 1))
                If item.Count >= 3 AndAlso IsWord(item(item.Count - 2), "AS") AndAlso TypeOf item(item.Count - 1) Is Tok Then aliases.Add(FoldName(DirectCast(item(item.Count - 1), Tok).Name))
            Next
            Dim sourceEnd As Integer = fromAt + 1
            While sourceEnd < orderAt AndAlso Not (IsWord(g(sourceEnd), "WHERE") OrElse IsWord(g(sourceEnd), "GROUP") OrElse IsWord(g(sourceEnd), "HAVING"))
                sourceEnd += 1
            End While
            Dim sources As New List(Of Object)
            For Each o As Object In g.GetRange(fromAt + 1, sourceEnd - fromAt - 1)
                Dim inner As Grp = TryCast(o, Grp)
                If inner Is Nothing Then
                    sources.Add(o)
                ElseIf inner.Count > 0 AndAlso Not IsWord(inner(0), "SELECT") Then
                    Flatten(inner, sources)
                End If
            Next
            For k As Integer = g.Count - 1 To orderAt + 2 Step -1
                Dim key As Tok = TryCast(g(k), Tok)
                If key Is Nothing OrElse key.Kind <> TK.Ident OrElse Not aliases.Contains(FoldName(key.Name)) Then Continue For
                If Not (IsWord(g(k - 1), "BY") OrElse IsComma(g(k - 1))) Then Continue For
                If k + 1 < g.Count AndAlso Not (IsWord(g(k + 1), "ASC") OrElse IsWord(g(k + 1), "DESC") OrElse IsComma(g(k + 1))) Then Continue For
                For s As Integer = 0 To sources.Count - 1
                    Dim t As Tok = TryCast(sources(s), Tok)
                    If t Is Nothing OrElse t.Kind <> TK.Ident OrElse (s > 0 AndAlso IsOp(sources(s - 1), ".")) Then Continue For
                    Dim table As String = schema.TableName(t.Name)
                    If table Is Nothing OrElse schema.ColumnTypeOf(table, key.Name) Is Nothing Then Continue For
                    Dim qualifier As Tok = t
                    If s + 2 < sources.Count AndAlso IsWord(sources(s + 1), "AS") Then
                        qualifier = DirectCast(sources(s + 2), Tok)
                    ElseIf s + 1 < sources.Count AndAlso TypeOf sources(s + 1) Is Tok AndAlso DirectCast(sources(s + 1), Tok).Kind = TK.Ident AndAlso Not Boundaries.Contains(DirectCast(sources(s + 1), Tok).Text) Then
                        qualifier = DirectCast(sources(s + 1), Tok)
                    End If
                    g.InsertRange(k, New Object() {New Tok(TK.Ident, qualifier.Text) With {.Quoted = qualifier.Quoted}, New Tok(TK.Op, ".")})
                    Exit For
                Next
            Next
        End Sub

        ''' <summary>Full- and half-width spellings of a table or column name → the schema's spelling.</summary>
        Private Shared Sub FoldNames(ByVal g As Grp, ByVal schema As JetSchema, ByVal r As Result)
            For i As Integer = 0 To g.Count - 1
                Dim t As Tok = TryCast(g(i), Tok)
                If t Is Nothing OrElse t.Kind <> TK.Ident Then Continue For
                Dim name As String = t.Name
                Dim canon As String = schema.Resolve(name, r.Tables)
                If canon Is Nothing OrElse canon = name Then Continue For
                t.Text = "[" & canon & "]"
                t.Quoted = True
                r.CallerNames(canon) = name
            Next
        End Sub

        ''' <summary>Jet groups by a bare number as by a constant; SQLite would read it as a column position.</summary>
        Private Shared Sub DropGroupByNumbers(ByVal g As Grp)
            For i As Integer = 0 To g.Count - 2
                If Not (IsWord(g(i), "GROUP") AndAlso IsWord(g(i + 1), "BY")) Then Continue For
                Dim j As Integer = i + 2
                While j < g.Count AndAlso Not (IsWord(g(j), "HAVING") OrElse IsWord(g(j), "ORDER") OrElse IsWord(g(j), "UNION") OrElse IsWord(g(j), "LIMIT"))
                    Dim t As Tok = TryCast(g(j), Tok)
                    If t IsNot Nothing AndAlso t.Kind = TK.Num AndAlso (IsOp(g(j - 1), ",") OrElse IsWord(g(j - 1), "BY") OrElse g(j - 1) Is Nothing OrElse (TypeOf g(j - 1) Is Tok AndAlso DirectCast(g(j - 1), Tok).Kind = TK.Comma)) _
                        AndAlso (j + 1 >= g.Count OrElse (TypeOf g(j + 1) Is Tok AndAlso (DirectCast(g(j + 1), Tok).Kind = TK.Comma OrElse IsWord(g(j + 1), "HAVING") OrElse IsWord(g(j + 1), "ORDER") OrElse IsWord(g(j + 1), "UNION")))) Then
                        t.Kind = TK.Str
                        t.Text = Quote(t.Text)
                    End If
                    j += 1
                End While
            Next
        End Sub
#End Region

#Region "Operators"
        ''' <summary>'&amp;' joins text with Null as empty, '+' adds numbers or joins text, '/' divides as reals.</summary>
        Private Shared Sub RewriteOperators(ByVal g As Grp)
            ' Only &, + and / are rewritten here; Jet's \ (integer division), Mod and ^ go through
            ' as written, unlike Jet, which evaluates them as arithmetic.
            Dim result As New List(Of Object)
            Dim segment As New List(Of Object)
            Dim afterTop As Boolean = False
            For Each o As Object In g
                Dim t As Tok = TryCast(o, Tok)
                Dim isTopCount As Boolean = afterTop AndAlso t IsNot Nothing AndAlso t.Kind = TK.Num
                afterTop = IsWord(o, "TOP")
                If t IsNot Nothing AndAlso (isTopCount OrElse t.Kind = TK.Comma OrElse (Not t.Quoted AndAlso (t.Kind = TK.Ident OrElse t.Kind = TK.Op) AndAlso Boundaries.Contains(t.Text))) Then
                    result.AddRange(RewriteSegment(segment))
                    segment.Clear()
                    result.Add(o)
                Else
                    segment.Add(o)
                End If
            Next
            result.AddRange(RewriteSegment(segment))
            g.Clear()
            g.AddRange(result)
        End Sub

        Private Shared Function IsArith(ByVal o As Object) As Boolean
            Dim t As Tok = TryCast(o, Tok)
            Return t IsNot Nothing AndAlso t.Kind = TK.Op AndAlso (t.Text = "+" OrElse t.Text = "-" OrElse t.Text = "*" OrElse t.Text = "/" OrElse t.Text = "&" OrElse t.Text = "||")
        End Function

        Private Shared Function RewriteSegment(ByVal seg As List(Of Object)) As List(Of Object)
            If seg.Count < 2 Then Return New List(Of Object)(seg)
            ' '/' → '* 1.0 /'
            Dim withDiv As New List(Of Object)
            For Each o As Object In seg
                If IsOp(o, "/") Then
                    withDiv.Add(New Tok(TK.Op, "*"))
                    withDiv.Add(New Tok(TK.Num, "1.0"))
                End If
                withDiv.Add(o)
            Next
            ' split at '&'
            Dim parts As New List(Of List(Of Object))
            Dim cur As New List(Of Object)
            For Each o As Object In withDiv
                If IsOp(o, "&") Then
                    parts.Add(cur)
                    cur = New List(Of Object)
                Else
                    cur.Add(o)
                End If
            Next
            parts.Add(cur)
            For k As Integer = 0 To parts.Count - 1
                parts(k) = RewritePlus(parts(k))
            Next
            If parts.Count = 1 Then Return parts(0)
            Return New List(Of Object) From {Ident("jet_cat"), JoinCommas(parts)}
        End Function

        Private Shared Function RewritePlus(ByVal part As List(Of Object)) As List(Of Object)
            If Not part.Exists(Function(o) IsOp(o, "+")) Then Return part
            Dim acc As New List(Of Object)
            Dim term As New List(Of Object)
            Dim pendingOp As String = Nothing
            For i As Integer = 0 To part.Count - 1
                Dim o As Object = part(i)
                Dim binary As Boolean = (IsOp(o, "+") OrElse IsOp(o, "-")) AndAlso i > 0 AndAlso Not IsArith(part(i - 1))
                If binary Then
                    acc = Combine(acc, pendingOp, term)
                    pendingOp = DirectCast(o, Tok).Text
                    term = New List(Of Object)
                Else
                    term.Add(o)
                End If
            Next
            Return Combine(acc, pendingOp, term)
        End Function

        Private Shared Function Combine(ByVal acc As List(Of Object), ByVal op As String, ByVal term As List(Of Object)) As List(Of Object)
            If op Is Nothing Then Return term
            If op = "+" Then
                Return New List(Of Object) From {Ident("jet_plus"), JoinCommas(New List(Of Object)() {acc, term})}
            End If
            Dim r As New List(Of Object)(acc)
            r.Add(New Tok(TK.Op, "-"))
            r.AddRange(term)
            Return r
        End Function
#End Region

#Region "IN"
        ''' <summary>
        ''' x IN (SELECT y ...): Jet matches the text '12' that CStr gives with the number 12; both sides
        ''' are compared as Jet's text of the value.
        ''' </summary>
        Private Shared Sub CompareInAsJet(ByVal g As Grp)
            For i As Integer = 1 To g.Count - 2
                If Not IsWord(g(i), "IN") Then Continue For
                Dim inner As Grp = TryCast(g(i + 1), Grp)
                If inner Is Nothing OrElse inner.Count = 0 OrElse Not IsWord(inner(0), "SELECT") Then Continue For
                ' the left operand: back to the previous boundary (NOT, AND, a comparison, a comma, ...)
                Dim start As Integer = i
                While start > 0
                    Dim t As Tok = TryCast(g(start - 1), Tok)
                    If t IsNot Nothing AndAlso (t.Kind = TK.Comma OrElse (Not t.Quoted AndAlso (t.Kind = TK.Ident OrElse t.Kind = TK.Op) AndAlso Boundaries.Contains(t.Text))) Then Exit While
                    start -= 1
                End While
                If start = i Then Continue For
                If Not KeySelectItems(inner) Then Continue For
                Dim lhs As New Grp(g.GetRange(start, i - start))
                g.RemoveRange(start, i - start)
                g.Insert(start, lhs)
                g.Insert(start, Ident("jet_key"))
            Next
        End Sub

        ''' <summary>Wraps the one select item of each SELECT of a sub-query in jet_key(); False when it has *.</summary>
        Private Shared Function KeySelectItems(ByVal inner As Grp) As Boolean
            Dim k As Integer = 0
            While k < inner.Count
                If IsWord(inner(k), "SELECT") Then
                    Dim first As Integer = k + 1
                    While first < inner.Count AndAlso (IsWord(inner(first), "DISTINCT") OrElse IsWord(inner(first), "ALL"))
                        first += 1
                    End While
                    If first + 1 < inner.Count AndAlso IsWord(inner(first), "TOP") Then first += 2
                    Dim last As Integer = IndexOfWord(inner, "FROM", first, inner.Count)
                    If last < 0 Then last = inner.Count
                    If last - first >= 2 AndAlso IsWord(inner(last - 2), "AS") Then last -= 2
                    If last <= first OrElse IsOp(inner(last - 1), "*") Then Return False
                    Dim item As New Grp(inner.GetRange(first, last - first))
                    inner.RemoveRange(first, last - first)
                    inner.Insert(first, item)
                    inner.Insert(first, Ident("jet_key"))
                    k = first + 2
                Else
                    k += 1
                End If
            End While
            Return True
        End Function
#End Region

#Region "TOP"
        ''' <summary>Jet's TOP n: the first n rows in ORDER BY order and every row tied with the n-th.</summary>
        Private Shared Sub RewriteTop(ByVal g As Grp)
            Dim hasUnion As Boolean = g.Exists(Function(o) IsWord(o, "UNION"))
            Dim i As Integer = 0
            While i < g.Count
                If Not IsWord(g(i), "SELECT") Then
                    i += 1
                    Continue While
                End If
                Dim coreEnd As Integer = IndexOfWord(g, "UNION", i + 1, g.Count)
                If coreEnd < 0 Then coreEnd = g.Count
                Dim topAt As Integer = i + 1
                Dim distinct As Boolean = False
                If topAt < coreEnd AndAlso (IsWord(g(topAt), "DISTINCT") OrElse IsWord(g(topAt), "ALL")) Then
                    distinct = IsWord(g(topAt), "DISTINCT")
                    topAt += 1
                End If
                ' TOP n PERCENT is taken as TOP n here, with PERCENT left at the head of the
                ' select list, unlike Jet, which returns that percentage of the rows.
                If topAt + 1 < coreEnd AndAlso IsWord(g(topAt), "TOP") AndAlso TypeOf g(topAt + 1) Is Tok AndAlso DirectCast(g(topAt + 1), Tok).Kind = TK.Num Then
                    Dim n As String = DirectCast(g(topAt + 1), Tok).Text
                    Dim core As List(Of Object) = g.GetRange(topAt + 2, coreEnd - topAt - 2)
                    Dim text As String = TopCore(core, distinct, n)
                    If hasUnion Then text = "SELECT * FROM (" & text & ")"
                    Dim replacement As Grp = Parse(Lex(text))
                    g.RemoveRange(i, coreEnd - i)
                    g.InsertRange(i, replacement)
                    i += replacement.Count
                Else
                    i = coreEnd
                End If
            End While
        End Sub

        Private Shared Function TopCore(ByVal core As List(Of Object), ByVal distinct As Boolean, ByVal n As String) As String
            Dim fromAt As Integer = IndexOfWord(core, "FROM", 0, core.Count)
            If fromAt < 0 Then fromAt = core.Count
            Dim orderAt As Integer = -1
            For k As Integer = core.Count - 2 To fromAt Step -1
                If IsWord(core(k), "ORDER") AndAlso IsWord(core(k + 1), "BY") Then
                    orderAt = k
                    Exit For
                End If
            Next
            Dim head As String = "SELECT " & If(distinct, "DISTINCT ", "")
            If orderAt < 0 Then
                Return head & RenderItems(core) & " LIMIT " & n
            End If
            Dim items As List(Of List(Of Object)) = SplitCommas(core.GetRange(0, fromAt))
            Dim middle As String = RenderItems(core.GetRange(fromAt, orderAt - fromAt))
            Dim keys As List(Of List(Of Object)) = SplitCommas(core.GetRange(orderAt + 2, core.Count - orderAt - 2))
            Dim hasStar As Boolean = items.Exists(Function(it) it.Count > 0 AndAlso IsOp(it(it.Count - 1), "*"))
            Dim inner As New StringBuilder(head)
            Dim outer As New StringBuilder()
            For k As Integer = 0 To items.Count - 1
                If k > 0 Then
                    inner.Append(", ")
                    outer.Append(", ")
                End If
                Dim expr As List(Of Object) = items(k)
                If Not hasStar AndAlso expr.Count > 2 AndAlso IsWord(expr(expr.Count - 2), "AS") Then expr = expr.GetRange(0, expr.Count - 2)
                inner.Append(RenderItems(expr))
                If Not hasStar Then
                    inner.Append(" AS __jet_c").Append(k)
                    outer.Append("__jet_c").Append(k).Append(" AS [").Append(OutputName(items(k), k)).Append("]")
                End If
            Next
            If hasStar Then outer.Append("*")
            Dim order As New StringBuilder()
            For k As Integer = 0 To keys.Count - 1
                Dim key As List(Of Object) = keys(k)
                Dim dir As String = ""
                If key.Count > 1 AndAlso (IsWord(key(key.Count - 1), "DESC") OrElse IsWord(key(key.Count - 1), "ASC")) Then
                    dir = " " & DirectCast(key(key.Count - 1), Tok).Text
                    key = key.GetRange(0, key.Count - 1)
                End If
                inner.Append(", ").Append(RenderItems(key)).Append(" AS __jet_k").Append(k)
                If k > 0 Then order.Append(", ")
                order.Append("__jet_k").Append(k).Append(dir)
            Next
            inner.Append(" ").Append(middle)
            Return "SELECT " & outer.ToString() & " FROM (SELECT *, RANK() OVER (ORDER BY " & order.ToString() & ") AS __jet_rank FROM (" &
                inner.ToString() & ")) WHERE __jet_rank <= " & n & " ORDER BY " & order.ToString()
        End Function

        ''' <summary>The column name Jet gives a select item: its alias, else the column's name.</summary>
        Private Shared Function OutputName(ByVal item As List(Of Object), ByVal index As Integer) As String
            Dim last As Tok = TryCast(item(item.Count - 1), Tok)
            If item.Count >= 2 AndAlso IsWord(item(item.Count - 2), "AS") AndAlso last IsNot Nothing Then Return UnQuote(last.Orig)
            If last IsNot Nothing AndAlso last.Kind = TK.Ident AndAlso (item.Count = 1 OrElse (item.Count = 3 AndAlso IsOp(item(1), "."))) Then Return UnQuote(last.Orig)
            Return "Expr" & (1000 + index).ToString(CultureInfo.InvariantCulture)
        End Function

        Private Shared Function UnQuote(ByVal s As String) As String
            If s.StartsWith("[") AndAlso s.EndsWith("]") Then Return s.Substring(1, s.Length - 2)
            Return s
        End Function
#End Region

#Region "Parameters"
        ''' <summary>Numbers the placeholders, notes which ones meet a Date/Time or Text column; text met by a Date/Time column in the stored form.</summary>
        Private Shared Sub FinishParameters(ByVal root As Grp, ByVal schema As JetSchema, ByVal r As Result)
            Dim dateParams As New HashSet(Of Tok)
            Dim textParams As New HashSet(Of Tok)
            ' INSERT INTO t (c1, c2, ...) VALUES (:p1, :p2, ...)
            If root.Count >= 6 AndAlso IsWord(root(0), "INSERT") AndAlso IsWord(root(1), "INTO") Then
                Dim cols As Grp = TryCast(root(3), Grp)
                Dim valuesAt As Integer = IndexOfWord(root, "VALUES", 3, root.Count)
                If cols IsNot Nothing AndAlso valuesAt > 0 AndAlso valuesAt + 1 < root.Count AndAlso TypeOf root(valuesAt + 1) Is Grp Then
                    Dim names As List(Of List(Of Object)) = SplitCommas(cols)
                    Dim vals As List(Of List(Of Object)) = SplitCommas(DirectCast(root(valuesAt + 1), Grp))
                    For k As Integer = 0 To Math.Min(names.Count, vals.Count) - 1
                        If names(k).Count = 1 AndAlso vals(k).Count = 1 AndAlso TypeOf vals(k)(0) Is Tok Then
                            Dim colTok As Tok = TryCast(names(k)(0), Tok)
                            Dim into As New HashSet(Of String) From {schema.TableName(DirectCast(root(2), Tok).Name)}
                            If colTok IsNot Nothing AndAlso schema.IsDateColumn(colTok.Name, into) Then dateParams.Add(DirectCast(vals(k)(0), Tok))
                            If colTok IsNot Nothing AndAlso schema.IsTextColumn(colTok.Name, into) Then textParams.Add(DirectCast(vals(k)(0), Tok))
                        End If
                    Next
                End If
            End If
            Dim flat As New List(Of Object)
            Flatten(root, flat)
            Dim index As Integer = 0
            For k As Integer = 0 To flat.Count - 1
                Dim t As Tok = TryCast(flat(k), Tok)
                If t Is Nothing OrElse (t.Kind <> TK.Param AndAlso t.Kind <> TK.Str) Then Continue For
                Dim isDate As Boolean = dateParams.Contains(t)
                Dim isText As Boolean = textParams.Contains(t)
                If k >= 2 AndAlso TypeOf flat(k - 1) Is Tok AndAlso Comparisons.Contains(DirectCast(flat(k - 1), Tok).Text) Then
                    isDate = isDate OrElse IsDateRef(flat(k - 2), schema, r.Tables)
                    isText = isText OrElse IsTextRef(flat(k - 2), schema, r.Tables)
                End If
                If k + 2 < flat.Count AndAlso TypeOf flat(k + 1) Is Tok AndAlso Comparisons.Contains(DirectCast(flat(k + 1), Tok).Text) Then
                    isDate = isDate OrElse IsDateRef(flat(k + 2), schema, r.Tables)
                    isText = isText OrElse IsTextRef(flat(k + 2), schema, r.Tables)
                End If
                If t.Kind = TK.Str Then
                    Dim stored As Object = If(isDate, ToStoredDate(t.Text.Substring(1, t.Text.Length - 2).Replace("''", "'")), Nothing)
                    If TypeOf stored Is String Then t.Text = Quote(CStr(stored))
                    Continue For
                End If
                r.Parameters.Add(t.Text.Substring(1))
                r.DateParameters.Add(isDate)
                r.TextParameters.Add(isText)
                t.Text = "@jp" & index.ToString(CultureInfo.InvariantCulture)
                index += 1
            Next
        End Sub

        Private Shared Function IsDateRef(ByVal o As Object, ByVal schema As JetSchema, ByVal tables As HashSet(Of String)) As Boolean
            Dim t As Tok = TryCast(o, Tok)
            Return t IsNot Nothing AndAlso t.Kind = TK.Ident AndAlso schema.IsDateColumn(t.Name, tables)
        End Function

        Private Shared Function IsTextRef(ByVal o As Object, ByVal schema As JetSchema, ByVal tables As HashSet(Of String)) As Boolean
            Dim t As Tok = TryCast(o, Tok)
            Return t IsNot Nothing AndAlso t.Kind = TK.Ident AndAlso schema.IsTextColumn(t.Name, tables)
        End Function

        Private Shared Sub CollectTables(ByVal g As Grp, ByVal schema As JetSchema, ByVal tables As HashSet(Of String))
            For Each o As Object In g
                If TypeOf o Is Grp Then
                    CollectTables(DirectCast(o, Grp), schema, tables)
                Else
                    Dim t As Tok = DirectCast(o, Tok)
                    If t.Kind = TK.Ident Then
                        Dim table As String = schema.TableName(t.Name)
                        If table IsNot Nothing Then tables.Add(table)
                    End If
                End If
            Next
        End Sub

        Private Shared Sub Flatten(ByVal g As Grp, ByVal flat As List(Of Object))
            For Each o As Object In g
                If TypeOf o Is Grp Then
                    flat.Add(New Tok(TK.Op, "("))
                    Flatten(DirectCast(o, Grp), flat)
                    flat.Add(New Tok(TK.Op, ")"))
                Else
                    flat.Add(o)
                End If
            Next
        End Sub
#End Region

#Region "Dates"
        Private Shared ReadOnly DateForms As String() = {
            "yyyy/M/d H:m:s", "yyyy/M/d H:m", "yyyy/M/d", "yyyy-M-d H:m:s", "yyyy-M-d H:m", "yyyy-M-d",
            "yyyy-M-dTH:m:s", "yyyy/M/d tt h:m:s", "M/d/yyyy H:m:s", "M/d/yyyy", "yyyyMMdd", "yyyy-MM-dd HH:mm:ss.FFFFFFF"}

        Private Shared ReadOnly TimeForms As String() = {"H:m:s", "H:m", "tt h:m:s", "h:m:s tt", "h:m tt"}

        ''' <summary>Jet's zero date: a time of day is stored on it.</summary>
        Public Shared ReadOnly ZeroDate As New DateTime(1899, 12, 30)

        ''' <summary>The one form every Date/Time value is stored in: 'yyyy-MM-dd HH:mm:ss'.</summary>
        Public Shared Function FormatStoredDate(ByVal d As DateTime) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        ''' <summary>A date or time value (DateTime or text) in the stored form; text that is no date is kept; empty → DBNull.</summary>
        Public Shared Function ToStoredDate(ByVal value As Object) As Object
            If value Is Nothing OrElse value Is DBNull.Value Then Return DBNull.Value
            If TypeOf value Is DateTime Then Return FormatStoredDate(DirectCast(value, DateTime))
            Dim s As String = value.ToString().Trim()
            If s.Length = 0 Then Return DBNull.Value
            Dim d As DateTime
            If TryParseDate(s, d) Then Return FormatStoredDate(d)
            Return value
        End Function

        ''' <summary>Reads a date, date and time, or time of day (on the zero date) from text.</summary>
        Public Shared Function TryParseDate(ByVal s As String, ByRef d As DateTime) As Boolean
            s = s.Trim().Normalize(NormalizationForm.FormKC)
            If DateTime.TryParseExact(s, TimeForms, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
                d = ZeroDate.Add(d.TimeOfDay)
                Return True
            End If
            If DateTime.TryParseExact(s, DateForms, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return True
            Return DateTime.TryParse(s, CultureInfo.GetCultureInfo("ja-JP"), DateTimeStyles.None, d)
        End Function
#End Region

    End Class

End Namespace
