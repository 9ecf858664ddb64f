' Stands in for SQL Server (speaks TDS, runs statements on SQLite): command line, start-up scripts and the listener.
Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Text.RegularExpressions

Module Program
    Function Main(args As String()) As Integer
        Dim port = 1433
        Dim dataDir As String = Nothing
        Dim scripts As New List(Of (Catalog As String, File As String))
        Dim i = 0
        While i < args.Length
            Dim a = args(i)
            If a = "--port" AndAlso i + 1 < args.Length Then
                port = Integer.Parse(args(i + 1)) : i += 1
            ElseIf a = "--data" AndAlso i + 1 < args.Length Then
                dataDir = args(i + 1) : i += 1
            ElseIf a.Contains("="c) AndAlso Not a.StartsWith("-") Then
                Dim eq = a.IndexOf("="c)
                scripts.Add((a.Substring(0, eq), a.Substring(eq + 1)))
            Else
                Console.Error.WriteLine("usage: SqlServer [--port N] [--data DIR] [CATALOG=script.sql ...]")
                Return 2
            End If
            i += 1
        End While
        System.Text.Encoding.RegisterProvider(System.Text.CodePagesEncodingProvider.Instance)
        If dataDir Is Nothing Then dataDir = Path.Combine(Path.GetTempPath(), "sqlserver-standin-" & Guid.NewGuid().ToString("N").Substring(0, 12))
        Catalogs.Init(dataDir)

        For Each s In scripts
            If Not RunScript(s.Catalog, s.File) Then Return 1
        Next

        Dim listener As New TcpListener(IPAddress.Loopback, port)
        listener.Start(100)
        Console.WriteLine("ready")
        Console.Out.Flush()
        Do
            Dim client = listener.AcceptTcpClient()
            Dim conn As New TdsConnection(client)
            Dim th As New Threading.Thread(AddressOf conn.Run) With {.IsBackground = True}
            th.Start()
        Loop
    End Function

    ''' <summary>Runs a T-SQL script (batches separated by GO lines) into a catalog; on failure prints the error and the statement.</summary>
    Private Function RunScript(catalog As String, file As String) As Boolean
        If Not IO.File.Exists(file) Then
            Console.Error.WriteLine("script not found: " & file)
            Return False
        End If
        Dim text = IO.File.ReadAllText(file)
        ' The number a GO line may carry is matched and dropped, so each batch runs once here,
        ' whereas sqlcmd runs the batch before GO n that many times.
        Dim batches = Regex.Split(text, "^[ \t]*GO[ \t]*(?:\d+[ \t]*)?;?[ \t]*\r?$", RegexOptions.Multiline Or RegexOptions.IgnoreCase)
        Using s As New Session(catalog)
            ' All batches of a script share one transaction that is committed only at the end,
            ' unlike sqlcmd, which by default commits each batch's statements as they run.
            s.BeginTransaction()
            For Each b In batches
                If b.Trim() = "" Then Continue For
                Dim outcome = s.ExecuteBatch(b, Nothing)
                If outcome.ErrorMessage IsNot Nothing Then
                    Console.Error.WriteLine(file & ": error " & outcome.ErrorNumber & ": " & outcome.ErrorMessage)
                    Console.Error.WriteLine("statement: " & outcome.FailedStatement)
                    Return False
                End If
                If Not s.InTransaction Then s.BeginTransaction()
            Next
            s.EndTransaction(True)
        End Using
        Return True
    End Function
End Module
