' Stands in for SQL Server (speaks TDS, runs statements on SQLite): catalogs, sessions, DDL translation, execution and result typing.
Imports System.Collections.Concurrent
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Microsoft.Data.Sqlite

''' <summary>Each catalog (database) is one SQLite file in the data folder.</summary>
Public Module Catalogs
    Public DataDir As String
    Private ReadOnly names As New ConcurrentDictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
    Private ReadOnly gate As New Object()
    Public Version As Integer
    Public SchemaVersion As Integer

    Public Sub Init(dir As String)
        DataDir = dir
        Directory.CreateDirectory(dir)
        For Each f In Directory.GetFiles(dir, "*.db")
            Dim n = Path.GetFileNameWithoutExtension(f)
            names(n) = n
        Next
    End Sub

    Public Function PathOf(name As String) As String
        Return Path.Combine(DataDir, name & ".db")
    End Function

    ''' <summary>Creates the catalog's file if new; returns its name as first spelled.</summary>
    Public Function Ensure(name As String) As String
        name = name.Trim().Trim("["c, "]"c)
        ' Names are limited to word characters, $, #, @ and -, so a bracketed name containing a
        ' space or a dot fails with 4060, unlike SQL Server, which accepts any delimited name.
        If name = "" OrElse Not Regex.IsMatch(name, "^[\w$#@-]+$") Then Throw New TSqlException("Cannot open database """ & name & """ requested by the login. The login failed.", 4060)
        Dim known As String = Nothing
        If names.TryGetValue(name, known) Then Return known
        SyncLock gate
            If names.TryGetValue(name, known) Then Return known
            ' A catalog that doesn't exist yet is created as a new file on first open, unlike SQL
            ' Server, which refuses the login with error 4060 for an unknown database.
            Using c As New SqliteConnection("Data Source=" & PathOf(name))
                c.Open()
                Using cmd = c.CreateCommand()
                    cmd.CommandText = "PRAGMA journal_mode=WAL"
                    cmd.ExecuteNonQuery()
                End Using
            End Using
            names(name) = name
            Threading.Interlocked.Increment(Version)
            Return name
        End SyncLock
    End Function

    Public Function All() As List(Of String)
        Return names.Values.ToList()
    End Function
End Module

''' <summary>One result of one statement: a row set, or a count of affected rows (-1: none).</summary>
Public Class StatementResult
    Public Columns As List(Of ResultColumn)
    Public Rows As List(Of Object())
    Public RowsAffected As Long = -1
    Public ReadOnly Property IsQuery As Boolean
        Get
            Return Columns IsNot Nothing
        End Get
    End Property
End Class

Public Class ResultColumn
    Public Name As String
    Public Kind As Kind
    Public IsMax As Boolean
End Class

Public Class BatchOutcome
    Public Results As New List(Of StatementResult)
    Public ErrorMessage As String
    Public ErrorNumber As Integer
    Public FailedStatement As String
End Class

Public Class SqlParam
    Public Name As String
    Public Value As Object     ' Long, Double, String, Byte() or Nothing, as bound in SQLite
    Public Kind As VK
End Class

Public Class Session
    Implements ISchema, IDisposable

    Public Catalog As String
    Private conn As SqliteConnection
    Private ReadOnly attached As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase)
    Private attachedVersion As Integer = -1
    Private schemaSeen As Integer = -1
    Private ReadOnly schemaCache As New Dictionary(Of String, TableInfo)(StringComparer.OrdinalIgnoreCase)
    Public NoCount As Boolean
    Public InTransaction As Boolean

    Public Sub New(catalogName As String)
        Catalog = Catalogs.Ensure(catalogName)
        conn = New SqliteConnection(New SqliteConnectionStringBuilder With {.DataSource = PathOf(Catalog), .DefaultTimeout = 60, .Pooling = False}.ToString())
        conn.Open()
        TSqlFunctions.Register(conn)
        Exec("PRAGMA busy_timeout=60000")
        AttachAll()
    End Sub

    Public ReadOnly Property CurrentCatalog As String Implements ISchema.CurrentCatalog
        Get
            Return Catalog
        End Get
    End Property

    Private Sub Exec(sql As String)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = sql
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Sub AttachAll()
        If attachedVersion = Catalogs.Version OrElse InTransaction Then Return
        attachedVersion = Catalogs.Version
        For Each c In Catalogs.All()
            If String.Equals(c, Catalog, StringComparison.OrdinalIgnoreCase) OrElse attached.Contains(c) Then Continue For
            Exec("ATTACH DATABASE '" & PathOf(c).Replace("'", "''") & "' AS " & Quote(c))
            attached.Add(c)
        Next
    End Sub

    Public Function FindTable(catalogName As String, name As String) As TableInfo Implements ISchema.FindTable
        If schemaSeen <> Catalogs.SchemaVersion Then schemaCache.Clear() : schemaSeen = Catalogs.SchemaVersion
        Dim schemaName = If(catalogName Is Nothing OrElse String.Equals(catalogName, Catalog, StringComparison.OrdinalIgnoreCase), "main", catalogName)
        If schemaName <> "main" AndAlso Not attached.Contains(schemaName) Then Return Nothing
        Dim key = schemaName & "." & name
        Dim ti As TableInfo = Nothing
        If schemaCache.TryGetValue(key, ti) Then Return ti
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "PRAGMA " & Quote(schemaName) & ".table_info(" & Quote(name) & ")"
            Using r = cmd.ExecuteReader()
                While r.Read()
                    If ti Is Nothing Then ti = New TableInfo With {.Name = name}
                    Dim typeText = If(r.IsDBNull(2), "", r.GetString(2))
                    Dim baseName As String = Nothing, args As Integer() = Nothing
                    SplitType(typeText, baseName, args)
                    Dim c As New ColInfo With {.Name = r.GetString(1), .TypeText = typeText, .Kind = KindOf(baseName),
                        .IsIdentity = typeText.ToUpperInvariant().Contains("IDENTITY") OrElse (typeText.ToUpperInvariant() = "INTEGER" AndAlso r.GetInt64(5) = 1)}
                    ti.Columns.Add(c)
                    ti.ByName(c.Name) = c
                End While
            End Using
        End Using
        schemaCache(key) = ti
        Return ti
    End Function

    ' ---------- batches ----------

    Public Function ExecuteBatch(sql As String, params As List(Of SqlParam)) As BatchOutcome
        Dim outcome As New BatchOutcome()
        Dim stmts As List(Of List(Of Tok))
        Try
            stmts = SplitStatements(Tokenize(sql))
        Catch ex As TSqlException
            outcome.ErrorMessage = ex.Message : outcome.ErrorNumber = ex.Number : outcome.FailedStatement = sql
            Return outcome
        End Try
        For Each st In stmts
            Dim original = Render(st)
            Try
                Dim r = ExecuteStatement(st, params)
                If r IsNot Nothing Then outcome.Results.Add(r)
            Catch ex As Exception When TypeOf ex Is SqliteException OrElse TypeOf ex Is TSqlException OrElse TypeOf ex Is InvalidOperationException OrElse TypeOf ex Is FormatException OrElse TypeOf ex Is OverflowException
                Dim num = 50000
                Dim msg = ex.Message
                Dim m = Regex.Match(msg, "^SQLite Error \d+: '(.*)'\.?$", RegexOptions.Singleline)
                If m.Success Then msg = m.Groups(1).Value
                If TypeOf ex Is TSqlException Then
                    num = DirectCast(ex, TSqlException).Number
                ElseIf TypeOf ex Is SqliteException Then
                    If msg.StartsWith("no such table") Then
                        num = 208 : msg = "Invalid object name '" & msg.Substring(msg.IndexOf(":"c) + 1).Trim() & "'."
                    ElseIf msg.StartsWith("no such column") Then
                        num = 207 : msg = "Invalid column name '" & msg.Substring(msg.IndexOf(":"c) + 1).Trim() & "'."
                    ElseIf msg.Contains("syntax error") Then
                        num = 102 : msg = "Incorrect syntax: " & msg
                    ElseIf msg.Contains("UNIQUE constraint failed") Then
                        num = 2627 : msg = "Violation of PRIMARY KEY or UNIQUE KEY constraint: " & msg & ". Cannot insert duplicate key."
                    ElseIf msg.Contains("NOT NULL constraint failed") Then
                        num = 515 : msg = "Cannot insert the value NULL into column: " & msg & "."
                    End If
                End If
                outcome.ErrorMessage = msg : outcome.ErrorNumber = num : outcome.FailedStatement = original
                Return outcome
            End Try
        Next
        Return outcome
    End Function

    Private Function Done(Optional rows As Long = -1) As StatementResult
        Return New StatementResult With {.RowsAffected = rows}
    End Function

    ''' <summary>What a pooled connection's reset does: open transaction rolled back, SET options back to defaults.</summary>
    Public Sub Reset()
        If InTransaction Then EndTransaction(False)
        ' NOCOUNT is the only SET option this session keeps, so it is the only one put back; SQL
        ' Server's connection reset restores every SET option.
        NoCount = False
    End Sub

    Public Sub BeginTransaction()
        ' A second BEGIN TRAN is ignored, so the first COMMIT commits everything. In SQL Server,
        ' nested BEGIN TRAN raises @@TRANCOUNT and only the outermost COMMIT commits.
        If InTransaction Then Return
        AttachAll()
        Exec("BEGIN")
        InTransaction = True
    End Sub

    Public Sub EndTransaction(commit As Boolean)
        ' COMMIT or ROLLBACK with no open transaction is silently ignored here, whereas SQL Server
        ' raises error 3902 or 3903.
        If Not InTransaction Then Return
        InTransaction = False
        Exec(If(commit, "COMMIT", "ROLLBACK"))
    End Sub

    Private Function ExecuteStatement(st As List(Of Tok), params As List(Of SqlParam)) As StatementResult
        If st.Count = 0 Then Return Nothing
        AttachAll()
        Dim first = If(st(0).Kind = TK.Word, st(0).Upper, "")
        Select Case first
            Case "SET"
                If st.Count >= 3 AndAlso st(1).IsWord("NOCOUNT") Then NoCount = st(2).IsWord("ON")
                ' Assigning a variable with SET throws here, while SQL Server performs the
                ' assignment.
                If st.Count >= 2 AndAlso st(1).Kind = TK.Param Then Throw New TSqlException("Variables are not supported by the SQL Server stand-in.")
                Return Done()
            ' USE switches no catalog and PRINT sends no message here. SQL Server changes the
            ' current database and returns PRINT text as an informational message.
            Case "USE", "PRINT", "GO"
                Return Done()
            Case "BEGIN"
                If st.Count >= 2 AndAlso st(1).IsWord("TRAN", "TRANSACTION") Then BeginTransaction() : Return Done()
                ' BEGIN ... END blocks, which SQL Server runs, throw here.
                Throw New TSqlException("BEGIN ... END blocks are not supported by the SQL Server stand-in.")
            Case "COMMIT", "ROLLBACK"
                EndTransaction(first = "COMMIT")
                Return Done()
            Case "DECLARE", "IF", "WHILE", "EXEC", "EXECUTE", "MERGE"
                ' These statements are all valid in SQL Server but throw here.
                Throw New TSqlException(first & " is not supported by the SQL Server stand-in.")
            Case "CREATE"
                Rewriter.FixNames(st, Catalog)
                Dim r As StatementResult
                If st.Count > 2 AndAlso st(1).IsWord("TABLE") Then
                    r = RunSql(Ddl.CreateTable(st), Nothing)
                ElseIf st.Count > 2 AndAlso (st(1).IsWord("INDEX", "UNIQUE", "CLUSTERED", "NONCLUSTERED")) Then
                    r = RunSql(Ddl.CreateIndex(st), Nothing)
                ElseIf st.Count > 2 AndAlso st(1).IsWord("VIEW") Then
                    r = RunSql(New Rewriter(st, Me, Nothing).Rewrite(), Nothing)
                Else
                    Throw New TSqlException("CREATE " & st(1).Text & " is not supported by the SQL Server stand-in.")
                End If
                Threading.Interlocked.Increment(Catalogs.SchemaVersion)
                Return Done()
            Case "ALTER"
                Rewriter.FixNames(st, Catalog)
                AlterTable(st)
                Threading.Interlocked.Increment(Catalogs.SchemaVersion)
                Return Done()
            Case "DROP"
                Rewriter.FixNames(st, Catalog)
                RunSql(Render(st), Nothing)
                Threading.Interlocked.Increment(Catalogs.SchemaVersion)
                Return Done()
        End Select
        Dim kinds As New Dictionary(Of String, VK)
        If params IsNot Nothing Then
            For Each p In params
                kinds(p.Name.ToLowerInvariant()) = p.Kind
            Next
        End If
        Dim rw = New Rewriter(st, Me, kinds)
        Dim sql = rw.Rewrite()
        Dim res = RunSql(sql, params, rw.ItemKinds)
        If res.IsQuery Then res.RowsAffected = res.Rows.Count
        Return res
    End Function

    Private Function RunSql(sql As String, params As List(Of SqlParam), Optional hints As List(Of VK) = Nothing) As StatementResult
        If Environment.GetEnvironmentVariable("SQLSTANDIN_TRACE") = "1" Then Console.Error.WriteLine("sqlite> " & sql)
        Using cmd = conn.CreateCommand()
            cmd.CommandText = sql
            If params IsNot Nothing Then
                For Each p In params
                    If p.Name Is Nothing OrElse p.Name = "" Then Continue For
                    Dim n = If(p.Name.StartsWith("@"), p.Name, "@" & p.Name).ToLowerInvariant()
                    If cmd.Parameters.Contains(n) Then Continue For
                    cmd.Parameters.AddWithValue(n, If(p.Value, DBNull.Value))
                Next
            End If
            Using r = cmd.ExecuteReader()
                If r.FieldCount = 0 Then
                    Return New StatementResult With {.RowsAffected = If(IsDml(sql), r.RecordsAffected, -1)}
                End If
                Return ReadResult(r, hints)
            End Using
        End Using
    End Function

    Private Shared Function IsDml(sql As String) As Boolean
        Dim s = sql.TrimStart().ToUpperInvariant()
        Return s.StartsWith("INSERT") OrElse s.StartsWith("UPDATE") OrElse s.StartsWith("DELETE")
    End Function

    ' ---------- result typing ----------

    Private Shared ReadOnly CanonicalDateRx As New Regex("^\d{4}-\d\d-\d\d \d\d:\d\d:\d\d(\.\d{1,3})?$", RegexOptions.Compiled)

    Private Shared Function ReadResult(r As SqliteDataReader, hints As List(Of VK)) As StatementResult
        Dim n = r.FieldCount
        Dim decl(n - 1) As String
        Dim rows As New List(Of Object())
        Dim declRead = False
        While r.Read()
            If Not declRead Then
                For i = 0 To n - 1
                    decl(i) = SafeDecl(r, i)
                Next
                declRead = True
            End If
            Dim vals(n - 1) As Object
            For i = 0 To n - 1
                Dim v = r.GetValue(i)
                vals(i) = If(TypeOf v Is DBNull, Nothing, v)
            Next
            rows.Add(vals)
        End While
        If Not declRead Then
            For i = 0 To n - 1
                decl(i) = SafeDecl(r, i)
            Next
        End If
        Dim cols As New List(Of ResultColumn)
        For i = 0 To n - 1
            Dim name = r.GetName(i)
            Dim kind = ColumnKind(decl(i), rows, i)
            If IsStorageName(decl(i)) AndAlso hints IsNot Nothing AndAlso hints.Count = n AndAlso rows.All(Function(row) row(i) Is Nothing) Then
                Select Case hints(i)
                    Case VK.Num : kind = Kind.Float
                    Case VK.Dt : kind = Kind.DateTime
                End Select
            End If
            ' A name containing a parenthesis, operator, space, comma or quote comes back empty,
            ' so an alias such as [a b] loses its name, unlike in SQL Server, which keeps aliases
            ' as written.
            If name.IndexOfAny("()+-*/ ,'".ToCharArray()) >= 0 Then name = ""
            Dim col As New ResultColumn With {.Name = name, .Kind = kind}
            For Each row In rows
                row(i) = ConvertValue(row(i), kind)
                If (kind = Kind.Text AndAlso row(i) IsNot Nothing AndAlso CStr(row(i)).Length > 4000) OrElse
                   (kind = Kind.Blob AndAlso row(i) IsNot Nothing AndAlso CType(row(i), Byte()).Length > 8000) Then col.IsMax = True
            Next
            cols.Add(col)
        Next
        Return New StatementResult With {.Columns = cols, .Rows = rows}
    End Function

    ''' <summary>No declared type: what Microsoft.Data.Sqlite reports for computed columns (the value's storage class).</summary>
    Private Shared Function IsStorageName(decl As String) As Boolean
        Dim d = If(decl, "").Trim().ToUpperInvariant()
        Return d = "" OrElse d = "INTEGER" OrElse d = "REAL" OrElse d = "TEXT" OrElse d = "BLOB" OrElse d = "NULL"
    End Function

    Private Shared Function SafeDecl(r As SqliteDataReader, i As Integer) As String
        Try
            Return r.GetDataTypeName(i)
        Catch
            Return Nothing
        End Try
    End Function

    Private Shared Function ColumnKind(decl As String, rows As List(Of Object()), i As Integer) As Kind
        Dim d = If(decl, "").Trim().ToUpperInvariant()
        If Not IsStorageName(d) Then
            Dim baseName As String = Nothing, args As Integer() = Nothing
            SplitType(d, baseName, args)
            Dim k = KindOf(baseName)
            If k = Kind.Int Then
                For Each row In rows
                    Dim v = ConvertValue(row(i), Kind.BigInt)
                    If v IsNot Nothing AndAlso (CLng(v) > Integer.MaxValue OrElse CLng(v) < Integer.MinValue) Then Return Kind.BigInt
                Next
            End If
            Return k
        End If
        ' computed column: type from the values
        Dim anyInt = False, anyReal = False, anyText = False, anyBlob = False, allDates = True
        For Each row In rows
            Dim v = row(i)
            If v Is Nothing Then Continue For
            If TypeOf v Is Long Then
                anyInt = True
            ElseIf TypeOf v Is Double Then
                anyReal = True
            ElseIf TypeOf v Is Byte() Then
                anyBlob = True
            Else
                anyText = True
                If Not CanonicalDateRx.IsMatch(CStr(v)) Then allDates = False
            End If
        Next
        If anyBlob AndAlso Not (anyInt OrElse anyReal OrElse anyText) Then Return Kind.Blob
        If anyText Then Return If(allDates AndAlso Not (anyInt OrElse anyReal OrElse anyBlob), Kind.DateTime, Kind.Text)
        If anyReal Then Return Kind.Float
        If anyInt Then
            For Each row In rows
                If row(i) IsNot Nothing AndAlso (CLng(row(i)) > Integer.MaxValue OrElse CLng(row(i)) < Integer.MinValue) Then Return Kind.BigInt
            Next
            Return Kind.Int
        End If
        If d = "INTEGER" Then Return Kind.Int
        If d = "REAL" Then Return Kind.Float
        Return Kind.Text
    End Function

    ''' <summary>A stored value as the .NET value sent for a column of the given kind (Nothing for NULL or unconvertible).</summary>
    Private Shared Function ConvertValue(v As Object, k As Kind) As Object
        If v Is Nothing Then Return Nothing
        Select Case k
            Case Kind.Int, Kind.BigInt
                If TypeOf v Is Long Then Return v
                Dim n = ToNum(v)
                If n Is Nothing Then Return Nothing
                Return CLng(Math.Truncate(CDbl(n)))
            Case Kind.Float
                If TypeOf v Is Double Then Return v
                Dim n = ToNum(v)
                If n Is Nothing Then Return Nothing
                Return CDbl(n)
            Case Kind.Bit
                Dim n = ToNum(v)
                If n Is Nothing Then
                    If TypeOf v Is String AndAlso CStr(v).Trim().Equals("true", StringComparison.OrdinalIgnoreCase) Then Return True
                    Return If(TypeOf v Is String AndAlso CStr(v).Trim().Equals("false", StringComparison.OrdinalIgnoreCase), CObj(False), Nothing)
                End If
                Return CDbl(n) <> 0
            Case Kind.DateTime
                If TypeOf v Is DateTime Then Return v
                Dim dt As DateTime
                If ToDate(v, dt) Then Return dt
                Return Nothing
            Case Kind.Blob
                If TypeOf v Is Byte() Then Return v
                Return Encoding.Unicode.GetBytes(NumberText(v))
            Case Else
                If TypeOf v Is String Then Return v
                Return NumberText(v)
        End Select
    End Function

    ' ---------- ALTER TABLE ----------

    Private Sub AlterTable(st As List(Of Tok))
        ' ALTER TABLE name ...
        If st.Count < 4 OrElse Not st(1).IsWord("TABLE") Then Throw New TSqlException("Only ALTER TABLE is supported by the SQL Server stand-in.")
        Dim k = 2
        Dim nameToks As New List(Of Tok) From {st(k)}
        If k + 2 < st.Count AndAlso st(k + 1).Kind = TK.Dot Then nameToks.AddRange({st(k + 1), st(k + 2)}) : k += 2
        Dim tableName = st(k).Text
        Dim schemaName = If(nameToks.Count > 1, nameToks(0).Text, "main")
        k += 1
        If st(k).IsWord("WITH") AndAlso k + 1 < st.Count AndAlso st(k + 1).IsWord("CHECK", "NOCHECK") Then k += 2
        ' WITH CHECK / NOCHECK CONSTRAINT has no effect here, because constraints added after
        ' creation are never enforced.
        If st(k).IsWord("CHECK", "NOCHECK") Then Return  ' enabling/disabling constraints
        If st(k).IsWord("DROP") Then
            ' DROP CONSTRAINT is accepted and does nothing.
            If k + 1 < st.Count AndAlso st(k + 1).IsWord("CONSTRAINT") Then Return
            RunSql(Render(st), Nothing)
            Return
        End If
        If Not st(k).IsWord("ADD") Then Throw New TSqlException("This ALTER TABLE form is not supported by the SQL Server stand-in: " & Render(st))
        k += 1
        Dim rest = st.GetRange(k, st.Count - k)
        Dim items = Ddl.SplitTop(rest)
        For Each item In items
            Dim j = 0
            If item(0).IsWord("CONSTRAINT") Then j = 2
            If j < item.Count AndAlso item(j).IsWord("DEFAULT") Then
                ' ADD [CONSTRAINT n] DEFAULT expr FOR column: rewrite the DEFAULT clause in the stored schema
                Dim forIdx = item.FindLastIndex(Function(t) t.IsWord("FOR"))
                If forIdx < 0 Then Throw New TSqlException("DEFAULT without FOR in ALTER TABLE.")
                Dim expr = Ddl.DefaultExpr(item.GetRange(j + 1, forIdx - j - 1))
                SetDefault(schemaName, tableName, item(forIdx + 1).Text, expr)
            ElseIf j < item.Count AndAlso item(j).IsWord("PRIMARY", "UNIQUE", "FOREIGN", "CHECK") Then
                ' constraints added afterwards are not enforced
            Else
                RunSql("ALTER TABLE " & Render(nameToks) & " ADD COLUMN " & Ddl.ColumnDef(item, Nothing, False), Nothing)
            End If
        Next
    End Sub

    Private Sub SetDefault(schemaName As String, table As String, column As String, expr As String)
        Dim sql As String
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "SELECT sql FROM " & Quote(schemaName) & ".sqlite_master WHERE type='table' AND name=@n COLLATE NOCASE"
            cmd.Parameters.AddWithValue("@n", table)
            sql = TryCast(cmd.ExecuteScalar(), String)
        End Using
        If sql Is Nothing Then Throw New TSqlException("Invalid object name '" & table & "'.", 208)
        ' column definitions are written one per line by Ddl.CreateTable
        Dim lines = sql.Split({vbLf}, StringSplitOptions.None).ToList()
        Dim idx = lines.FindIndex(Function(l) l.TrimStart().StartsWith(Quote(column) & " ", StringComparison.OrdinalIgnoreCase))
        If idx < 0 Then Throw New TSqlException("Invalid column name '" & column & "'.", 207)
        Dim line = Regex.Replace(lines(idx), " DEFAULT \(.*?\)(?= COLLATE| NOT NULL|,?$)", "")
        Dim trail = If(line.EndsWith(","), ",", "")
        lines(idx) = line.TrimEnd(","c) & " DEFAULT (" & expr & ")" & trail
        Dim newSql = String.Join(vbLf, lines)
        Dim ver As Long
        Using cmd = conn.CreateCommand()
            cmd.CommandText = "PRAGMA " & Quote(schemaName) & ".schema_version"
            ver = CLng(cmd.ExecuteScalar())
        End Using
        Exec("PRAGMA writable_schema=ON")
        Try
            Using cmd = conn.CreateCommand()
                cmd.CommandText = "UPDATE " & Quote(schemaName) & ".sqlite_master SET sql=@s WHERE type='table' AND name=@n COLLATE NOCASE"
                cmd.Parameters.AddWithValue("@s", newSql)
                cmd.Parameters.AddWithValue("@n", table)
                cmd.ExecuteNonQuery()
            End Using
            Exec("PRAGMA " & Quote(schemaName) & ".schema_version=" & (ver + 1).ToString())
        Finally
            Exec("PRAGMA writable_schema=OFF")
        End Try
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            conn?.Dispose()
        Catch
        End Try
        conn = Nothing
    End Sub
End Class

''' <summary>CREATE TABLE / CREATE INDEX with SQL Server types to SQLite, keeping the SQL Server type name as the declared type.</summary>
Public Module Ddl
    Public Function SplitTop(L As List(Of Tok)) As List(Of List(Of Tok))
        Dim r As New List(Of List(Of Tok))
        Dim cur As New List(Of Tok), depth = 0
        For Each t In L
            If t.Kind = TK.LP Then depth += 1
            If t.Kind = TK.RP Then depth -= 1
            If depth = 0 AndAlso t.Kind = TK.Comma Then
                If cur.Count > 0 Then r.Add(cur)
                cur = New List(Of Tok)
            Else
                cur.Add(t)
            End If
        Next
        If cur.Count > 0 Then r.Add(cur)
        Return r
    End Function

    Private Function NameList(L As List(Of Tok), lp As Integer) As List(Of String)
        Dim r As New List(Of String)
        For k = lp + 1 To Rewriter.MatchClose(L, lp) - 1
            If (L(k).Kind = TK.Word OrElse L(k).Kind = TK.QId) AndAlso Not L(k).IsWord("ASC", "DESC") Then r.Add(L(k).Text)
        Next
        Return r
    End Function

    Public Function DefaultExpr(toks As List(Of Tok)) As String
        Dim L = New List(Of Tok)(toks)
        Rewriter.FixFunctions(L)
        Return Render(L)
    End Function

    ''' <summary>SQLite declared type for a SQL Server type: the SQL Server name first, with a word that gives SQLite the right affinity.</summary>
    Private Function MapType(baseName As String, args As String) As (Decl As String, IsText As Boolean)
        Select Case baseName
            Case "INT", "INTEGER", "SMALLINT", "TINYINT", "BIGINT" : Return (baseName, False)
            Case "BIT" : Return ("BIT INTEGER", False)
            ' DECIMAL, NUMERIC and, below, MONEY values are stored as floating point, so they
            ' round in binary, unlike SQL Server's exact decimal types.
            Case "DECIMAL", "NUMERIC", "DEC" : Return (If(baseName = "DEC", "DECIMAL", baseName) & " REAL" & args, False)
            Case "MONEY", "SMALLMONEY" : Return (baseName & " REAL", False)
            Case "FLOAT", "REAL" : Return (baseName, False)
            Case "DATETIME", "DATE", "SMALLDATETIME", "DATETIME2", "DATETIMEOFFSET", "TIME" : Return (baseName & " TEXT", False)
            Case "CHAR", "VARCHAR", "NCHAR", "NVARCHAR"
                ' The length stays only in the declared type text and SQLite doesn't enforce it,
                ' so a longer string is stored whole; SQL Server by default rejects it with a
                ' truncation error.
                Return (baseName & If(args.ToUpperInvariant().Contains("MAX"), "", args), True)
            Case "TEXT" : Return ("VARCHAR", True)
            Case "NTEXT" : Return ("NTEXT", True)
            Case "SYSNAME" : Return ("NVARCHAR(128)", True)
            Case "UNIQUEIDENTIFIER", "XML", "SQL_VARIANT", "HIERARCHYID" : Return (baseName & " TEXT", True)
            Case "BINARY", "VARBINARY", "IMAGE", "TIMESTAMP", "ROWVERSION" : Return (baseName & " BLOB", False)
            Case Else : Throw New TSqlException("Column, parameter, or variable: cannot find data type " & baseName & ".", 2715)
        End Select
    End Function

    ''' <summary>One column definition; pkSingle: the table's primary key is this column alone (for IDENTITY).</summary>
    Public Function ColumnDef(def As List(Of Tok), ByRef identityInfo As String, pkSingle As Boolean, Optional ByRef usedPk As Boolean = False) As String
        Dim colName = def(0).Text
        If def.Count < 2 Then Throw New TSqlException("Column definition without a type: " & Render(def))
        If def(1).IsWord("AS") Then Throw New TSqlException("Computed columns are not supported by the SQL Server stand-in.")
        Dim baseName = def(1).Text.ToUpperInvariant()
        Dim k = 2, args = ""
        If k < def.Count AndAlso def(k).Kind = TK.LP Then
            Dim c = Rewriter.MatchClose(def, k)
            args = String.Concat(def.GetRange(k, c - k + 1).Select(Function(t) t.Text))
            k = c + 1
        End If
        If baseName = "DOUBLE" AndAlso k < def.Count AndAlso def(k).IsWord("PRECISION") Then baseName = "FLOAT" : k += 1
        Dim mapped = MapType(baseName, args)
        Dim identity = False, notNull = False, pk = False, unique = False, dflt As String = Nothing
        While k < def.Count
            Dim t = def(k)
            If t.IsWord("IDENTITY") Then
                identity = True
                ' The seed and increment of IDENTITY(seed, increment) are skipped, so numbering
                ' starts at 1 and steps by 1 whatever they say, unlike in SQL Server.
                If k + 1 < def.Count AndAlso def(k + 1).Kind = TK.LP Then k = Rewriter.MatchClose(def, k + 1)
            ElseIf t.IsWord("NOT") AndAlso k + 1 < def.Count AndAlso def(k + 1).IsWord("NULL") Then
                notNull = True : k += 1
            ElseIf t.IsWord("PRIMARY") Then
                pk = True : k += 1
                If k + 1 < def.Count AndAlso def(k + 1).IsWord("CLUSTERED", "NONCLUSTERED") Then k += 1
            ElseIf t.IsWord("UNIQUE") Then
                unique = True
                If k + 1 < def.Count AndAlso def(k + 1).IsWord("CLUSTERED", "NONCLUSTERED") Then k += 1
            ElseIf t.IsWord("CONSTRAINT") Then
                k += 1
            ElseIf t.IsWord("DEFAULT") Then
                Dim s = k + 1, e = s
                If e < def.Count AndAlso def(e).Kind = TK.LP Then
                    e = Rewriter.MatchClose(def, e)
                ElseIf e + 1 < def.Count AndAlso def(e).Kind = TK.Op AndAlso def(e + 1).Kind = TK.Num Then
                    e += 1
                ElseIf e + 1 < def.Count AndAlso def(e).Kind = TK.Word AndAlso def(e + 1).Kind = TK.LP Then
                    e = Rewriter.MatchClose(def, e + 1)
                End If
                dflt = DefaultExpr(def.GetRange(s, e - s + 1))
                k = e
            ElseIf t.IsWord("COLLATE") Then
                k += 1
            ElseIf t.IsWord("REFERENCES", "CHECK") Then
                ' Column-level REFERENCES and CHECK end the parse of the definition; neither is
                ' enforced, unlike in SQL Server, and anything written after them is dropped.
                Exit While
            ElseIf t.IsWord("WITH") AndAlso k + 1 < def.Count AndAlso def(k + 1).Kind = TK.LP Then
                k = Rewriter.MatchClose(def, k + 1)
            End If
            k += 1
        End While
        Dim sb As New StringBuilder(Quote(colName) & " ")
        ' int IDENTITY becomes SQLite's own INTEGER PRIMARY KEY; other IDENTITY columns (bigint keeps its type) are filled by a trigger
        If identity AndAlso (pk OrElse pkSingle) AndAlso (baseName = "INT" OrElse baseName = "SMALLINT" OrElse baseName = "TINYINT") Then
            sb.Append("INTEGER PRIMARY KEY AUTOINCREMENT")
            usedPk = True
        Else
            sb.Append(If(identity, baseName & " IDENTITY", mapped.Decl))
            If pk Then sb.Append(" PRIMARY KEY") : usedPk = True
            If identity Then identityInfo = colName
        End If
        If notNull AndAlso Not identity Then sb.Append(" NOT NULL")
        If unique Then sb.Append(" UNIQUE")
        If dflt IsNot Nothing Then sb.Append(" DEFAULT (" & dflt & ")")
        If mapped.IsText AndAlso Not identity Then sb.Append(" COLLATE TSQL")
        Return sb.ToString()
    End Function

    Public Function CreateTable(st As List(Of Tok)) As String
        Dim lp = st.FindIndex(Function(t) t.Kind = TK.LP)
        If lp < 0 Then Throw New TSqlException("CREATE TABLE without column list.")
        Dim nameToks = st.GetRange(2, lp - 2)
        Dim tableName = nameToks(nameToks.Count - 1).Text
        Dim close = Rewriter.MatchClose(st, lp)
        Dim defs = SplitTop(st.GetRange(lp + 1, close - lp - 1))
        Dim pkCols As List(Of String) = Nothing
        Dim uniques As New List(Of List(Of String))
        Dim columnDefs As New List(Of List(Of Tok))
        For Each d In defs
            Dim j = 0
            If d(0).IsWord("CONSTRAINT") Then j = 2
            If j >= d.Count Then Continue For
            If d(j).IsWord("PRIMARY") Then
                pkCols = NameList(d, d.FindIndex(j, Function(t) t.Kind = TK.LP))
            ElseIf d(j).IsWord("UNIQUE") Then
                uniques.Add(NameList(d, d.FindIndex(j, Function(t) t.Kind = TK.LP)))
            ElseIf d(j).IsWord("FOREIGN", "CHECK", "INDEX") Then
                ' not enforced
            Else
                columnDefs.Add(d)
            End If
        Next
        Dim lines As New List(Of String)
        Dim identityCol As String = Nothing, pkUsed = False
        For Each d In columnDefs
            Dim pkSingle = (pkCols Is Nothing AndAlso Not columnDefs.Any(Function(x) x.Any(Function(t) t.IsWord("PRIMARY")))) OrElse
                           (pkCols IsNot Nothing AndAlso pkCols.Count = 1 AndAlso String.Equals(pkCols(0), d(0).Text, StringComparison.OrdinalIgnoreCase))
            Dim used = False
            lines.Add(ColumnDef(d, identityCol, pkSingle, used))
            If used Then pkUsed = True
        Next
        If pkCols IsNot Nothing AndAlso Not pkUsed Then lines.Add("PRIMARY KEY (" & String.Join(", ", pkCols.Select(AddressOf Quote)) & ")")
        For Each u In uniques
            lines.Add("UNIQUE (" & String.Join(", ", u.Select(AddressOf Quote)) & ")")
        Next
        Dim fullName = Render(nameToks)
        Dim sql = "CREATE TABLE " & fullName & " (" & vbLf & "  " & String.Join("," & vbLf & "  ", lines) & vbLf & ")"
        If identityCol IsNot Nothing Then
            Dim trigName = If(nameToks.Count > 1, Render(nameToks.GetRange(0, nameToks.Count - 2)) & ".", "") & Quote(tableName & "__identity")
            ' The trigger numbers each new row as max+1 over the rows present. After the highest
            ' row is deleted, its value is therefore given out again, unlike SQL Server's
            ' identity, which doesn't reuse values.
            sql &= ";" & vbLf & "CREATE TRIGGER " & trigName & " AFTER INSERT ON " & Quote(tableName) & " FOR EACH ROW WHEN NEW." & Quote(identityCol) & " IS NULL BEGIN " &
                   "UPDATE " & Quote(tableName) & " SET " & Quote(identityCol) & " = (SELECT coalesce(max(" & Quote(identityCol) & "), 0) + 1 FROM " & Quote(tableName) & ") WHERE rowid = NEW.rowid; END"
        End If
        Return sql
    End Function

    Public Function CreateIndex(st As List(Of Tok)) As String
        Dim L As New List(Of Tok)
        Dim k = 0
        While k < st.Count
            Dim t = st(k)
            If t.IsWord("CLUSTERED", "NONCLUSTERED") Then
                k += 1 : Continue While
            End If
            If (t.IsWord("WITH") OrElse t.IsWord("INCLUDE")) AndAlso k + 1 < st.Count AndAlso st(k + 1).Kind = TK.LP Then
                ' INCLUDE columns and WITH options are dropped, so the index holds only its key
                ' columns.
                k = Rewriter.MatchClose(st, k + 1) + 1 : Continue While
            End If
            ' The ON filegroup clause and everything after it is dropped.
            If t.IsWord("ON") AndAlso L.Any(Function(x) x.Kind = TK.RP) Then Exit While  ' ON [PRIMARY] filegroup
            L.Add(t)
            k += 1
        End While
        Return Render(L)
    End Function
End Module
