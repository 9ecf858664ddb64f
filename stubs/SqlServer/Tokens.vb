' Stands in for SQL Server (speaks TDS, runs statements on SQLite): T-SQL tokenizer, statement splitter and SQLite renderer.
Imports System.Text

Public Enum TK
    Word
    QId     ' [bracketed] or "quoted" identifier; Text holds the bare name
    Str     ' string literal; Text holds the value
    Num
    Param   ' @name or @@name
    Op
    LP
    RP
    Comma
    Dot
    Semi
End Enum

Public Class Tok
    Public Kind As TK
    Public Text As String
    Public Sub New(kind As TK, text As String)
        Me.Kind = kind
        Me.Text = text
    End Sub
    Public Function IsWord(ParamArray words As String()) As Boolean
        If Kind <> TK.Word Then Return False
        For Each w In words
            If String.Equals(Text, w, StringComparison.OrdinalIgnoreCase) Then Return True
        Next
        Return False
    End Function
    Public ReadOnly Property Upper As String
        Get
            Return Text.ToUpperInvariant()
        End Get
    End Property
    Public Overrides Function ToString() As String
        Return Render(New List(Of Tok) From {Me})
    End Function
End Class

Public Module Tokens
    ''' <summary>Words that are SQL structure, never a column, table or function name.</summary>
    Public ReadOnly Keywords As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
        "SELECT", "FROM", "WHERE", "GROUP", "ORDER", "BY", "HAVING", "UNION", "ALL", "EXCEPT", "INTERSECT", "JOIN", "INNER",
        "LEFT", "RIGHT", "FULL", "OUTER", "CROSS", "ON", "AND", "OR", "NOT", "IN", "IS", "NULL", "LIKE", "BETWEEN", "CASE",
        "WHEN", "THEN", "ELSE", "END", "AS", "SET", "VALUES", "INTO", "INSERT", "UPDATE", "DELETE", "WITH", "DISTINCT", "TOP",
        "LIMIT", "EXISTS", "ASC", "DESC", "ESCAPE", "COLLATE", "OUTPUT", "APPLY", "OPTION", "DEFAULT", "PRIMARY", "KEY",
        "CONSTRAINT", "REFERENCES", "IDENTITY", "CREATE", "TABLE", "DROP", "ALTER", "ADD", "USE", "GO", "IF", "BEGIN"}

    Public Function IsIdent(t As Tok) As Boolean
        Return t.Kind = TK.QId OrElse (t.Kind = TK.Word AndAlso Not Keywords.Contains(t.Text))
    End Function

    Private Function IsWordStart(c As Char) As Boolean
        Return Char.IsLetter(c) OrElse c = "_"c OrElse c = "#"c OrElse AscW(c) > 127
    End Function

    Private Function IsWordChar(c As Char) As Boolean
        Return IsWordStart(c) OrElse Char.IsDigit(c) OrElse c = "$"c
    End Function

    Public Function Tokenize(sql As String) As List(Of Tok)
        Dim r As New List(Of Tok)
        Dim i = 0, n = sql.Length
        While i < n
            Dim c = sql(i)
            If Char.IsWhiteSpace(c) Then i += 1 : Continue While
            If c = "-"c AndAlso i + 1 < n AndAlso sql(i + 1) = "-"c Then
                While i < n AndAlso sql(i) <> vbLf : i += 1 : End While
                Continue While
            End If
            If c = "/"c AndAlso i + 1 < n AndAlso sql(i + 1) = "*"c Then
                ' A block comment that is never closed here silently swallows the rest of the
                ' batch, whereas SQL Server rejects the batch with a missing end comment mark
                ' error.
                Dim depth = 0
                Do
                    If i + 1 < n AndAlso sql(i) = "/"c AndAlso sql(i + 1) = "*"c Then
                        depth += 1 : i += 2
                    ElseIf i + 1 < n AndAlso sql(i) = "*"c AndAlso sql(i + 1) = "/"c Then
                        depth -= 1 : i += 2
                    Else
                        i += 1
                    End If
                Loop While depth > 0 AndAlso i < n
                Continue While
            End If
            ' N'...' is read here as a plain string: the N is dropped and the token keeps no trace
            ' of it, whereas SQL Server types N'x' as nvarchar and 'x' as varchar.
            If (c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso sql(i + 1) = "'"c Then i += 1 : c = "'"c
            If c = "'"c OrElse c = "["c OrElse c = """"c Then
                Dim close = If(c = "["c, "]"c, c)
                Dim sb As New StringBuilder()
                i += 1
                Do
                    If i >= n Then Throw New TSqlException("Unclosed quotation mark after the character string '" & sb.ToString() & "'.", 105)
                    If sql(i) = close Then
                        If i + 1 < n AndAlso sql(i + 1) = close Then
                            sb.Append(close) : i += 2
                        Else
                            i += 1 : Exit Do
                        End If
                    Else
                        sb.Append(sql(i)) : i += 1
                    End If
                Loop
                r.Add(New Tok(If(c = "'"c, TK.Str, TK.QId), sb.ToString()))
                Continue While
            End If
            ' Only decimal digits start a number here. 0x1F gives the number 0 followed by the
            ' word x1F, and $5 gives the operator $ followed by 5, whereas SQL Server reads these
            ' as binary and money constants.
            If Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(sql(i + 1))) Then
                Dim j = i
                While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                If j < n AndAlso sql(j) = "."c Then
                    j += 1
                    While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                End If
                If j < n AndAlso (sql(j) = "e"c OrElse sql(j) = "E"c) Then
                    Dim k = j + 1
                    If k < n AndAlso (sql(k) = "+"c OrElse sql(k) = "-"c) Then k += 1
                    If k < n AndAlso Char.IsDigit(sql(k)) Then
                        j = k
                        While j < n AndAlso Char.IsDigit(sql(j)) : j += 1 : End While
                    End If
                End If
                Dim txt = sql.Substring(i, j - i)
                If txt.StartsWith(".") Then txt = "0" & txt
                If txt.EndsWith(".") Then txt &= "0"
                r.Add(New Tok(TK.Num, txt))
                i = j
                Continue While
            End If
            If c = "@"c Then
                Dim j = i + 1
                While j < n AndAlso (sql(j) = "@"c OrElse IsWordChar(sql(j))) : j += 1 : End While
                r.Add(New Tok(TK.Param, sql.Substring(i, j - i)))
                i = j
                Continue While
            End If
            If IsWordStart(c) Then
                Dim j = i + 1
                While j < n AndAlso IsWordChar(sql(j)) : j += 1 : End While
                r.Add(New Tok(TK.Word, sql.Substring(i, j - i)))
                i = j
                Continue While
            End If
            Select Case c
                Case "("c : r.Add(New Tok(TK.LP, "(")) : i += 1 : Continue While
                Case ")"c : r.Add(New Tok(TK.RP, ")")) : i += 1 : Continue While
                Case ","c : r.Add(New Tok(TK.Comma, ",")) : i += 1 : Continue While
                Case "."c : r.Add(New Tok(TK.Dot, ".")) : i += 1 : Continue While
                Case ";"c : r.Add(New Tok(TK.Semi, ";")) : i += 1 : Continue While
            End Select
            If i + 1 < n Then
                Dim two = sql.Substring(i, 2)
                If two = "<>" OrElse two = "!=" OrElse two = ">=" OrElse two = "<=" OrElse two = "!<" OrElse two = "!>" OrElse two = "||" Then
                    r.Add(New Tok(TK.Op, two)) : i += 2 : Continue While
                End If
            End If
            r.Add(New Tok(TK.Op, c.ToString()))
            i += 1
        End While
        Return r
    End Function

    ''' <summary>Splits a T-SQL batch into statements: at ';' and where a statement keyword starts a new statement (T-SQL needs no separator).</summary>
    Public Function SplitStatements(toks As List(Of Tok)) As List(Of List(Of Tok))
        Dim result As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok)
        Dim depth = 0, first = "", sawSet = False, sawSelect = False, sawValues = False
        For Each t In toks
            If t.Kind = TK.Semi AndAlso depth = 0 Then
                If cur.Count > 0 Then result.Add(cur)
                cur = New List(Of Tok) : first = "" : sawSet = False : sawSelect = False : sawValues = False
                Continue For
            End If
            If depth = 0 AndAlso t.Kind = TK.Word AndAlso cur.Count > 0 Then
                Dim prev = cur(cur.Count - 1)
                Dim start = False
                Select Case t.Upper
                    Case "INSERT", "DELETE", "UPDATE"
                        start = first = "SET" OrElse Not prev.IsWord("ON", "FOR", "AFTER", "OF", "INSTEAD")
                    Case "CREATE", "DROP", "ALTER", "USE", "TRUNCATE", "DECLARE", "PRINT", "EXEC", "EXECUTE", "COMMIT", "ROLLBACK", "BEGIN", "IF", "WHILE"
                        start = Not (first = "CREATE" AndAlso t.IsWord("BEGIN"))
                    Case "SELECT"
                        start = prev.Kind <> TK.LP AndAlso Not prev.IsWord("UNION", "ALL", "EXCEPT", "INTERSECT", "AS") AndAlso
                                Not ((first = "INSERT" OrElse first = "WITH") AndAlso Not sawSelect AndAlso Not sawValues)
                    Case "SET"
                        start = first = "SET" OrElse (Not (first = "UPDATE" AndAlso Not sawSet) AndAlso Not prev.IsWord("DELETE", "UPDATE"))
                End Select
                If start Then
                    result.Add(cur)
                    cur = New List(Of Tok) : first = "" : sawSet = False : sawSelect = False : sawValues = False
                End If
            End If
            If t.Kind = TK.LP Then depth += 1
            If t.Kind = TK.RP Then depth -= 1
            If cur.Count = 0 Then first = If(t.Kind = TK.Word, t.Upper, "")
            If depth = 0 AndAlso t.IsWord("SET") Then sawSet = True
            If depth = 0 AndAlso t.IsWord("SELECT") Then sawSelect = True
            If depth = 0 AndAlso t.IsWord("VALUES") Then sawValues = True
            cur.Add(t)
        Next
        If cur.Count > 0 Then result.Add(cur)
        Return result
    End Function

    Public Function Quote(name As String) As String
        Return """" & name.Replace("""", """""") & """"
    End Function

    Public Function TokText(t As Tok) As String
        Select Case t.Kind
            Case TK.QId : Return Quote(t.Text)
            Case TK.Str : Return "'" & t.Text.Replace("'", "''") & "'"
            Case TK.Param : Return If(t.Text.StartsWith("@@"), t.Text, t.Text.ToLowerInvariant())
            Case Else : Return t.Text
        End Select
    End Function

    Public Function Render(toks As IEnumerable(Of Tok)) As String
        Dim sb As New StringBuilder()
        Dim prev As Tok = Nothing
        For Each t In toks
            If prev IsNot Nothing Then
                Dim tight = prev.Kind = TK.LP OrElse prev.Kind = TK.Dot OrElse t.Kind = TK.RP OrElse t.Kind = TK.Comma OrElse
                            t.Kind = TK.Dot OrElse t.Kind = TK.Semi OrElse (t.Kind = TK.LP AndAlso prev.Kind = TK.Word AndAlso Not Keywords.Contains(prev.Text))
                If Not tight Then sb.Append(" "c)
            End If
            sb.Append(TokText(t))
            prev = t
        Next
        Return sb.ToString()
    End Function
End Module
