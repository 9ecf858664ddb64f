' Test helper: starts the SQL Server stand-in of stubs/SqlServer on 127.0.0.1, where src/Web.config points,
' with the ASO and HR schemas and a test's own input scripts, fresh for each test.
Imports System.Data.SqlClient
Imports System.Diagnostics
Imports System.IO

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Module StandIn
    Public ReadOnly Root As String = FindRoot()
    Private server As Process
    Private hooked As Boolean

    Private Function FindRoot() As String
        Dim dir As String = AppDomain.CurrentDomain.BaseDirectory
        Do Until File.Exists(Path.Combine(dir, "src", "App.vbproj"))
            dir = Path.GetDirectoryName(dir.TrimEnd(Path.DirectorySeparatorChar))
        Loop
        Return dir
    End Function

    ' Each script is "Catalog=path", the path relative to tests/data.
    Public Sub Start(ParamArray scripts() As String)
        [Stop]()
        If Not hooked Then
            AddHandler AppDomain.CurrentDomain.DomainUnload, Sub() [Stop]()
            AddHandler AppDomain.CurrentDomain.ProcessExit, Sub() [Stop]()
            hooked = True
        End If
        Dim args As New List(Of String) From {
            """" & Path.Combine(Root, "stubs", "SqlServer", "bin", "Debug", "net10.0", "SqlServer.dll") & """",
            """ASO=" & Path.Combine(Root, "src", "ASO.sql") & """",
            """XyHr=" & Path.Combine(Root, "stubs", "SqlServer", "XyHr.sql") & """"}
        For Each script As String In scripts
            Dim parts() As String = script.Split("="c)
            args.Add("""" & parts(0) & "=" & Path.Combine(Root, "tests", "data", parts(1)) & """")
        Next
        Dim info As New ProcessStartInfo("dotnet", String.Join(" ", args)) With {
            .UseShellExecute = False, .RedirectStandardOutput = True, .RedirectStandardError = True}
        server = Process.Start(info)
        Dim line As String = server.StandardOutput.ReadLine()
        Do Until line Is Nothing OrElse line.Trim() = "ready"
            line = server.StandardOutput.ReadLine()
        Loop
        If line Is Nothing Then Throw New InvalidOperationException("The stand-in did not start: " & server.StandardError.ReadToEnd())
    End Sub

    Public Sub [Stop]()
        SqlConnection.ClearAllPools()
        If server IsNot Nothing AndAlso Not server.HasExited Then
            server.Kill()
            server.WaitForExit()
        End If
        server = Nothing
    End Sub

    ' Runs a statement with values @p0, @p1, ... on the catalog of a setting, as input for a test.
    Public Sub Execute(ByVal connection As String, ByVal sql As String, ParamArray values() As Object)
        Using conn As New SqlConnection(Configuration.ConfigurationManager.ConnectionStrings(connection).ConnectionString)
            conn.Open()
            Using cmd As New SqlCommand(sql, conn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' Rows of a query on ASO (or the catalog given), for checking what a job stored.
    Public Function Rows(ByVal sql As String, Optional ByVal connection As String = "ASOConnectionString2") As DataTable
        Dim table As New DataTable()
        Using adapter As New SqlDataAdapter(sql, Configuration.ConfigurationManager.ConnectionStrings(connection).ConnectionString)
            adapter.Fill(table)
        End Using
        Return table
    End Function
End Module
