''' <summary>
''' Checks that GetReportDocument keeps the given path as FileName and the very same DataTable
''' instance, not a copy, as DataSource.
''' </summary>
Public Class ReportTests
    <Fact>
    Public Sub P5_GetReportDocument_loads_the_report_and_holds_the_table()
        Dim path As String = IO.Path.GetTempFileName()
        Dim table As New DataTable()
        table.Columns.Add("Code")
        table.Rows.Add("A001")
        Dim doc = PayrollDataAccess.GetReportDocument(path, table)
        Assert.Equal(path, doc.FileName)
        Assert.Same(table, doc.DataSource)
    End Sub
End Class
