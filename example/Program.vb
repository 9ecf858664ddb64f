' The start of the library: one command a job of ../shared/jobs.md, making the calls a page makes,
' in the page's order, with the month and the job's other inputs taken from the command line.
' Usage: mono example.exe <command> <month yyyyMM> [inputs...]
Public Module Program
    Public Function Main(ByVal args() As String) As Integer
        If args.Length < 1 Then
            Console.WriteLine("usage: example <command> [month] [inputs...]")
            Return 2
        End If
        Dim command As String = args(0).ToUpperInvariant()
        Dim rest() As String = args.Skip(1).ToArray()
        If Checks.Run(command, rest) OrElse Workers.Run(command, rest) OrElse Monthly.Run(command, rest) _
            OrElse Cadres.Run(command, rest) OrElse Deductions.Run(command, rest) OrElse Leavers.Run(command, rest) Then
            Return 0
        End If
        Console.WriteLine("unknown command: " & args(0))
        Return 2
    End Function

    ' Prints a table's column names, then one line a row.
    Public Sub Print(ByVal title As String, ByVal table As DataTable)
        Console.WriteLine("== " & title & " (" & table.Rows.Count & " rows)")
        Console.WriteLine(String.Join(vbTab, table.Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName)))
        For Each row As DataRow In table.Rows
            Console.WriteLine(String.Join(vbTab, row.ItemArray.Select(Function(v) Convert.ToString(v))))
        Next
    End Sub

    Public Sub Print(ByVal title As String, ByVal value As Object)
        If TypeOf value Is DataTable Then
            Print(title, DirectCast(value, DataTable))
        ElseIf TypeOf value Is ArrayList Then
            Console.WriteLine(title & " = " & String.Join(", ", DirectCast(value, ArrayList).ToArray().Select(Function(v) Convert.ToString(v))))
        Else
            Console.WriteLine(title & " = " & Convert.ToString(value))
        End If
    End Sub

    ' Reads rows from a database, as a page's grid does, to build the table a job is handed.
    Public Function Query(ByVal connectionString As String, ByVal sql As String, ParamArray values() As Object) As DataTable
        Dim table As New DataTable()
        Using adapter As New SqlDataAdapter(sql, connectionString)
            For i As Integer = 0 To values.Length - 1
                adapter.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
            Next
            adapter.Fill(table)
        End Using
        Return table
    End Function
End Module
