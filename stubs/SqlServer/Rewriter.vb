' Stands in for SQL Server (speaks TDS, runs statements on SQLite): rewrites one T-SQL statement into SQLite's dialect.
Imports System.Text

Public Class ColInfo
    Public Name As String
    Public TypeText As String   ' declared type as stored in SQLite, e.g. "DECIMAL REAL(18,2)", "NVARCHAR(50)"
    Public Kind As Kind
    Public IsIdentity As Boolean
End Class

Public Class TableInfo
    Public Name As String
    Public ReadOnly Columns As New List(Of ColInfo)
    Public ReadOnly ByName As New Dictionary(Of String, ColInfo)(StringComparer.OrdinalIgnoreCase)
End Class

Public Interface ISchema
    ''' <summary>A table of the current catalog (catalog Nothing) or of an attached one; Nothing if unknown.</summary>
    Function FindTable(catalog As String, name As String) As TableInfo
    ReadOnly Property CurrentCatalog As String
End Interface

Public Enum VK
    Unknown
    Num
    Text
    Dt
End Enum

Public Enum VF
    Expr
    Lit
    Col
    Param
End Enum

Public Structure VT
    Public Kind As VK
    Public Form As VF
    Public Sub New(k As VK, f As VF)
        Kind = k
        Form = f
    End Sub
End Structure

Public Class Rewriter
    Private ReadOnly T As List(Of Tok)
    Private ReadOnly schema As ISchema
    Private ReadOnly paramKinds As IDictionary(Of String, VK)
    Private ReadOnly tables As New List(Of KeyValuePair(Of String, TableInfo))
    Private ReadOnly assignOps As New HashSet(Of Tok)

    Private Shared ReadOnly CmpOps As New HashSet(Of String) From {"=", "<>", "!=", "<", ">", "<=", ">="}
    ''' <summary>
    ''' SYSDATETIME goes to the same function as GETDATE here, whereas in SQL Server SYSDATETIME
    ''' returns a datetime2 with finer fractional seconds than GETDATE's datetime.
    ''' </summary>
    Private Shared ReadOnly FuncMap As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase) From {
        {"isnull", "coalesce"}, {"len", "tsql_len"}, {"substring", "tsql_substring"}, {"charindex", "tsql_charindex"},
        {"left", "tsql_left"}, {"right", "tsql_right"}, {"round", "tsql_round"}, {"floor", "tsql_floor"},
        {"ceiling", "tsql_ceiling"}, {"getdate", "tsql_getdate"}, {"sysdatetime", "tsql_getdate"}, {"isnumeric", "tsql_isnumeric"},
        {"isdate", "tsql_isdate"}, {"space", "tsql_space"}, {"replicate", "tsql_replicate"}, {"str", "tsql_str"},
        {"newid", "tsql_newid"}, {"avg", "tsql_avg"}, {"scope_identity", "last_insert_rowid"}}
    Private Shared ReadOnly NumFuncs As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "tsql_datepart", "tsql_datediff", "tsql_len", "tsql_charindex", "count", "tsql_isnumeric", "tsql_isdate", "tsql_num",
        "length", "instr", "tsql_round", "tsql_floor", "tsql_ceiling", "abs", "round", "last_insert_rowid", "changes", "sign"}
    Private Shared ReadOnly ArgFuncs As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "sum", "min", "max", "tsql_avg", "coalesce", "ifnull", "nullif"}
    Private Shared ReadOnly DtFuncs As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {"tsql_getdate", "tsql_dateadd", "tsql_dt"}
    Private Shared ReadOnly TextFuncs As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "tsql_left", "tsql_right", "tsql_substring", "upper", "lower", "ltrim", "rtrim", "replace", "tsql_str", "tsql_space",
        "tsql_replicate", "trim", "tsql_newid"}

    Public Sub New(toks As List(Of Tok), schema As ISchema, paramKinds As IDictionary(Of String, VK))
        T = toks
        Me.schema = schema
        Me.paramKinds = paramKinds
    End Sub

    Public Function Rewrite() As String
        FixNames(T, schema.CurrentCatalog)
        FixForms()
        FixFunctions(T)
        FixTop()
        FixSelectAliases()
        CollectTables()
        FixStore()
        FixTyped()
        HintItemKinds()
        Return Render(T)
    End Function

    ''' <summary>Kinds of the outer select's items, as far as known (used to type computed columns that have only NULLs).</summary>
    Public ItemKinds As List(Of VK)

    Private Sub HintItemKinds()
        If T.Count < 2 OrElse Not T(0).IsWord("SELECT") Then Return
        Dim j = SelectListStart(0), k = SelectListEnd(j)
        Dim kinds As New List(Of VK)
        For Each it In SplitItems(T, j, k - 1)
            Dim e = it.E
            If T(e).Kind = TK.Op AndAlso T(e).Text = "*" Then Return
            If e - 1 > it.S AndAlso T(e - 1).IsWord("AS") Then
                e -= 2
            ElseIf e > it.S AndAlso IsIdent(T(e)) AndAlso IsOperandEnd(T(e - 1)) Then
                e -= 1
            End If
            kinds.Add(TypeAt(it.S, e).Kind)
        Next
        ItemKinds = kinds
    End Sub

    ' ---------- structure helpers ----------

    Friend Shared Function MatchClose(L As List(Of Tok), i As Integer) As Integer
        Dim depth = 0
        For k = i To L.Count - 1
            If L(k).Kind = TK.LP Then depth += 1
            If L(k).Kind = TK.RP Then
                depth -= 1
                If depth = 0 Then Return k
            End If
        Next
        Return L.Count - 1
    End Function

    Private Function MatchClose(i As Integer) As Integer
        Return MatchClose(T, i)
    End Function

    Private Function MatchOpen(i As Integer) As Integer
        Dim depth = 0
        For k = i To 0 Step -1
            If T(k).Kind = TK.RP Then depth += 1
            If T(k).Kind = TK.LP Then
                depth -= 1
                If depth = 0 Then Return k
            End If
        Next
        Return 0
    End Function

    Private Function CaseEnd(i As Integer) As Integer
        Dim depth = 0
        For k = i To T.Count - 1
            If T(k).IsWord("CASE") Then depth += 1
            If T(k).IsWord("END") Then
                depth -= 1
                If depth = 0 Then Return k
            End If
        Next
        Return T.Count - 1
    End Function

    Private Function CaseStart(i As Integer) As Integer
        Dim depth = 0
        For k = i To 0 Step -1
            If T(k).IsWord("END") Then depth += 1
            If T(k).IsWord("CASE") Then
                depth -= 1
                If depth = 0 Then Return k
            End If
        Next
        Return 0
    End Function

    Private Shared Function IsName(t As Tok) As Boolean
        Return t.Kind = TK.Word OrElse t.Kind = TK.QId
    End Function

    Private Function ChainStart(j As Integer) As Integer
        Dim k = j
        While k >= 2 AndAlso T(k - 1).Kind = TK.Dot AndAlso IsName(T(k - 2))
            k -= 2
        End While
        Return k
    End Function

    Private Function ChainEnd(j As Integer) As Integer
        Dim k = j
        While k + 2 < T.Count AndAlso T(k + 1).Kind = TK.Dot AndAlso IsName(T(k + 2))
            k += 2
        End While
        Return k
    End Function

    ''' <summary>Splits the range [s, e] at commas of depth 0 into item ranges.</summary>
    Private Shared Function SplitItems(L As List(Of Tok), s As Integer, e As Integer) As List(Of (S As Integer, E As Integer))
        Dim r As New List(Of (S As Integer, E As Integer))
        Dim depth = 0, st = s
        For k = s To e
            If L(k).Kind = TK.LP Then depth += 1
            If L(k).Kind = TK.RP Then depth -= 1
            If depth = 0 AndAlso L(k).Kind = TK.Comma Then r.Add((st, k - 1)) : st = k + 1
        Next
        If st <= e Then r.Add((st, e))
        Return r
    End Function

    ' ---------- names and statement forms ----------

    ''' <summary>X.dbo.T / X..T to X.T (or T in the current catalog); dbo.T to T.</summary>
    Public Shared Sub FixNames(T As List(Of Tok), current As String)
        Dim i = 0
        While i < T.Count
            ' Only a dbo middle or first part is dropped; a two-part name with any other first
            ' part is kept and later read as catalog.table by CollectTables and TableAt, whereas
            ' SQL Server reads a two-part name as schema.table.
            If IsName(T(i)) AndAlso (i = 0 OrElse T(i - 1).Kind <> TK.Dot) AndAlso i + 2 < T.Count AndAlso T(i + 1).Kind = TK.Dot Then
                Dim threePart = (T(i + 2).Kind = TK.Dot AndAlso i + 3 < T.Count AndAlso IsName(T(i + 3))) OrElse
                                (IsName(T(i + 2)) AndAlso T(i + 2).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso
                                 i + 4 < T.Count AndAlso T(i + 3).Kind = TK.Dot AndAlso IsName(T(i + 4)))
                If threePart Then
                    If T(i + 2).Kind = TK.Dot Then T.RemoveAt(i + 2) Else T.RemoveRange(i + 2, 2)
                    If String.Equals(T(i).Text, current, StringComparison.OrdinalIgnoreCase) Then T.RemoveRange(i, 2)
                ElseIf T(i).Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) AndAlso IsName(T(i + 2)) Then
                    T.RemoveRange(i, 2)
                End If
            End If
            i += 1
        End While
    End Sub

    Private Sub FixForms()
        If T.Count > 1 AndAlso T(0).IsWord("DELETE") AndAlso Not T(1).IsWord("FROM") Then T.Insert(1, New Tok(TK.Word, "FROM"))
        If T.Count > 1 AndAlso T(0).IsWord("INSERT") AndAlso Not T(1).IsWord("INTO") Then T.Insert(1, New Tok(TK.Word, "INTO"))
        If T.Count > 1 AndAlso T(0).IsWord("TRUNCATE") AndAlso T(1).IsWord("TABLE") Then T(0) = New Tok(TK.Word, "DELETE") : T(1) = New Tok(TK.Word, "FROM")
        Dim i = 0
        While i < T.Count
            Dim cu = T(i)
            ' @@ROWCOUNT becomes SQLite's changes(), which counts only rows changed by the last
            ' INSERT, UPDATE or DELETE, while SQL Server's @@ROWCOUNT also counts rows a SELECT
            ' returned; @@IDENTITY (and SCOPE_IDENTITY via FuncMap) become last_insert_rowid(), so
            ' the scope difference SQL Server makes between the two is not kept.
            If cu.Kind = TK.Param AndAlso (cu.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase) OrElse cu.Text.Equals("@@ROWCOUNT", StringComparison.OrdinalIgnoreCase)) Then
                T(i) = New Tok(TK.Word, If(cu.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase), "last_insert_rowid", "changes"))
                T.Insert(i + 1, New Tok(TK.LP, "(")) : T.Insert(i + 2, New Tok(TK.RP, ")"))
            ElseIf cu.IsWord("CURRENT_TIMESTAMP") Then
                T(i) = New Tok(TK.Word, "tsql_getdate")
                T.Insert(i + 1, New Tok(TK.LP, "(")) : T.Insert(i + 2, New Tok(TK.RP, ")"))
            ElseIf cu.Kind = TK.Op AndAlso cu.Text = "!<" Then
                T(i) = New Tok(TK.Op, ">=")
            ElseIf cu.Kind = TK.Op AndAlso cu.Text = "!>" Then
                T(i) = New Tok(TK.Op, "<=")
            End If
            i += 1
        End While
    End Sub

    Private Shared Function TypeText(L As List(Of Tok), s As Integer, e As Integer) As String
        Dim sb As New StringBuilder()
        For k = s To e
            If k > s AndAlso IsName(L(k)) AndAlso IsName(L(k - 1)) Then sb.Append(" "c)
            sb.Append(L(k).Text)
        Next
        Return sb.ToString()
    End Function

    ''' <summary>T-SQL functions to SQLite ones or to the tsql_* functions registered by the stand-in.</summary>
    Public Shared Sub FixFunctions(T As List(Of Tok))
        Dim i = 0
        While i < T.Count - 1
            If T(i).Kind = TK.Word AndAlso T(i + 1).Kind = TK.LP AndAlso (i = 0 OrElse T(i - 1).Kind <> TK.Dot) Then
                Dim name = T(i).Text.ToLowerInvariant()
                Dim mapped As String = Nothing
                If FuncMap.TryGetValue(name, mapped) Then
                    T(i) = New Tok(TK.Word, mapped)
                Else
                    Select Case name
                        Case "year", "month", "day"
                            T(i) = New Tok(TK.Word, "tsql_datepart")
                            T.Insert(i + 2, New Tok(TK.Str, name)) : T.Insert(i + 3, New Tok(TK.Comma, ","))
                        Case "datepart", "datename", "datediff", "dateadd"
                            ' DATENAME is sent to the same function as DATEPART with nothing
                            ' marking which was asked for, whereas in SQL Server DATENAME returns
                            ' a character string (a month name, for example) and DATEPART an
                            ' integer.
                            T(i) = New Tok(TK.Word, If(name = "datename", "tsql_datepart", "tsql_" & name))
                            If i + 2 < T.Count AndAlso IsName(T(i + 2)) Then T(i + 2) = New Tok(TK.Str, T(i + 2).Text)
                        Case "convert"
                            T(i) = New Tok(TK.Word, "tsql_convert")
                            Dim close = MatchClose(T, i + 1)
                            Dim items = SplitItems(T, i + 2, close - 1)
                            If items.Count >= 2 Then
                                Dim tt = TypeText(T, items(0).S, items(0).E)
                                T.RemoveRange(items(0).S, items(0).E - items(0).S + 1)
                                T.Insert(i + 2, New Tok(TK.Str, tt))
                            End If
                        Case "cast"
                            T(i) = New Tok(TK.Word, "tsql_convert")
                            Dim close = MatchClose(T, i + 1)
                            Dim depth = 0
                            For k = i + 2 To close - 1
                                If T(k).Kind = TK.LP Then depth += 1
                                If T(k).Kind = TK.RP Then depth -= 1
                                If depth = 0 AndAlso T(k).IsWord("AS") Then
                                    Dim tt = TypeText(T, k + 1, close - 1)
                                    T.RemoveRange(k, close - k)
                                    T.Insert(i + 2, New Tok(TK.Str, tt)) : T.Insert(i + 3, New Tok(TK.Comma, ","))
                                    Exit For
                                End If
                            Next
                    End Select
                End If
            End If
            i += 1
        End While
    End Sub

    ''' <summary>The first token after SELECT (T(i)) and its DISTINCT or ALL.</summary>
    Private Function SelectListStart(i As Integer) As Integer
        Return If(i + 1 < T.Count AndAlso T(i + 1).IsWord("DISTINCT", "ALL"), i + 2, i + 1)
    End Function

    ''' <summary>The token after the select list that starts at j: its clause keyword, the closing parenthesis of its subquery, or the end.</summary>
    Private Function SelectListEnd(j As Integer) As Integer
        Dim depth = 0, k = j
        While k < T.Count
            Dim cu = T(k)
            If cu.Kind = TK.LP Then
                depth += 1
            ElseIf cu.Kind = TK.RP Then
                If depth = 0 Then Exit While
                depth -= 1
            ElseIf depth = 0 AndAlso cu.IsWord("FROM", "INTO", "WHERE", "GROUP", "ORDER", "HAVING", "UNION", "EXCEPT", "INTERSECT", "LIMIT", "OPTION") Then
                Exit While
            End If
            k += 1
        End While
        Return k
    End Function

    ''' <summary>SELECT [DISTINCT] TOP n ... to SELECT [DISTINCT] ... LIMIT n.</summary>
    Private Sub FixTop()
        For i = T.Count - 1 To 0 Step -1
            If Not T(i).IsWord("SELECT") Then Continue For
            Dim j = SelectListStart(i)
            If j + 1 >= T.Count OrElse Not T(j).IsWord("TOP") Then Continue For
            Dim endTop = If(T(j + 1).Kind = TK.LP, MatchClose(j + 1), j + 1)
            Dim n = T.GetRange(j + 1, endTop - j)
            If endTop + 1 < T.Count AndAlso T(endTop + 1).IsWord("PERCENT") Then Throw New TSqlException("TOP ... PERCENT is not supported by the SQL Server stand-in.")
            ' WITH TIES is removed along with TOP, so the LIMIT gives exactly n rows, whereas SQL
            ' Server also returns the rows that tie with the last one on the ORDER BY values.
            If endTop + 2 < T.Count AndAlso T(endTop + 1).IsWord("WITH") AndAlso T(endTop + 2).IsWord("TIES") Then endTop += 2
            T.RemoveRange(j, endTop - j + 1)
            Dim depth = 0, k = j
            While k < T.Count
                If T(k).Kind = TK.LP Then depth += 1
                If T(k).Kind = TK.RP Then
                    If depth = 0 Then Exit While
                    depth -= 1
                End If
                k += 1
            End While
            T.InsertRange(k, {New Tok(TK.Word, "LIMIT")}.Concat(n))
        Next
    End Sub

    ''' <summary>Select items written "alias = expr" to "expr AS alias".</summary>
    Private Sub FixSelectAliases()
        For i = T.Count - 1 To 0 Step -1
            If Not T(i).IsWord("SELECT") Then Continue For
            Dim j = SelectListStart(i), k = SelectListEnd(j)
            If k <= j Then Continue For
            Dim items = SplitItems(T, j, k - 1)
            For idx = items.Count - 1 To 0 Step -1
                Dim s = items(idx).S, e = items(idx).E
                If e - s >= 2 AndAlso (IsIdent(T(s)) OrElse T(s).Kind = TK.Str) AndAlso T(s + 1).Kind = TK.Op AndAlso T(s + 1).Text = "=" Then
                    Dim aliasName = T(s).Text
                    T.RemoveRange(s, 2)
                    T.Insert(e - 1, New Tok(TK.Word, "AS"))
                    T.Insert(e, New Tok(TK.QId, aliasName))
                End If
            Next
        Next
    End Sub

    ' ---------- schema knowledge ----------

    Private Sub CollectTables()
        For i = 1 To T.Count - 1
            If Not (T(i - 1).IsWord("FROM", "JOIN", "INTO", "UPDATE", "TABLE") AndAlso IsIdent(T(i))) Then Continue For
            Dim cat As String = Nothing, name = T(i).Text, k = i + 1
            If k + 1 < T.Count AndAlso T(k).Kind = TK.Dot AndAlso IsName(T(k + 1)) Then cat = name : name = T(k + 1).Text : k += 2
            Dim aliasName As String = name
            If k + 1 < T.Count AndAlso T(k).IsWord("AS") AndAlso IsIdent(T(k + 1)) Then
                aliasName = T(k + 1).Text
            ElseIf k < T.Count AndAlso IsIdent(T(k)) Then
                aliasName = T(k).Text
            End If
            Dim ti = schema.FindTable(cat, name)
            If ti IsNot Nothing Then tables.Add(New KeyValuePair(Of String, TableInfo)(aliasName, ti))
        Next
    End Sub

    Private Function LookupColumn(qual As String, name As String) As ColInfo
        Dim c As ColInfo = Nothing
        If qual IsNot Nothing Then
            For Each tr In tables
                If (String.Equals(tr.Key, qual, StringComparison.OrdinalIgnoreCase) OrElse String.Equals(tr.Value.Name, qual, StringComparison.OrdinalIgnoreCase)) AndAlso
                   tr.Value.ByName.TryGetValue(name, c) Then Return c
            Next
        End If
        For Each tr In tables
            If tr.Value.ByName.TryGetValue(name, c) Then Return c
        Next
        Return Nothing
    End Function

    Private Shared Function KindToVK(k As Kind) As VK
        Select Case k
            Case Kind.Int, Kind.BigInt, Kind.Float, Kind.Bit : Return VK.Num
            Case Kind.DateTime : Return VK.Dt
            Case Kind.Text : Return VK.Text
            Case Else : Return VK.Unknown
        End Select
    End Function

    ''' <summary>What kind of value the range [s, e] yields, as far as can be told.</summary>
    Private Function TypeAt(s As Integer, e As Integer) As VT
        If s > e OrElse s < 0 OrElse e >= T.Count Then Return New VT(VK.Unknown, VF.Expr)
        Dim cu = T(s)
        If s = e Then
            Select Case cu.Kind
                Case TK.Num : Return New VT(VK.Num, VF.Lit)
                Case TK.Str : Return New VT(VK.Text, VF.Lit)
                Case TK.Param
                    Dim k As VK = VK.Unknown
                    If paramKinds IsNot Nothing AndAlso paramKinds.TryGetValue(cu.Text.ToLowerInvariant(), k) Then Return New VT(k, VF.Param)
                    Return New VT(VK.Unknown, VF.Param)
                Case TK.Word, TK.QId
                    If cu.IsWord("NULL") Then Return New VT(VK.Unknown, VF.Lit)
                    If Not IsIdent(cu) Then Return New VT(VK.Unknown, VF.Expr)
                    Dim c = LookupColumn(Nothing, cu.Text)
                    Return New VT(If(c Is Nothing, VK.Unknown, KindToVK(c.Kind)), VF.Col)
            End Select
            Return New VT(VK.Unknown, VF.Expr)
        End If
        If cu.Kind = TK.Op AndAlso (cu.Text = "-" OrElse cu.Text = "+") AndAlso s + 1 = e AndAlso T(e).Kind = TK.Num Then Return New VT(VK.Num, VF.Lit)
        If IsName(cu) AndAlso ChainEnd(s) = e Then
            Dim c = LookupColumn(T(e - 2).Text, T(e).Text)
            Return New VT(If(c Is Nothing, VK.Unknown, KindToVK(c.Kind)), VF.Col)
        End If
        If cu.Kind = TK.Word AndAlso T(s + 1).Kind = TK.LP AndAlso MatchClose(s + 1) = e Then
            Dim name = cu.Text
            If NumFuncs.Contains(name) Then Return New VT(VK.Num, VF.Expr)
            If DtFuncs.Contains(name) Then Return New VT(VK.Dt, VF.Expr)
            If TextFuncs.Contains(name) Then Return New VT(VK.Text, VF.Expr)
            If name.Equals("tsql_convert", StringComparison.OrdinalIgnoreCase) AndAlso T(s + 2).Kind = TK.Str Then
                Dim b As String = Nothing, a As Integer() = Nothing
                SplitType(T(s + 2).Text, b, a)
                Return New VT(KindToVK(KindOf(b)), VF.Expr)
            End If
            If ArgFuncs.Contains(name) Then
                Dim items = SplitItems(T, s + 2, e - 1)
                If items.Count > 0 Then
                    Dim first = items(0)
                    If T(first.S).IsWord("DISTINCT") Then first = (first.S + 1, first.E)
                    Return New VT(TypeAt(first.S, first.E).Kind, VF.Expr)
                End If
            End If
            Return New VT(VK.Unknown, VF.Expr)
        End If
        If cu.Kind = TK.LP AndAlso MatchClose(s) = e Then
            If T(s + 1).IsWord("SELECT") Then
                Dim items = SplitItems(T, s + 2, e - 1)
                If items.Count > 0 Then
                    Dim first = items(0)
                    For k = first.S To first.E
                        If T(k).IsWord("FROM") Then first = (first.S, k - 1) : Exit For
                    Next
                    Return New VT(TypeAt(first.S, first.E).Kind, VF.Expr)
                End If
                Return New VT(VK.Unknown, VF.Expr)
            End If
            Dim inner = TypeAt(s + 1, e - 1)
            Return New VT(inner.Kind, If(inner.Form = VF.Lit, VF.Lit, VF.Expr))
        End If
        ' arithmetic: numeric unless a + joins strings
        Dim d = 0, arith = False
        For k = s To e
            If T(k).Kind = TK.LP Then d += 1
            If T(k).Kind = TK.RP Then d -= 1
            If d = 0 AndAlso T(k).Kind = TK.Op AndAlso "-*/%".Contains(T(k).Text) AndAlso k > s Then arith = True
            If d = 0 AndAlso T(k).Kind = TK.Op AndAlso T(k).Text = "||" Then Return New VT(VK.Text, VF.Expr)
        Next
        If arith Then Return New VT(VK.Num, VF.Expr)
        Return New VT(VK.Unknown, VF.Expr)
    End Function

    ' ---------- operands ----------

    Private Function OperandStart(opIdx As Integer) As Integer
        Dim j = opIdx - 1
        If j < 0 Then Return -1
        Dim cu = T(j)
        Select Case cu.Kind
            Case TK.RP
                Dim m = MatchOpen(j)
                If m > 0 AndAlso T(m - 1).Kind = TK.Word AndAlso Not Keywords.Contains(T(m - 1).Text) Then Return m - 1
                Return m
            Case TK.Word
                If cu.IsWord("END") Then Return CaseStart(j)
                If cu.IsWord("NULL") Then Return j
                If Keywords.Contains(cu.Text) Then Return -1
                Return ChainStart(j)
            Case TK.QId
                Return ChainStart(j)
            Case TK.Num
                If j >= 1 AndAlso T(j - 1).Kind = TK.Op AndAlso (T(j - 1).Text = "-" OrElse T(j - 1).Text = "+") AndAlso
                   (j < 2 OrElse T(j - 2).Kind = TK.Op OrElse T(j - 2).Kind = TK.LP OrElse T(j - 2).Kind = TK.Comma OrElse Keywords.Contains(T(j - 2).Text)) Then Return j - 1
                Return j
            Case TK.Str, TK.Param
                Return j
        End Select
        Return -1
    End Function

    Private Function OperandEnd(opIdx As Integer) As Integer
        Dim j = opIdx + 1
        If j >= T.Count Then Return -1
        Dim cu = T(j)
        Select Case cu.Kind
            Case TK.Op
                If (cu.Text = "-" OrElse cu.Text = "+") AndAlso j + 1 < T.Count AndAlso T(j + 1).Kind = TK.Num Then Return j + 1
                Return -1
            Case TK.LP
                Return MatchClose(j)
            Case TK.Word
                If cu.IsWord("CASE") Then Return CaseEnd(j)
                If cu.IsWord("NULL") Then Return j
                If Keywords.Contains(cu.Text) Then Return -1
                If j + 1 < T.Count AndAlso T(j + 1).Kind = TK.LP Then Return MatchClose(j + 1)
                Return ChainEnd(j)
            Case TK.QId
                Return ChainEnd(j)
            Case TK.Num, TK.Str, TK.Param
                Return j
        End Select
        Return -1
    End Function

    Private Shared Function IsOperandEnd(t As Tok) As Boolean
        Select Case t.Kind
            Case TK.RP, TK.Num, TK.Str, TK.Param, TK.QId : Return True
            Case TK.Word : Return Not Keywords.Contains(t.Text) OrElse t.IsWord("END", "NULL")
        End Select
        Return False
    End Function

    ' ---------- SQL Server's implicit conversions ----------

    ''' <summary>What to do with operand "self" compared with "other": "dt" (to canonical date text), "num" (to a number) or Nothing.</summary>
    Private Shared Function ActionFor(other As VT, self As VT) As String
        If other.Kind = VK.Dt AndAlso (self.Kind = VK.Text OrElse self.Kind = VK.Unknown) Then
            If self.Form = VF.Lit AndAlso self.Kind <> VK.Text Then Return Nothing
            Return "dt"
        End If
        If other.Kind = VK.Num AndAlso self.Kind = VK.Text Then
            If other.Form = VF.Col Then Return Nothing
            Return "num"
        End If
        If other.Kind = VK.Num AndAlso other.Form = VF.Lit AndAlso self.Kind = VK.Unknown AndAlso self.Form <> VF.Lit Then Return "num"
        Return Nothing
    End Function

    Private Sub Wrap(s As Integer, e As Integer, fname As String)
        T.Insert(e + 1, New Tok(TK.RP, ")"))
        T.Insert(s, New Tok(TK.LP, "("))
        T.Insert(s, New Tok(TK.Word, fname))
    End Sub

    Private Sub Apply(s As Integer, e As Integer, action As String)
        If action Is Nothing Then Return
        If action = "dt" Then
            If s = e AndAlso T(s).Kind = TK.Str Then
                Dim dt As DateTime
                If ParseDate(T(s).Text, dt) Then T(s) = New Tok(TK.Str, Canonical(dt)) Else Wrap(s, e, "tsql_dt")
            Else
                Wrap(s, e, "tsql_dt")
            End If
        Else
            Wrap(s, e, "tsql_num")
        End If
    End Sub

    Private Sub FixTyped()
        ' comparisons
        For i = T.Count - 1 To 0 Step -1
            If i >= T.Count OrElse T(i).Kind <> TK.Op OrElse Not CmpOps.Contains(T(i).Text) OrElse assignOps.Contains(T(i)) Then Continue For
            Dim ls = OperandStart(i), re = OperandEnd(i)
            If ls < 0 OrElse re < 0 Then Continue For
            Dim lt = TypeAt(ls, i - 1), rt = TypeAt(i + 1, re)
            Apply(i + 1, re, ActionFor(lt, rt))
            Apply(ls, i - 1, ActionFor(rt, lt))
        Next
        ' BETWEEN
        For i = T.Count - 1 To 0 Step -1
            If Not T(i).IsWord("BETWEEN") Then Continue For
            Dim opIdx = If(i > 0 AndAlso T(i - 1).IsWord("NOT"), i - 1, i)
            Dim xs = OperandStart(opIdx), ae = OperandEnd(i)
            If xs < 0 OrElse ae < 0 OrElse ae + 1 >= T.Count OrElse Not T(ae + 1).IsWord("AND") Then Continue For
            Dim be = OperandEnd(ae + 1)
            If be < 0 Then Continue For
            Dim xt = TypeAt(xs, opIdx - 1), at = TypeAt(i + 1, ae), bt = TypeAt(ae + 2, be)
            Apply(ae + 2, be, If(ActionFor(xt, bt), ActionFor(at, bt)))
            Apply(i + 1, ae, If(ActionFor(xt, at), ActionFor(bt, at)))
            Apply(xs, opIdx - 1, If(ActionFor(at, xt), ActionFor(bt, xt)))
        Next
        ' IN (list)
        For i = T.Count - 1 To 0 Step -1
            If Not T(i).IsWord("IN") OrElse i + 2 >= T.Count OrElse T(i + 1).Kind <> TK.LP OrElse T(i + 2).IsWord("SELECT") Then Continue For
            Dim opIdx = If(i > 0 AndAlso T(i - 1).IsWord("NOT"), i - 1, i)
            Dim xs = OperandStart(opIdx)
            If xs < 0 Then Continue For
            Dim xt = TypeAt(xs, opIdx - 1)
            Dim items = SplitItems(T, i + 2, MatchClose(i + 1) - 1)
            Dim xAction As String = Nothing
            For idx = items.Count - 1 To 0 Step -1
                Dim it = TypeAt(items(idx).S, items(idx).E)
                If xAction Is Nothing Then xAction = ActionFor(it, xt)
                Apply(items(idx).S, items(idx).E, ActionFor(xt, it))
            Next
            Apply(xs, opIdx - 1, xAction)
        Next
        ' simple CASE x WHEN v THEN
        For i = T.Count - 1 To 0 Step -1
            If Not T(i).IsWord("CASE") OrElse i + 1 >= T.Count OrElse T(i + 1).IsWord("WHEN") Then Continue For
            Dim endIdx = CaseEnd(i), pdepth = 0, cdepth = 0, opEnd = -1, vStart = -1
            Dim values As New List(Of (S As Integer, E As Integer))
            For k = i + 1 To endIdx - 1
                Dim cu = T(k)
                If cu.Kind = TK.LP Then pdepth += 1
                If cu.Kind = TK.RP Then pdepth -= 1
                If cu.IsWord("CASE") Then cdepth += 1
                If cu.IsWord("END") Then cdepth -= 1
                If pdepth = 0 AndAlso cdepth = 0 Then
                    If cu.IsWord("WHEN") Then
                        If opEnd < 0 Then opEnd = k - 1
                        vStart = k + 1
                    ElseIf cu.IsWord("THEN") AndAlso vStart > 0 Then
                        values.Add((vStart, k - 1)) : vStart = -1
                    End If
                End If
            Next
            If opEnd < i + 1 Then Continue For
            Dim ot = TypeAt(i + 1, opEnd)
            Dim opAction As String = Nothing
            For idx = values.Count - 1 To 0 Step -1
                Dim vt = TypeAt(values(idx).S, values(idx).E)
                If opAction Is Nothing Then opAction = ActionFor(vt, ot)
                Apply(values(idx).S, values(idx).E, ActionFor(ot, vt))
            Next
            Apply(i + 1, opEnd, opAction)
        Next
        ' + between strings is concatenation
        For i = T.Count - 1 To 1 Step -1
            If T(i).Kind <> TK.Op OrElse T(i).Text <> "+" OrElse Not IsOperandEnd(T(i - 1)) Then Continue For
            Dim ls = OperandStart(i), re = OperandEnd(i)
            If ls < 0 OrElse re < 0 Then Continue For
            Dim lt = TypeAt(ls, i - 1), rt = TypeAt(i + 1, re)
            ' Concatenation is chosen only from the kinds TypeAt can tell: when neither side is
            ' known to be text, for example two parameters without a known kind, + stays SQLite's
            ' numeric addition, whereas SQL Server decides by the operands' actual data types.
            If (lt.Kind = VK.Text AndAlso (rt.Kind = VK.Text OrElse rt.Kind = VK.Unknown)) OrElse (rt.Kind = VK.Text AndAlso lt.Kind = VK.Unknown) Then
                T(i) = New Tok(TK.Op, "||")
            End If
        Next
    End Sub

    ' ---------- values written into columns ----------

    Private Sub WrapStore(s As Integer, e As Integer, typeText As String)
        If s = e AndAlso T(s).IsWord("NULL", "DEFAULT") Then Return
        T.Insert(e + 1, New Tok(TK.RP, ")"))
        T.Insert(s, New Tok(TK.Comma, ","))
        T.Insert(s, New Tok(TK.Str, typeText))
        T.Insert(s, New Tok(TK.LP, "("))
        T.Insert(s, New Tok(TK.Word, "tsql_store"))
    End Sub

    Private Function TableAt(ByRef k As Integer) As TableInfo
        If k >= T.Count OrElse Not IsName(T(k)) Then Return Nothing
        Dim cat As String = Nothing, name = T(k).Text
        If k + 2 < T.Count AndAlso T(k + 1).Kind = TK.Dot AndAlso IsName(T(k + 2)) Then
            cat = name : name = T(k + 2).Text : k += 3
        Else
            k += 1
        End If
        Return schema.FindTable(cat, name)
    End Function

    ''' <summary>INSERT VALUES and UPDATE SET values are converted to the column's declared type, as SQL Server does.</summary>
    Private Sub FixStore()
        If T.Count < 3 Then Return
        If T(0).IsWord("INSERT") AndAlso T(1).IsWord("INTO") Then
            Dim k = 2
            Dim ti = TableAt(k)
            If ti Is Nothing OrElse k >= T.Count Then Return
            Dim cols As New List(Of ColInfo)
            If T(k).Kind = TK.LP Then
                Dim close = MatchClose(k)
                For Each it In SplitItems(T, k + 1, close - 1)
                    Dim c As ColInfo = Nothing
                    ti.ByName.TryGetValue(T(it.E).Text, c)
                    cols.Add(c)
                Next
                k = close + 1
            Else
                cols = ti.Columns.Where(Function(c) Not c.IsIdentity).ToList()
                Dim list As New List(Of Tok) From {New Tok(TK.LP, "(")}
                For Each c In cols
                    If list.Count > 1 Then list.Add(New Tok(TK.Comma, ","))
                    list.Add(New Tok(TK.QId, c.Name))
                Next
                list.Add(New Tok(TK.RP, ")"))
                T.InsertRange(k, list)
                k += list.Count
            End If
            ' Only VALUES rows are wrapped in tsql_store; for INSERT ... SELECT or INSERT ... EXEC
            ' the values reach the table unconverted, whereas SQL Server converts them to the
            ' column types in every form of INSERT.
            If k >= T.Count OrElse Not T(k).IsWord("VALUES") Then Return
            Dim p = k + 1
            While p < T.Count AndAlso T(p).Kind = TK.LP
                Dim items = SplitItems(T, p + 1, MatchClose(p) - 1)
                For idx = items.Count - 1 To 0 Step -1
                    If idx < cols.Count AndAlso cols(idx) IsNot Nothing AndAlso Not cols(idx).IsIdentity Then WrapStore(items(idx).S, items(idx).E, cols(idx).TypeText)
                Next
                p = MatchClose(p) + 1
                If p < T.Count AndAlso T(p).Kind = TK.Comma Then p += 1 Else Exit While
            End While
        ElseIf T(0).IsWord("UPDATE") Then
            Dim k = 1
            Dim ti = TableAt(k)
            If k >= T.Count OrElse Not T(k).IsWord("SET") Then Return
            Dim p = k + 1
            While p < T.Count
                Dim colEnd = ChainEnd(p)
                If colEnd + 1 >= T.Count OrElse T(colEnd + 1).Kind <> TK.Op OrElse T(colEnd + 1).Text <> "=" Then Return
                assignOps.Add(T(colEnd + 1))
                Dim s = colEnd + 2, e = s, depth = 0
                While e < T.Count
                    If T(e).Kind = TK.LP Then depth += 1
                    If T(e).Kind = TK.RP Then depth -= 1
                    If depth = 0 AndAlso (T(e).Kind = TK.Comma OrElse T(e).IsWord("WHERE", "FROM", "OUTPUT", "OPTION")) Then Exit While
                    e += 1
                End While
                e -= 1
                Dim c As ColInfo = Nothing
                If ti IsNot Nothing AndAlso e >= s AndAlso ti.ByName.TryGetValue(T(colEnd).Text, c) AndAlso Not (s = e AndAlso T(s).IsWord("NULL", "DEFAULT")) Then
                    WrapStore(s, e, c.TypeText)
                    e += 5
                End If
                If e + 1 < T.Count AndAlso T(e + 1).Kind = TK.Comma Then p = e + 2 Else Exit While
            End While
        End If
    End Sub
End Class
