' Stand-in for Crystal Reports' ReportDocument (the report renderer can't be had here): it keeps the
' report file it was loaded from and the data handed to it, and renders nothing.
Imports System.Data

Namespace CrystalDecisions.CrystalReports.Engine
    Public Class ReportDocument
        Public Property FileName As String
        Public Property DataSource As DataTable

        Public Sub Load(ByVal filename As String)
            If Not System.IO.File.Exists(filename) Then Throw New System.IO.FileNotFoundException("Report file not found.", filename)
            Me.FileName = filename
        End Sub

        Public Sub SetDataSource(ByVal dataTable As DataTable)
            DataSource = dataTable
        End Sub
    End Class
End Namespace
