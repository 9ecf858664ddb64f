' Reads payroll figures for manual-labour staff (JOB_TYPE '手工') from the configured SQL Server
' database for one date given as a string. Both shared functions run a parameterised SqlDataSource
' select through connstrASO. One returns the full-workday count from FullWorkDay. The other builds
' a string-only report with one row per worker and adds per-department totals fetched through
' PayrollDataAccess.
Imports System.Data
Imports System.Data.SqlClient
Imports System.Web.UI
Imports System.Web.UI.WebControls

Public Class Verification


    ''' <summary>
    ''' Evaluated once, when the class is first touched; a missing "ASOConnectionString2" entry
    ''' makes that first use fail.
    ''' </summary>
    Public Shared connstrASO As String = System.Configuration.ConfigurationManager.ConnectionStrings("ASOConnectionString2").ConnectionString

    ''' <summary>
    ''' Returns only the first matching row's FullDay as text; with no row for the date, Item(0)
    ''' throws, and a DBNull FullDay makes CInt throw.
    ''' </summary>
    Public Shared Function GET應出勤天數(ByVal TextBox1 As String) As String

        Dim strFulldays As Integer
        Dim strcommasoObj As SqlDataSource
        Dim strcommasoDs As DataView

        Dim strSQLcmd As String = "SELECT NAME,code,Dept,job_type,FullDay,Date from FullWorkDay  where date=@date and JOB_TYPE='手工' "

        strcommasoObj = New SqlDataSource(connstrASO, strSQLcmd)
        ' Null input becomes an empty string, and turning off ConvertEmptyStringToNull keeps it as
        ' text, so the query compares against a string rather than NULL.
        Dim dateParameter As New Parameter("date", TypeCode.String, If(TextBox1, String.Empty))
        dateParameter.ConvertEmptyStringToNull = False
        strcommasoObj.SelectParameters.Add(dateParameter)

        ' SqlDataSource defaults to DataSet mode, which is why Select yields a DataView that this
        ' cast depends on.
        strcommasoDs = CType(strcommasoObj.Select(New DataSourceSelectArguments()), DataView)


        strFulldays = CInt(strcommasoDs.Item(0)("FullDay"))
        Return CStr(strFulldays)

    End Function

    ''' <summary>
    ''' Copies selected salary columns, trimmed, into a fixed all-string schema and fills
    ''' SumInspection and Quntity from department lookups.
    ''' </summary>
    Public Shared Function GET手工人員資料(ByVal TextBox1 As String) As DataTable

        Dim dtFromsalary As New DataTable
        Dim dtReport As New DataTable
        Dim dtDeptPeopleSumIR As New DataTable
        dtReport.Columns.Add(New DataColumn("Dept", GetType(String)))
        dtReport.Columns.Add(New DataColumn("Code", GetType(String)))
        dtReport.Columns.Add(New DataColumn("name", GetType(String)))
        dtReport.Columns.Add(New DataColumn("Arate", GetType(String)))
        dtReport.Columns.Add(New DataColumn("InspectionRate", GetType(String)))
        dtReport.Columns.Add(New DataColumn("SumInspection", GetType(String)))
        dtReport.Columns.Add(New DataColumn("Quntity", GetType(String)))
        dtReport.Columns.Add(New DataColumn("OvertimeM", GetType(String)))
        dtReport.Columns.Add(New DataColumn("Date", GetType(String)))


        Dim strSQLcmd As String = "SELECT [DeptCode],[DEPT] ,[NAME],[CODE],[Job_TypeCode],[JOB_TYPE], [Fulldays], [Adays], [sdays], [Arate], [Bpaid], [Bsalary], [Fbonus],[Dallowance] ,[Obonus] ,[InspectionRate],[OvertimeM],[ForceBonus] ,[Bonus],[Ppay],[LastPpay],[Tpay] ,[DATE] FROM [ASO].[dbo].[MonthlySalaryOfCadres] where date=@date and JOB_TYPE='手工' "


        Dim strcommasoObj As SqlDataSource = New SqlDataSource(connstrASO, strSQLcmd)
        Dim dateParameter As New Parameter("date", TypeCode.String, If(TextBox1, String.Empty))
        dateParameter.ConvertEmptyStringToNull = False
        strcommasoObj.SelectParameters.Add(dateParameter)
        Dim strcommasoDs As DataView = CType(strcommasoObj.Select(New DataSourceSelectArguments()), DataView)
        dtFromsalary = strcommasoDs.ToTable


        ' Fetched once before the loop, so SumIR and QT search the same per-department table for
        ' every worker.
        dtDeptPeopleSumIR = PayrollDataAccess.GET每組計件人員的人數和達成率加總(TextBox1)

        ' The loop indexes dtFromsalary by the view's count, which lines up because ToTable was
        ' built from that same view.
        For i As Integer = 0 To strcommasoDs.Count - 1
            dtReport.Rows.Add(dtReport.NewRow)
            dtReport.Rows(dtReport.Rows.Count - 1)("Dept") = dtFromsalary.Rows(i)("Dept").ToString.Trim
            dtReport.Rows(dtReport.Rows.Count - 1)("Code") = dtFromsalary.Rows(i)("Code").ToString.Trim
            dtReport.Rows(dtReport.Rows.Count - 1)("Name") = dtFromsalary.Rows(i)("Name").ToString.Trim
            dtReport.Rows(dtReport.Rows.Count - 1)("Arate") = dtFromsalary.Rows(i)("Arate").ToString.Trim
            dtReport.Rows(dtReport.Rows.Count - 1)("InspectionRate") = dtFromsalary.Rows(i)("InspectionRate").ToString.Trim
            dtReport.Rows(dtReport.Rows.Count - 1)("SumInspection") = PayrollDataAccess.SumIR(dtFromsalary.Rows(i)("Dept").ToString.Trim, dtDeptPeopleSumIR)
            dtReport.Rows(dtReport.Rows.Count - 1)("Quntity") = PayrollDataAccess.QT(dtFromsalary.Rows(i)("Dept").ToString.Trim, dtDeptPeopleSumIR)
            dtReport.Rows(dtReport.Rows.Count - 1)("OvertimeM") = dtFromsalary.Rows(i)("OvertimeM").ToString.Trim
            ' Each row takes the requested date string, not the DATE column read from the
            ' database.
            dtReport.Rows(dtReport.Rows.Count - 1)("Date") = TextBox1.ToString.Trim

        Next

        Return dtReport
    End Function
End Class
