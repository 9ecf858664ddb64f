' Test helper: finds one row of a table and compares its numeric columns.
Public Module Expect
    Public Function Row(ByVal table As DataTable, ByVal column As String, ByVal value As String) As DataRow
        Return table.Select(column & " = '" & value & "'").Single()
    End Function

    ' fields: column names, comma-separated, in the order of values.
    Public Sub Fields(ByVal row As DataRow, ByVal fields As String, ParamArray values() As Double)
        Dim names() As String = fields.Split(","c)
        For i As Integer = 0 To names.Length - 1
            Assert.True(Math.Abs(values(i) - CDbl(row(names(i)))) < 0.00001, names(i) & ": expected " & values(i) & ", got " & row(names(i)).ToString())
        Next
    End Sub
End Module
