Imports System.Web
Imports System.Data.SqlClient
Imports System.Web.UI.WebControls
Imports System.Web.UI

Public Class CMonthly
    ''' <summary>
    ''' HR-side connection, used for the employee query, piece-work totals and job headcounts.
    ''' </summary>
    Public Shared connstr As String = System.Configuration.ConfigurationManager.ConnectionStrings("XyHrConnectionString").ConnectionString
    ''' <summary>
    ''' Payroll-side connection, used for BasePaid, the rate and score tables, and
    ''' MonthlySalaryOfCadres itself.
    ''' </summary>
    Public Shared connstrASO As String = System.Configuration.ConfigurationManager.ConnectionStrings("ASOConnectionString2").ConnectionString
    ''' <summary>
    ''' Department code lists are kept as SQL IN-list text. CInspectionRate月薪 and CForceBonus月薪 test
    ''' membership by searching for the quoted code, so "'7'" matches only the first entry and not
    ''' '7001'.
    ''' </summary>
    Public Shared TmpStr品管部門 As String = "('7','7001','7002')"
    Public Shared TmpStr樣品部門 As String = "('5300')"
    Public Shared TmpStr保安部門 As String = "('2600')"
    Public Shared TmpStr廚房部門 As String = "('2301')"
    Public Shared TmpStr環保部門 As String = "('2700')"
    Public Shared TmpStr裁品部門 As String = "('6005')"
    Public Shared TmpStr機修部門 As String = "('6004')"
    ''' <summary>
    ''' Job codes removed from the salaried staff query by its "not in" clause.
    ''' </summary>
    Public Shared strSqlEmployee幹部工種名稱 As String = "('6207','6201','620016','6301','6302','6303','6304','62004','6205','6206','6204','620017','6203','6305','6306','62007','62008','62009','62010','62013','62012','620014','620015','62014','118','620019','620018')"
    ''' <summary>
    ''' Base employee query. It keeps rows with State below 9, a known job name and a LongName other
    ''' than '台幹', and it labels jxfs 01 as '計件' and everything else as '月薪'. TYPECODE and
    ''' Job_TypeCode are both E_ZhiWu.CODE. The text ends inside the WHERE clause so
    ''' GetBaseDataMonth can append more conditions.
    ''' </summary>
    Public Shared strSql多項在職人員資料月薪 As String = "SELECT Q.Code,Q.Name,Dept=ZlDept.LongName,TYPE=E_ZhiWu.Name,Q.PyDate,PayType =(CASE jxfs WHEN 01 THEN '計件' ELSE '月薪'END) ,Dept2=ZlDept.Name,TYPECODE=E_ZhiWu.CODE,Job_TypeCode=E_ZhiWu.CODE,Deptcode=ZlDept.code FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu = E_ZhiWu.Code WHERE State < 9 and E_ZhiWu.Name is not null and ZlDept.LongName <> '台幹' and E_ZhiWu.Code not in " & strSqlEmployee幹部工種名稱

    ''' <summary>
    ''' Every query in this class binds its values here as string parameters. Nothing becomes an
    ''' empty string, and ConvertEmptyStringToNull is turned off, so an empty value is compared as
    ''' '' instead of becoming NULL, which would match no rows.
    ''' </summary>
    Private Shared Sub AddSelectParameter(ByVal TmpDataSource As Web.UI.WebControls.SqlDataSource, ByVal TmpName As String, ByVal TmpValue As String)
        Dim TmpParameter As New Parameter(TmpName, TypeCode.String, If(TmpValue, ""))
        TmpParameter.ConvertEmptyStringToNull = False
        TmpDataSource.SelectParameters.Add(TmpParameter)
    End Sub

    ''' <summary>
    ''' Turns Nothing, DBNull or blank text into 0 and returns any other value unchanged. This keeps
    ''' the numeric insert parameters from receiving blanks.
    ''' </summary>
    Private Shared Function NumberOrZero(ByVal TmpValue As Object) As Object
        If TmpValue Is Nothing OrElse IsDBNull(TmpValue) OrElse TmpValue.ToString = "" Then
            Return 0
        End If
        Return TmpValue
    End Function

    ''' <summary>
    ''' Full-attendance bonus amounts (Fbonus) from BasePaid for one month. ToTable with
    ''' distinct=True drops rows that repeat the same code, Fbonus and date. CFbonus and
    ''' TransTable月薪獨立新增 read it through FindCreated定薪獨立新增.
    ''' </summary>
    Public Shared Function GetBasePaid定薪全勤(ByVal TmpDate As String) As DataTable
        Dim tmpstr As String = "select code,Fbonus,date from BasePaid where date=@date"
        Dim Tmp定薪 As New Web.UI.WebControls.SqlDataSource(connstrASO, tmpstr)
        AddSelectParameter(Tmp定薪, "date", TmpDate)
        Dim TmpView As DataView = Tmp定薪.Select(New DataSourceSelectArguments)
        Return TmpView.ToTable("test", True, "code", "Fbonus", "date")

    End Function

    ''' <summary>
    ''' The caller supplies the table name and the month is bound as a parameter. The code, Dayoff,
    ''' date rows are returned without removing duplicates, and Find放工查詢 uses the first match.
    ''' </summary>
    Public Shared Function Get放工(ByVal TmpTable As String, ByVal TmpDate As String) As DataTable
        Dim tb As DataView
        Dim Kqqj_view As Web.UI.WebControls.SqlDataSource
        Kqqj_view = New Web.UI.WebControls.SqlDataSource(connstrASO, "select code,Dayoff,date from " & TmpTable & " where Date=@Date")
        AddSelectParameter(Kqqj_view, "Date", TmpDate)
        tb = Kqqj_view.Select(New System.Web.UI.DataSourceSelectArguments())
        Return tb.ToTable
    End Function

    ''' <summary>
    ''' Builds one pay row per employee row of TmpTableX. TmpTableX has the shape produced by
    ''' GetOperateDate月薪, and YearMonth is a "yyyyMM" style string whose first six characters are
    ''' parsed. All lookups run once before the loop, and the helpers then search those in-memory
    ''' tables by employee code. Salary is an hourly figure: for example, a base of 1740 gives 1740
    ''' / 21.75 / 8 = 10. It is used only when COvertimeM月薪 falls back to day-based overtime.
    ''' </summary>
    Public Shared Function TransTable月薪(ByVal TmpTableX As DataTable, ByVal YearMonth As String) As DataTable
        Dim Salary As Double = PayrollDataAccess.GetBasePaid(YearMonth) / 21.75 / 8

        Dim I As Integer
        Dim MonthDays, SUNDAY As Integer
        Dim TmpdtY2 As String = PayrollDataAccess.Get國定假日(YearMonth)
        ' Month length is found by counting which of days 1 to 31 form a valid date, so a short
        ' month gives 28, 29 or 30.
        MonthDays = CMonthDays月薪(YearMonth)

        SUNDAY = CSUNDAY月薪(YearMonth)


        Dim MonthlySalaryOfCadresDataTable1 As New DataSet1.MonthlySalaryOfCadresDataTable

        '取出部門人員所上班天數名單
        Dim TCinvestmentAndAdays As DataTable = CWorkers.GetTCinvestmentAndAdays(YearMonth)

        '基本工資
        Dim BasePaidWagePaper As DataTable = GetBasePaidWagePaper(YearMonth)

        'B11506 讀取 Base_MangeDayoff 資料表
        Dim Dayoff As DataTable = Get放工("BASE_MangeDayoff", YearMonth)

        ' Needed only for employees who reach the job-type branch at the end of CInspectionRate月薪.
        Dim TmpTable主管達成率 As DataTable = Get計薪手工部門達成率(YearMonth)

        ' The score from BASE_CropQuality is passed as Tmp裁品達成率 for department 6005. The
        ' BASE_Inspection score on the next line is passed as Tmp品管達成率 for the TmpStr品管部門 codes.
        ' Both are the first row's raw Score, without division by 100.
        Dim TmpTable品管部門達成率 As Double = Get裁品品管達成率("BASE_CropQuality", YearMonth)

        Dim InspectionRate As Double = Get裁品品管達成率("BASE_Inspection", YearMonth)
        Dim InspectionRatePinguan As DataTable = Get樣品課達成率(YearMonth)
        ' These three tables and N機修達成率 hold Code and Score rows, and Find達成率月薪 later divides the
        ' score by 100.
        Dim SecurityReachedRate As DataTable = GetShare達成率("Security", YearMonth)
        Dim KitchenDeptReachedRate As DataTable = GetShare達成率("KitchenDeptReachedRate", YearMonth)
        Dim GreenCourseMonthDeptReachedRate As DataTable = GetShare達成率("GreenCourseMonthDeptReachedRate", YearMonth)
        Dim N機修達成率 As DataTable = GetShare達成率("BASE_MachineRepair", YearMonth)

        '取得全勤
        Dim BasePaidFulldays As DataTable = GetBasePaid定薪全勤(YearMonth)
        '計件人員的獎金計算1.舊的修件基本工資表2.新的千禧核薪資料
        Dim TmpTable計薪 As DataTable = PayrollDataAccess.GetBaseData計薪(YearMonth)

        '抓取裁切組所有件資
        Dim 裁切組所有件資 As Double = Get裁切組所有件資(YearMonth)
        Dim 裁切組同工種人數 As DataTable = Get裁切組同工種人數()
        '取得長年度所有的應發金額及調整時間
        Dim Tpay As DataTable = PayrollDataAccess.Get應發調整(YearMonth)

        ' The output table starts empty and gets exactly one new row per input row, so Rows(I) is
        ' always the row just added for TmpTableX.Rows(I).
        For I = 0 To TmpTableX.Rows.Count - 1
            MonthlySalaryOfCadresDataTable1.Rows.Add(MonthlySalaryOfCadresDataTable1.NewRow())
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("DeptCode") = TmpTableX.Rows(I).Item("DeptCode").ToString.Trim
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("DEPT") = TmpTableX.Rows(I).Item("DEPT").ToString.Trim
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("NAME") = TmpTableX.Rows(I).Item("NAME").ToString.Trim
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("CODE") = TmpTableX.Rows(I).Item("CODE").ToString.Trim
            ' Job_TypeCode feeds the overtime cap and the last branch of CInspectionRate月薪, so it
            ' must be set before those calls further down the loop.
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Job_TypeCode") = PayrollDataAccess.GetJobTypeCode(TmpTableX.Rows(I).Item("CODE"), TmpTableX.Rows(I).Item("TypeCode"), YearMonth)
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("JOB_TYPE") = TmpTableX.Rows(I).Item("TYPE").ToString.Trim

            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Hire_Date1") = TmpTableX.Rows(I).Item("PyDate")
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Hire_Date2") = PayrollDataAccess.GetHire_Date2Data(TmpTableX.Rows(I).Item("CODE"), TmpTableX.Rows(I).Item("PyDate"), YearMonth)

            ' PayType is taken from the query's jxfs label, unlike the 獨立新增 path, which always
            ' writes '月薪'.
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("PayType") = TmpTableX.Rows(I).Item("PayType")
            '扣除請假天數後的全勤天數
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Fulldays") = PayrollDataAccess.GetFulldays(TmpTableX.Rows(I).Item("CODE"), YearMonth)

            ' Adays is the worktime of the last matching attendance row, or 0 when the employee
            ' has none.
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Adays") = CAdays月薪(TmpTableX.Rows(I).Item("CODE"), TCinvestmentAndAdays, "worktime")
            '全部天數 - 國定假日 - 星期天
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("sdays") = MonthDays - C抓取國定假日天數月薪(TmpdtY2, YearMonth) - SUNDAY

            ' Attendance rate is Adays / Fulldays, rounded to four places: 22 of 25 days gives
            ' 0.88. It is 0 when either value is 0.
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Arate") = Carate月薪(MonthlySalaryOfCadresDataTable1.Rows(I).Item("Adays"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("Fulldays"))
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Bpaid") = CBpaid月薪(TmpTableX.Rows(I).Item("CODE"), BasePaidWagePaper)
            ' Bsalary is the same month-wide base for every employee. The next steps compare it
            ' with the employee's own Bpaid.
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Bsalary") = PayrollDataAccess.GetBasePaid(YearMonth)

            '當月全勤
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Fbonus") = CFbonus(MonthlySalaryOfCadresDataTable1.Rows(I).Item("Arate"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("CODE"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("Adays"), YearMonth, Dayoff, BasePaidFulldays, PayrollDataAccess.GetFulldays(TmpTableX.Rows(I).Item("CODE"), YearMonth & "-2"))

            '夜、白班津貼是針對廚房而設的，所以其他的部門以外為津貼差額的差額
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Dallowance") = GreaterThanZero月薪(MonthlySalaryOfCadresDataTable1.Rows(I).Item("Bpaid") - MonthlySalaryOfCadresDataTable1.Rows(I).Item("Bsalary"))
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Obonus") = 0
            ' The rate source is chosen by department code, falling back to job type. This must be
            ' computed before OvertimeM and ForceBonus, which both read it from the row.
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("InspectionRate") = CInspectionRate月薪(I, TmpTableX.Rows(I).Item("CODE"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("Deptcode"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("Job_TypeCode"), InspectionRate, InspectionRatePinguan, SecurityReachedRate, KitchenDeptReachedRate, GreenCourseMonthDeptReachedRate, TmpTable主管達成率, TmpTableX, TmpTable計薪, TmpTable品管部門達成率, N機修達成率)
            ' Overtime uses the required days (sdays) from above, so overtime days are Adays
            ' beyond sdays.
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("OvertimeM") = COvertimeM月薪(MonthlySalaryOfCadresDataTable1.Rows(I).Item("CODE"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("Deptcode"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("Job_TypeCode"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("Adays"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("sdays"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("Arate"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("InspectionRate"), Salary, YearMonth)
            ' ForceBonus is paid only when InspectionRate is not positive, so these two columns
            ' are effectively exclusive.
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("ForceBonus") = CForceBonus月薪(MonthlySalaryOfCadresDataTable1.Rows(I).Item("Deptcode"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("Arate"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("InspectionRate"))
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Bonus") = 0    '裁切組的獎金-6001
            ' Gross pay sums Bpaid, overtime, Bonus, Fbonus and ForceBonus, plus the employee's
            ' EditH value from the month's adjustment table. Dallowance and Obonus are not added
            ' here.
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Ppay") = MonthlySalaryOfCadresDataTable1.Rows(I).Item("Bpaid") + MonthlySalaryOfCadresDataTable1.Rows(I).Item("OvertimeM") + MonthlySalaryOfCadresDataTable1.Rows(I).Item("Bonus") + MonthlySalaryOfCadresDataTable1.Rows(I).Item("Fbonus") + MonthlySalaryOfCadresDataTable1.Rows(I).Item("ForceBonus") + Find應發調整月薪(MonthlySalaryOfCadresDataTable1.Rows(I).Item("CODE"), Tpay, "EditH")
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("LastPpay") = PayrollDataAccess.Get上月應發金額(TmpTableX.Rows(I).Item("CODE"), YearMonth)
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Tpay") = 0
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Date") = YearMonth
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("type") = PayrollDataAccess.GetJobTypeData(TmpTableX.Rows(I).Item("CODE"), TmpTableX.Rows(I).Item("type"), YearMonth)
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("PyDate") = TmpTableX.Rows(I).Item("PyDate")
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("TypeCode") = PayrollDataAccess.GetJobTypeCode(TmpTableX.Rows(I).Item("CODE"), TmpTableX.Rows(I).Item("TypeCode"), YearMonth)
        Next
        Return MonthlySalaryOfCadresDataTable1

    End Function
    ''' <summary>
    ''' Writes a built table into MonthlySalaryOfCadres for the month TmpDate and does nothing when
    ''' TmpDate is blank. A row is inserted only when its CODE is non-blank and FindCreated reports
    ''' no existing record for that code and month, so a rerun does not add a second copy.
    ''' </summary>
    Public Shared Sub InsertMonthlySalaryOfCadres月薪(ByVal TmpDate As String, ByVal TmpTable As DataTable)
        Dim I As Integer
        Dim tmpInsertstr As String

        Dim TmpDatatable As New DataTable

        If TmpDate <> "" Then
            TmpDatatable = TmpTable
            For I = 0 To TmpDatatable.Rows.Count - 1
                ' VB's And evaluates both sides, so FindCreated is queried even for rows whose
                ' CODE is blank.
                If PayrollDataAccess.FindCreated(TmpDatatable.Rows(I).Item("CODE").ToString, "MonthlySalaryOfCadres", TmpDate) = 0 And TmpDatatable.Rows(I).Item("CODE").ToString <> "" Then
                    tmpInsertstr = "insert into MonthlySalaryOfCadres(DeptCode,DEPT,NAME,CODE,Job_TypeCode,JOB_TYPE,Hire_Date1,Hire_Date2,PayType,Fulldays,Adays,sdays,Arate,Bpaid,Bsalary,Fbonus,Dallowance,Obonus,InspectionRate,OvertimeM,ForceBonus,Bonus,Ppay,LastPpay,Tpay,DATE,CreateTime) values(@DeptCode,@DEPT,@NAME,@CODE,@Job_TypeCode,@JOB_TYPE,@Hire_Date1,@Hire_Date2,@PayType,@Fulldays,@Adays,@sdays,@Arate,@Bpaid,@Bsalary,@Fbonus,@Dallowance,@Obonus,@InspectionRate,@OvertimeM,@ForceBonus,@Bonus,@Ppay,@LastPpay,@Tpay,@DATE,@CreateTime)"
                    If TmpDatatable.Rows(I).Item("CODE").ToString <> "" Then
                        ' Hire_Date2 is looked up again rather than taken from the row. Hire_Date1
                        ' must hold a date, because TransDate月薪 takes a Date. CreateTime keeps
                        ' only the current day, with the time written as midnight.
                        PayrollDataAccess.ExecuteCommand(tmpInsertstr, _
                            New SqlParameter("@DeptCode", TmpDatatable.Rows(I).Item("DeptCode").ToString), _
                            New SqlParameter("@DEPT", TmpDatatable.Rows(I).Item("DEPT").ToString), _
                            New SqlParameter("@NAME", TmpDatatable.Rows(I).Item("NAME").ToString), _
                            New SqlParameter("@CODE", TmpDatatable.Rows(I).Item("CODE").ToString), _
                            New SqlParameter("@Job_TypeCode", TmpDatatable.Rows(I).Item("Job_TypeCode").ToString), _
                            New SqlParameter("@JOB_TYPE", TmpDatatable.Rows(I).Item("JOB_TYPE").ToString), _
                            New SqlParameter("@Hire_Date1", TransDate月薪(TmpDatatable.Rows(I).Item("Hire_Date1"))), _
                            New SqlParameter("@Hire_Date2", TransDate月薪(PayrollDataAccess.GetHire_Date2Data(TmpDatatable.Rows(I).Item("CODE"), TmpDatatable.Rows(I).Item("Hire_Date1"), TmpDate))), _
                            New SqlParameter("@PayType", TmpDatatable.Rows(I).Item("PayType").ToString), _
                            New SqlParameter("@Fulldays", NumberOrZero(TmpDatatable.Rows(I).Item("Fulldays"))), _
                            New SqlParameter("@Adays", NumberOrZero(TmpDatatable.Rows(I).Item("Adays"))), _
                            New SqlParameter("@sdays", NumberOrZero(TmpDatatable.Rows(I).Item("sdays"))), _
                            New SqlParameter("@Arate", NumberOrZero(TmpDatatable.Rows(I).Item("Arate"))), _
                            New SqlParameter("@Bpaid", NumberOrZero(TmpDatatable.Rows(I).Item("Bpaid"))), _
                            New SqlParameter("@Bsalary", NumberOrZero(TmpDatatable.Rows(I).Item("Bsalary"))), _
                            New SqlParameter("@Fbonus", NumberOrZero(TmpDatatable.Rows(I).Item("Fbonus"))), _
                            New SqlParameter("@Dallowance", NumberOrZero(TmpDatatable.Rows(I).Item("Dallowance"))), _
                            New SqlParameter("@Obonus", NumberOrZero(TmpDatatable.Rows(I).Item("Obonus"))), _
                            New SqlParameter("@InspectionRate", NumberOrZero(TmpDatatable.Rows(I).Item("InspectionRate"))), _
                            New SqlParameter("@OvertimeM", NumberOrZero(TmpDatatable.Rows(I).Item("OvertimeM"))), _
                            New SqlParameter("@ForceBonus", NumberOrZero(TmpDatatable.Rows(I).Item("ForceBonus"))), _
                            New SqlParameter("@Bonus", NumberOrZero(TmpDatatable.Rows(I).Item("Bonus"))), _
                            New SqlParameter("@Ppay", NumberOrZero(TmpDatatable.Rows(I).Item("Ppay"))), _
                            New SqlParameter("@LastPpay", NumberOrZero(TmpDatatable.Rows(I).Item("LastPpay"))), _
                            New SqlParameter("@Tpay", NumberOrZero(TmpDatatable.Rows(I).Item("Tpay"))), _
                            New SqlParameter("@DATE", TmpDate), _
                            New SqlParameter("@CreateTime", TransDate月薪(Now)))
                    End If
                End If
            Next
        End If

    End Sub

    ''' <summary>
    ''' Filters the base employee table down to codes that already have a BasePaid record for
    ''' TmpDate. The kept rows are copied into a fresh table with the column set TransTable月薪 reads.
    ''' DataTable column names are case-insensitive, so later reads of "TYPE", "type" or "TYPECODE"
    ''' resolve to these columns.
    ''' </summary>
    Public Shared Function GetOperateDate月薪(ByVal TmpTable定薪 As DataTable, ByVal TmpTable月薪基本資料 As DataTable, ByVal TmpDate As String) As DataTable
        Dim I As Integer

        Dim TmpIsDataView As New DataTable
        TmpIsDataView.Columns.Add(New System.Data.DataColumn("Code", GetType(String)))
        TmpIsDataView.Columns.Add(New System.Data.DataColumn("Name", GetType(String)))
        TmpIsDataView.Columns.Add(New System.Data.DataColumn("DeptCode", GetType(String)))
        TmpIsDataView.Columns.Add(New System.Data.DataColumn("Dept", GetType(String)))
        TmpIsDataView.Columns.Add(New System.Data.DataColumn("Dept2", GetType(String)))
        TmpIsDataView.Columns.Add(New System.Data.DataColumn("Type", GetType(String)))
        TmpIsDataView.Columns.Add(New System.Data.DataColumn("TypeCode", GetType(String)))
        ' PyDate is typed as Date, so the source value must be a date or DBNull.
        TmpIsDataView.Columns.Add(New System.Data.DataColumn("PyDate", GetType(Date)))
        TmpIsDataView.Columns.Add(New System.Data.DataColumn("PayType", GetType(String)))

        For I = 0 To TmpTable月薪基本資料.Rows.Count - 1
            ' Employees without a BasePaid row for the month get no pay row at all.
            If PayrollDataAccess.FindCreated(TmpTable月薪基本資料.Rows(I).Item("Code").ToString.Trim, "BasePaid", TmpDate) > 0 Then
                TmpIsDataView.Rows.Add(TmpIsDataView.NewRow())
                TmpIsDataView.Rows(TmpIsDataView.Rows.Count - 1).Item("Code") = TmpTable月薪基本資料.Rows(I).Item("Code").ToString.Trim
                TmpIsDataView.Rows(TmpIsDataView.Rows.Count - 1).Item("Name") = TmpTable月薪基本資料.Rows(I).Item("Name").ToString.Trim
                TmpIsDataView.Rows(TmpIsDataView.Rows.Count - 1).Item("DeptCode") = TmpTable月薪基本資料.Rows(I).Item("DeptCode").ToString.Trim
                TmpIsDataView.Rows(TmpIsDataView.Rows.Count - 1).Item("Dept") = TmpTable月薪基本資料.Rows(I).Item("Dept").ToString.Trim
                TmpIsDataView.Rows(TmpIsDataView.Rows.Count - 1).Item("Dept2") = TmpTable月薪基本資料.Rows(I).Item("Dept2").ToString.Trim
                TmpIsDataView.Rows(TmpIsDataView.Rows.Count - 1).Item("Type") = TmpTable月薪基本資料.Rows(I).Item("Type").ToString.Trim
                TmpIsDataView.Rows(TmpIsDataView.Rows.Count - 1).Item("TypeCode") = TmpTable月薪基本資料.Rows(I).Item("TypeCode").ToString.Trim
                TmpIsDataView.Rows(TmpIsDataView.Rows.Count - 1).Item("PyDate") = TmpTable月薪基本資料.Rows(I).Item("PyDate")
                TmpIsDataView.Rows(TmpIsDataView.Rows.Count - 1).Item("PayType") = TmpTable月薪基本資料.Rows(I).Item("PayType").ToString.Trim
            End If
        Next
        Return TmpIsDataView
    End Function
    ''' <summary>
    ''' Returns the FullDay values from FullWorkDay for one date, with duplicate rows removed.
    ''' </summary>
    Public Shared Function Get過年當月份全勤天數(ByVal TmpDate As String) As DataTable
        Dim tb As DataView
        Dim Kqqj_view As Web.UI.WebControls.SqlDataSource
        Kqqj_view = New Web.UI.WebControls.SqlDataSource(connstrASO, "SELECT CODE,FullDay,Date FROM FullWorkDay where  date =@date")
        AddSelectParameter(Kqqj_view, "date", TmpDate)
        tb = Kqqj_view.Select(New System.Web.UI.DataSourceSelectArguments())
        Return tb.ToTable("test", True, "CODE", "FullDay", "Date")
    End Function

    ''' <summary>
    ''' Reports whether the employee's recorded Dayoff for the month reaches the attendance days.
    ''' For example, Dayoff 20 with 20 attendance days gives True. Only the first matching row
    ''' counts. The date is compared as text, so the stored value must read exactly like Tmpdate.
    ''' With no matching row, the function's default False is returned.
    ''' </summary>
    Public Shared Function Find放工查詢(ByVal Code As String, ByVal TmpTable放工 As DataTable, ByVal TmpTable出勤天數 As Double, ByVal Tmpdate As String) As Boolean

        Dim I As Integer
        For I = 0 To TmpTable放工.Rows.Count - 1
            If Code.Trim = TmpTable放工.Rows(I).Item("Code").ToString.Trim And Tmpdate.Trim = TmpTable放工.Rows(I).Item("date").ToString.Trim Then
                If TmpTable放工.Rows(I).Item("Code").ToString.Trim <> "" Then
                    Find放工查詢 = TmpTable放工.Rows(I).Item("Dayoff") >= TmpTable出勤天數
                    Exit For
                Else
                    Return False
                End If
            End If
        Next
        Return Find放工查詢
    End Function

    ''' <summary>
    ''' Returns the named field from the last row matching the code and date text, or 0 when none
    ''' matches. The value is converted to Double on assignment.
    ''' </summary>
    Public Shared Function FindCreated定薪獨立新增(ByVal Code As String, ByVal TmpTable定薪 As DataTable, ByVal TmpField As String, ByVal Tmpdate As String) As Double
        Dim I As Integer
        FindCreated定薪獨立新增 = 0
        For I = 0 To TmpTable定薪.Rows.Count - 1
            If Code.Trim = TmpTable定薪.Rows(I).Item("Code").ToString.Trim And Tmpdate.Trim = TmpTable定薪.Rows(I).Item("date").ToString.Trim Then
                If TmpTable定薪.Rows(I).Item("Code").ToString.Trim <> "" Then
                    FindCreated定薪獨立新增 = TmpTable定薪.Rows(I).Item(TmpField)
                Else
                    Return 0
                End If
            End If
        Next

    End Function
    ''' <summary>
    ''' Counts the non-Sunday days of the month given as "yyyyMM". Days 29 to 31 that do not exist
    ''' fail the date conversion, and the empty Catch skips them.
    ''' </summary>
    Public Shared Function CWorkDays月薪(ByVal Tmp國定假日 As String) As Integer
        CWorkDays月薪 = 0
        For J As Integer = 1 To 31
            Try
                Dim tmpdate As Date = Tmp國定假日.Substring(0, 4) & "/" & Tmp國定假日.Substring(4, 2) & "/" & J

                If tmpdate.DayOfWeek <> DayOfWeek.Sunday Then
                    CWorkDays月薪 += 1

                End If
            Catch ex As Exception

            End Try
        Next

    End Function
    ''' <summary>
    ''' Finds the first row for the code and returns its TmpField value. A blank value gives 0. The
    ''' value is rounded through two-decimal text, so 123.456 comes back as 123.46, and no matching
    ''' code also gives 0.
    ''' </summary>
    Public Shared Function Find應發調整月薪(ByVal code As String, ByVal Tmptable應發調整 As DataTable, ByVal TmpField As String) As Double
        Dim I As Integer
        Find應發調整月薪 = 0
        For I = 0 To Tmptable應發調整.Rows.Count - 1
            If Tmptable應發調整.Rows(I).Item("code").ToString.Trim = code.Trim Then
                If Tmptable應發調整.Rows(I).Item(TmpField).ToString <> "" Then
                    Find應發調整月薪 = Tmptable應發調整.Rows(I).Item(TmpField)
                    Return Format(Find應發調整月薪, "0.00")
                Else
                    Return 0
                End If
            End If
        Next

        Return Format(Find應發調整月薪, "0.00")
    End Function
    ''' <summary>
    ''' Splits a pool equal to 5% of the piece total by job weight, for department 6005 only. Job
    ''' codes 6202, 600504 and 702 weigh 1.4, 1 and 0.7, and any other code gets weight 0. For
    ''' example, with headcounts 2, 3 and 4 the total weight is 2.8 + 3 + 2.8 = 8.6. A pool total of
    ''' 10000 gives 500, so a 6202 employee receives 1.4 × 500 / 8.6 ≈ 81.40.
    ''' </summary>
    Public Shared Function CBonus月薪(ByVal TmpDeptCode As String, ByVal TmpTYPECODE As String, ByVal Tmp裁切組所有件資 As Double, ByVal TmpTable裁切組同工種人數 As DataTable) As Double
        '計算公式
        '獎金=他的工種所占此組的加權係數 * 整組的獎金池 / 全組的加權係數

        '獎金有：1.千禧核薪的績效獎金2.1.4 * 新印字 + 1 * 新裝釦 +0.7 * 新裁剪
        '基本資料：
        '1.各工種所占部門人數


        '2.各部門的獎金池

        '裁切組獎金計算

        Dim TmpNumber2 As Double = 0
        ' TmpNumber3 is the weighted headcount of the whole group and serves as the divisor. When
        ' all three counts are 0, the Double division does not produce a finite amount.
        Dim TmpNumber3 As Double

        Dim I新印字 As Integer = C同工種人數月薪("6202", TmpTable裁切組同工種人數)
        Dim I新裝釦 As Integer = C同工種人數月薪("600504", TmpTable裁切組同工種人數)
        Dim I新裁剪 As Integer = C同工種人數月薪("702", TmpTable裁切組同工種人數)
        '1.4 * 新印字 + 1 * 新裝釦 +0.7 * 新裁剪
        TmpNumber3 = 1.4 * I新印字 + 1 * I新裝釦 + 0.7 * I新裁剪

        If TmpDeptCode.Trim = "6005" Then
            Select Case TmpTYPECODE
                Case "6202"
                    TmpNumber2 = 1.4
                Case "600504"
                    TmpNumber2 = 1
                Case "702"
                    TmpNumber2 = 0.7
            End Select

            CBonus月薪 = TmpNumber2 * Tmp裁切組所有件資 * 0.05 / TmpNumber3
        Else
            CBonus月薪 = 0
        End If

    End Function

#Region "同工種人數"
    ''' <summary>
    ''' Returns the count of the last row whose zhiwu matches the type code, or 0 when none does.
    ''' </summary>
    Public Shared Function C同工種人數月薪(ByVal TmpTYPECODE As String, ByVal TmpTable裁切組同工種人數 As DataTable) As Integer
        Dim I, IntNumberX As Integer
        '同工種人數

        C同工種人數月薪 = 0
        For I = 0 To TmpTable裁切組同工種人數.Rows.Count - 1
            If TmpTYPECODE = TmpTable裁切組同工種人數.Rows(I).Item("zhiwu").ToString.Trim Then
                IntNumberX = TmpTable裁切組同工種人數.Rows(I).Item("count")
            End If
        Next
        C同工種人數月薪 = IntNumberX
    End Function
#End Region

    ''' <summary>
    ''' Adds up the count column over every job row, giving the group's total headcount.
    ''' </summary>
    Public Shared Function C同部門總人數月薪(ByVal TmpTable裁切組同工種人數 As DataTable) As Integer
        Dim I, IntNumberX As Integer

        C同部門總人數月薪 = 0
        For I = 0 To TmpTable裁切組同工種人數.Rows.Count - 1
            IntNumberX += TmpTable裁切組同工種人數.Rows(I).Item("count")
        Next
        C同部門總人數月薪 = IntNumberX
    End Function
    ''' <summary>
    ''' Picks the achievement rate by the first department list containing the quoted department
    ''' code, checked in the order shown. The scales differ: the 品管 and 裁品 lists use a raw score,
    ''' other lists use Score / 100, and 機修 multiplies that back by 100, so a score of 95 gives 95
    ''' again. Departments outside all lists fall to the job-type test or stay 0.
    ''' </summary>
    Public Shared Function CInspectionRate月薪(ByVal TmpIndex As Integer, ByVal TmpCode As String, ByVal TmpDeptCode As String, ByVal TmpTypeCode As String, ByVal Tmp品管達成率 As Double, ByVal Tmp樣品達成率 As DataTable, ByVal Tmp保安課達成率 As DataTable, ByVal Tmp廚房達成率 As DataTable, ByVal Tmp環保班達成率 As DataTable, ByVal Tmp計薪手工部門達成率 As DataTable, ByVal Tmp月薪 As DataTable, ByVal Tmp計薪 As DataTable, ByVal Tmp裁品達成率 As Double, ByVal Tmp機修達成率 As DataTable) As Double
        Dim TmpNumber As Double = 0
        If InStr(TmpStr品管部門, "'" & TmpDeptCode & "'") > 0 Then
            TmpNumber = Tmp品管達成率
        ElseIf InStr(TmpStr樣品部門, "'" & TmpDeptCode & "'") > 0 Then
            TmpNumber = Find樣品達成率月薪(TmpCode, Tmp樣品達成率)
        ElseIf InStr(TmpStr保安部門, "'" & TmpDeptCode & "'") > 0 Then
            TmpNumber = Find達成率月薪(TmpCode, Tmp保安課達成率)
        ElseIf InStr(TmpStr廚房部門, "'" & TmpDeptCode & "'") <> 0 Then
            TmpNumber = Find達成率月薪(TmpCode, Tmp廚房達成率)
        ElseIf InStr(TmpStr環保部門, "'" & TmpDeptCode & "'") > 0 Then
            TmpNumber = Find達成率月薪(TmpCode, Tmp環保班達成率)
        ElseIf InStr(TmpStr裁品部門, "'" & TmpDeptCode & "'") <> 0 Then
            TmpNumber = Tmp裁品達成率
        ElseIf InStr(TmpStr機修部門, "'" & TmpDeptCode & "'") <> 0 Then
            TmpNumber = Find達成率月薪(TmpCode, Tmp機修達成率) * 100


        ElseIf InStr("06", TmpTypeCode) > 0 Then
            TmpNumber = FindTmp計薪手工部門達成率月薪(TmpIndex, TmpCode, Tmp計薪手工部門達成率, Tmp月薪, Tmp計薪)
        End If
        CInspectionRate月薪 = TmpNumber
    End Function
    ''' <summary>
    ''' Averages RateReached over the piece-rate workers in the same department as row TmpIndex,
    ''' capped at 1. For example, four workers with rates 0.9, 1.1 and 0.8 and one missing give 2.8
    ''' / 4 = 0.7. With no workers in the department the result is 0. TmpIndex must be the row of
    ''' Tmp月薪 being priced, since the department comes from that row and not from TmpCode.
    ''' </summary>
    Public Shared Function FindTmp計薪手工部門達成率月薪(ByVal TmpIndex As Integer, ByVal TmpCode As String, ByVal Tmp達成率 As DataTable, ByVal Tmp月薪 As DataTable, ByVal Tmp計薪 As DataTable) As Double
        Dim I As Integer
        Dim J As Integer
        Dim TmpNumberAll As Double = 0
        FindTmp計薪手工部門達成率月薪 = 0

        Dim Tmp月薪手工人員對應的部門人數 As DataTable = Find月薪手工人員對應的部門人數(TmpIndex, TmpCode, Tmp月薪, Tmp計薪)

        For I = 0 To Tmp月薪手工人員對應的部門人數.Rows.Count - 1
            For J = 0 To Tmp達成率.Rows.Count - 1
                If Tmp月薪手工人員對應的部門人數.Rows(I).Item("Code").ToString.Trim = Tmp達成率.Rows(J).Item("Code").ToString.Trim And Tmp月薪手工人員對應的部門人數.Rows(I).Item("Code").ToString.Trim <> "" Then
                    ' Each matching rate row adds to the total, so a code listed twice in the rate
                    ' table counts twice, while the divisor stays the worker count.
                    TmpNumberAll += Tmp達成率.Rows(J).Item("RateReached")
                End If
            Next
        Next
        If Tmp月薪手工人員對應的部門人數.Rows.Count = 0 Then
            Return 0
        End If
        FindTmp計薪手工部門達成率月薪 = IIf(TmpNumberAll / Tmp月薪手工人員對應的部門人數.Rows.Count > 1, 1, TmpNumberAll / Tmp月薪手工人員對應的部門人數.Rows.Count)
    End Function

    ''' <summary>
    ''' Lists the codes of Tmp計薪 rows whose DeptCode equals the department of Tmp月薪 row TmpIndex.
    ''' Repeated codes are kept, and every listed code adds one to the divisor in
    ''' FindTmp計薪手工部門達成率月薪.
    ''' </summary>
    Public Shared Function Find月薪手工人員對應的部門人數(ByVal TmpIndex As Integer, ByVal TmpCode As String, ByVal Tmp月薪 As DataTable, ByVal Tmp計薪 As DataTable) As DataTable
        Dim J As Integer
        Dim TmpDeptCode As String
        Dim TmpView As New DataTable
        Find月薪手工人員對應的部門人數 = New DataTable
        Find月薪手工人員對應的部門人數.Columns.Add(New System.Data.DataColumn("code", GetType(String)))

        TmpDeptCode = Tmp月薪.Rows(TmpIndex).Item("DeptCode").ToString.Trim

        For J = 0 To Tmp計薪.Rows.Count - 1
            If TmpDeptCode = Tmp計薪.Rows(J).Item("DeptCode").ToString.Trim Then
                Find月薪手工人員對應的部門人數.Rows.Add(Find月薪手工人員對應的部門人數.NewRow())
                Find月薪手工人員對應的部門人數.Rows(Find月薪手工人員對應的部門人數.Rows.Count - 1).Item("code") = Tmp計薪.Rows(J).Item("Code").ToString.Trim
            End If
        Next
    End Function
    ''' <summary>
    ''' Returns Score / 100 for the first row with this code and a non-blank score, so 85 becomes
    ''' 0.85. Blank-score rows are passed over, and 0 is returned when nothing qualifies.
    ''' </summary>
    Public Shared Function Find達成率月薪(ByVal TmpCode As String, ByVal Tmp達成率 As DataTable) As Double
        Dim J As Integer
        Find達成率月薪 = 0
        For J = 0 To Tmp達成率.Rows.Count - 1
            If Tmp達成率.Rows(J).Item("Code").ToString.Trim = TmpCode.Trim Then
                If Tmp達成率.Rows(J).Item("Score").ToString.Trim <> "" Then
                    Find達成率月薪 = Tmp達成率.Rows(J).Item("Score") / 100
                    Exit Function
                End If
            End If
        Next
    End Function
    ''' <summary>
    ''' Uses the last row with this code and takes ReachedRate as stored, without dividing by 100. A
    ''' blank rate gives 0.
    ''' </summary>
    Public Shared Function Find樣品達成率月薪(ByVal TmpCode As String, ByVal Tmp樣品達成率 As DataTable) As Double
        Dim I As Integer
        Find樣品達成率月薪 = 0
        For I = 0 To Tmp樣品達成率.Rows.Count - 1
            If Tmp樣品達成率.Rows(I).Item("CODE").ToString.Trim = TmpCode.Trim Then
                Find樣品達成率月薪 = IIf(Tmp樣品達成率.Rows(I).Item("ReachedRate").ToString = "", 0, Tmp樣品達成率.Rows(I).Item("ReachedRate"))
            End If
        Next
    End Function
    ''' <summary>
    ''' Monthly overtime pay. OutDays is Adays beyond the required days, and the cap base is the
    ''' larger of 300 and the job's HighestOvertime spec. With a positive rate, (base + 50 ×
    ''' OutDays) is scaled by the rate and the attendance rate, each capped at 1, and the result
    ''' never exceeds base + 50 × OutDays. For example, 27 days against 25 with rate 0.9 and Arate
    ''' 1.08 gives (300 + 100) × 0.9 × 1 = 360, under the cap of 400. With a zero rate, 2 days at an
    ''' hourly rate of 10 give 2 × 10 × 8 = 160.
    ''' </summary>
    Public Shared Function COvertimeM月薪(ByVal TmptCode As String, ByVal TmpDeptCode As String, ByVal TmpTYPECODE As String, ByVal Tmp出勤天數 As Double, ByVal Tmp應出勤天數 As Double, ByVal Tmp出勤率 As Double, ByVal Tmp達成率 As Double, ByVal Tmp時薪 As Double, ByVal Tmpdate As String) As Double
        Dim TmpOutDays As Double '加班天數
        Dim TmpCheckNumber As Double = 0

        Dim TmpTmp特別加班 As Double = GetTmp特別加班(TmptCode, Tmpdate)
        Dim GG As Double = 0
        ' The "-2" Fulldays figure is the divisor for attendance when special overtime days exist.
        Dim TmpFulldays As Double = PayrollDataAccess.GetFulldays(TmptCode, Tmpdate & "-2")

        ' Overtime days never go below zero, so employees short of the required days get only the
        ' base part.
        TmpOutDays = Math.Max(Tmp出勤天數 - Tmp應出勤天數, 0)  '加班天數

        TmpCheckNumber = Get樣品課封頂加班費(TmpTYPECODE)
        If Tmp達成率 > 0 Then
            If TmpTmp特別加班 > 0 Then
                ' With special days, attendance is measured as (Adays − special days) / Fulldays
                ' instead of Arate, and then floored at zero.
                GG = Math.Max((Tmp出勤天數 - TmpTmp特別加班) / TmpFulldays, 0)
                ' Special days are taken out of the 50-per-day part as well, and the attendance
                ' factor is capped at 1, as the rate is.
                COvertimeM月薪 = (Math.Max(300, TmpCheckNumber) + 50 * (TmpOutDays - TmpTmp特別加班)) * IIf(Tmp達成率 > 1, 1, Tmp達成率) * IIf(GG > 1, 1, GG)
                COvertimeM月薪 = Math.Min(COvertimeM月薪, Math.Max(300, TmpCheckNumber) + 50 * TmpOutDays)
            Else
                COvertimeM月薪 = (Math.Max(300, TmpCheckNumber) + 50 * TmpOutDays) * IIf(Tmp達成率 > 1, 1, Tmp達成率) * IIf(Tmp出勤率 > 1, 1, Tmp出勤率)
                COvertimeM月薪 = Math.Min(COvertimeM月薪, Math.Max(300, TmpCheckNumber) + 50 * TmpOutDays)
            End If
        Else
            ' A zero or negative rate switches to straight day pay: OutDays × hourly × 8.
            COvertimeM月薪 = TmpOutDays * Tmp時薪 * 8
        End If

    End Function
    ''' <summary>
    ''' Reads Days from the first BASE_NationaH row for the employee and month, or 0 when there is
    ''' none. This query goes through PayrollDataAccess.connstrASO rather than this class's field.
    ''' </summary>
    Public Shared Function GetTmp特別加班(ByVal TmpCode As String, ByVal TmpDeptDate As String) As Double
        Dim tb As DataTable
        Dim kqqj_view As Web.UI.WebControls.SqlDataSource
        kqqj_view = New Web.UI.WebControls.SqlDataSource(PayrollDataAccess.connstrASO, "select * from BASE_NationaH where date=@date and code=@code")
        AddSelectParameter(kqqj_view, "date", TmpDeptDate)
        AddSelectParameter(kqqj_view, "code", TmpCode)
        tb = CType(kqqj_view.Select(New System.Web.UI.DataSourceSelectArguments()), DataView).ToTable
        If tb.Rows.Count > 0 Then
            Return tb.Rows(0).Item("Days")
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Pays min(100 × Arate, 100) only when the achievement rate is not positive and the department
    ''' is outside the 品管 codes, 6005, 5301 and the 樣品 codes. For example, Arate 0.88 gives 88.
    ''' </summary>
    Public Shared Function CForceBonus月薪(ByVal TmpDeptCODE As String, ByVal Tmp出勤率 As Double, ByVal Tmp達成率 As Double) As Double

        CForceBonus月薪 = 0
        If Tmp達成率 > 0 Then
            '全勤獎金歸零
        Else
            ' The exclusion list is joined into one text, for example
            ' ",('7','7001','7002'),'6005','5301',('5300'),", and searched for the quoted code.
            Dim TmpDept2 As String = "," & TmpStr品管部門 & ",'6005','5301'," & TmpStr樣品部門 & ","
            If InStr(TmpDept2, "'" & TmpDeptCODE & "'") = 0 Then
                CForceBonus月薪 = Math.Min(100 * Tmp出勤率, 100)
            End If
        End If
    End Function
    ''' <summary>
    ''' Returns the Bpaid of the last matching row in BasePaid's SEQ order. Because the result is an
    ''' Integer, a fractional amount is rounded on assignment.
    ''' </summary>
    Public Shared Function CBpaid月薪(ByVal Code As String, ByVal TmpTable As DataTable) As Integer
        Dim I As Integer
        CBpaid月薪 = 0
        For I = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(I).Item("CODE").ToString.Trim = Code.Trim Then
                CBpaid月薪 = TmpTable.Rows(I).Item("Bpaid")
            End If
        Next

    End Function

    ''' <summary>
    ''' The bonus is paid when any one holds: Arate is at least 1, the recorded Dayoff reaches
    ''' Adays, or the "-2" Fulldays figure is positive and no more than Adays. For example, Arate
    ''' 0.96 with a threshold of 24 and 24 days worked qualifies. VB's Or evaluates every test, so
    ''' the day-off lookup always runs. The amount is the employee's Fbonus from BasePaid for the
    ''' month, or 0 if absent.
    ''' </summary>
    Public Shared Function CFbonus(ByVal Tmp出勤率 As Double, ByVal TmpCode As String, ByVal Tmp出勤天數 As Double, ByVal TmpDate As String, ByVal TmpTable放工 As DataTable, ByVal TmpTable定薪資料全勤 As DataTable, ByVal Tmptable特殊資料全勤 As Double) As Double
        If Tmp出勤率 >= 1 Or Find放工查詢(TmpCode, TmpTable放工, Tmp出勤天數, TmpDate) Or (Tmptable特殊資料全勤 <= Tmp出勤天數 And Tmptable特殊資料全勤 > 0) Then
            CFbonus = FindCreated定薪獨立新增(TmpCode, TmpTable定薪資料全勤, "Fbonus", TmpDate)
        Else
            Return 0
        End If

    End Function
    ''' <summary>
    ''' Returns the named field from the last row with this code. A blank value or no matching row
    ''' gives 0.
    ''' </summary>
    Public Shared Function CAdays月薪(ByVal Code As String, ByVal TmpTalbe件資和出勤天數 As DataTable, ByVal TmpField As String) As Double
        Dim I As Integer
        CAdays月薪 = 0
        For I = 0 To TmpTalbe件資和出勤天數.Rows.Count - 1
            If TmpTalbe件資和出勤天數.Rows(I).Item("CODE").ToString.Trim = Code.Trim Then
                CAdays月薪 = IIf(TmpTalbe件資和出勤天數.Rows(I).Item(TmpField).ToString = "", 0, TmpTalbe件資和出勤天數.Rows(I).Item(TmpField))
            End If
        Next
    End Function
    ''' <summary>
    ''' Tmp國定假日 is a comma-separated list of day numbers for the month. Each non-blank entry is
    ''' built into a date and counted unless it falls on Sunday, so "1,2,3" with day 3 on a Sunday
    ''' gives 2. Repeated entries count again. There is no Try here, so a day number outside the
    ''' month throws.
    ''' </summary>
    Public Shared Function C抓取國定假日天數月薪(ByVal Tmp國定假日 As String, ByVal TmpDate As String) As Integer
        Dim TmpInt As Integer
        C抓取國定假日天數月薪 = 0
        Dim Arr1() As String = Split(Tmp國定假日, ",")
        For TmpInt = 0 To UBound(Arr1)
            If Arr1(TmpInt) <> "" Then

                Dim TmpDate2 As Date = TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & Arr1(TmpInt)
                If (Arr1(TmpInt).Trim <> "" And TmpDate2.DayOfWeek <> DayOfWeek.Sunday) Then
                    C抓取國定假日天數月薪 += 1
                End If
            End If
        Next

    End Function
    ''' <summary>
    ''' Floors a value at zero and leaves positive values unchanged.
    ''' </summary>
    Public Shared Function GreaterThanZero月薪(ByVal Tmp1 As Double) As Double
        If Tmp1 > 0 Then
            Return Tmp1
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Ratio Tmp1 / Tmp2 rounded to four places through text, so 22 / 26 becomes 0.8462. A zero in
    ''' either value returns 0 before any division.
    ''' </summary>
    Public Shared Function Carate月薪(ByVal Tmp1 As Double, ByVal Tmp2 As Double) As Double
        If Tmp1 = 0 Then
            Return 0
        ElseIf Tmp2 = 0 Then
            Return 0
        Else
            Return Format(Tmp1 / Tmp2, "0.0000")
        End If
    End Function
    ''' <summary>
    ''' Counts the Sundays in the month by trying days 1 to 31 and skipping days that fail to
    ''' convert. A 31-day month starting on Sunday gives 5.
    ''' </summary>
    Public Shared Function CSUNDAY月薪(ByVal TmpDate As String) As Integer
        CSUNDAY月薪 = 0
        For J As Integer = 1 To 31
            Try
                Dim TmpDay As Date = TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & J
                If TmpDay.DayOfWeek = DayOfWeek.Sunday Then
                    CSUNDAY月薪 += 1

                End If
            Catch ex As Exception

            End Try
        Next
    End Function
    ''' <summary>
    ''' Month length equals the number of days 1 to 31 that convert to a date. Impossible days throw
    ''' and are skipped.
    ''' </summary>
    Public Shared Function CMonthDays月薪(ByVal TmpDate As String) As Integer
        CMonthDays月薪 = 0
        For J As Integer = 1 To 31
            Try
                Dim TmpDay As Date = TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & J

                CMonthDays月薪 += 1

            Catch ex As Exception

            End Try
        Next
    End Function
    ''' <summary>
    ''' Compact day text such as "yyyyMMdd", without separators.
    ''' </summary>
    Public Shared Function TransDate(ByVal Tmpdate As Date) As String
        Return Format(Tmpdate, "yyyyMMdd")
    End Function
    ''' <summary>
    ''' Day text with the time fixed at midnight. This is the form used for the date parameters of
    ''' the inserts.
    ''' </summary>
    Public Shared Function TransDate月薪(ByVal Tmpdate As Date) As String
        Return Format(Tmpdate, "yyyy-MM-dd") & " 00:00:00"
    End Function
    ''' <summary>
    ''' A blank string, or Nothing, which VB compares equal to "", becomes "0". Other text passes
    ''' through.
    ''' </summary>
    Public Shared Function FindSpaceTo0月薪(ByVal Tmpstring As String) As String
        If Tmpstring = "" Then
            Return 0
        Else
            Return Tmpstring
        End If
    End Function

    Public Shared Function TransTable月薪獨立新增(ByVal TmpTableX As DataTable, ByVal Smoney As Double, ByVal YearMonth As String) As DataTable
        Dim Salary As Double = PayrollDataAccess.GetBasePaid(YearMonth) / 21.75 / 8

        Dim strJOB_TYPE As String
        Dim I As Integer
        Dim MonthDays, SUNDAY As Integer
        Dim TmpdtY2 As String = PayrollDataAccess.Get國定假日(YearMonth)
        MonthDays = CMonthDays月薪(YearMonth)

        SUNDAY = CSUNDAY月薪(YearMonth)


        Dim MonthlySalaryOfCadresDataTable1 As New DataSet1.MonthlySalaryOfCadresDataTable

        '取出部門人員所上班天數名單
        Dim TCinvestmentAndAdays As DataTable = CWorkers.GetTCinvestmentAndAdays(YearMonth)

        '基本工資
        Dim BasePaidWagePaper As DataTable = GetBasePaidWagePaper(YearMonth)

        Dim InspectionRate As Double = Get裁品品管達成率("BASE_Inspection", YearMonth)
        Dim InspectionRatePinguan As DataTable = Get樣品課達成率(YearMonth)
        Dim SecurityReachedRate As DataTable = GetShare達成率("Security", YearMonth)
        Dim KitchenDeptReachedRate As DataTable = GetShare達成率("KitchenDeptReachedRate", YearMonth)
        Dim GreenCourseMonthDeptReachedRate As DataTable = GetShare達成率("GreenCourseMonthDeptReachedRate", YearMonth)
        '取得全勤
        Dim BasePaidFulldays As DataTable = GetBasePaid定薪全勤(YearMonth)
        '抓取裁切組所有件資
        Dim 裁切組所有件資 As Double = Get裁切組所有件資(YearMonth)
        Dim 裁切組同工種人數 As DataTable = Get裁切組同工種人數()
        '取得長年度所有的應發金額及調整時間
        Dim Tpay As DataTable = PayrollDataAccess.Get應發調整(YearMonth)

        For I = 0 To TmpTableX.Rows.Count - 1

            MonthlySalaryOfCadresDataTable1.Rows.Add(MonthlySalaryOfCadresDataTable1.NewRow())
            ' The same job code lookup is stored as Job_TypeCode and is not recomputed elsewhere
            ' in the loop.
            strJOB_TYPE = PayrollDataAccess.GetJobTypeCode(TmpTableX.Rows(I).Item("CODE"), TmpTableX.Rows(I).Item("TYPECODE"), YearMonth)
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Job_TypeCode") = strJOB_TYPE
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("DEPT") = PayrollDataAccess.Get當月部門LongData(TmpTableX.Rows(I).Item("CODE"), TmpTableX.Rows(I).Item("Dept"), YearMonth)
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("NAME") = TmpTableX.Rows(I).Item("NAME")
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("CODE") = TmpTableX.Rows(I).Item("CODE")
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("JOB_TYPE") = PayrollDataAccess.GetJobTypeData(TmpTableX.Rows(I).Item("CODE"), TmpTableX.Rows(I).Item("type"), YearMonth)

            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Hire_Date1") = TmpTableX.Rows(I).Item("PyDate")
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Hire_Date2") = PayrollDataAccess.GetHire_Date2Data(TmpTableX.Rows(I).Item("CODE"), TmpTableX.Rows(I).Item("PyDate"), YearMonth)

            MonthlySalaryOfCadresDataTable1.Rows(I).Item("PayType") = "月薪"
            '扣除請假天數後的全勤天數

            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Fulldays") = PayrollDataAccess.GetFulldays(TmpTableX.Rows(I).Item("CODE"), YearMonth)

            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Adays") = CAdays月薪(TmpTableX.Rows(I).Item("CODE"), TCinvestmentAndAdays, "worktime")
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("sdays") = MonthDays - C抓取國定假日天數月薪(TmpdtY2, YearMonth) - SUNDAY
            '在抓滿全勤
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Arate") = Format(Carate月薪(MonthlySalaryOfCadresDataTable1.Rows(I).Item("Adays"), MonthlySalaryOfCadresDataTable1.Rows(I).Item("Fulldays")), "0.00")
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Bpaid") = 0
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Bsalary") = 0

            '當月全勤
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Fbonus") = FindCreated定薪獨立新增(MonthlySalaryOfCadresDataTable1.Rows(I).Item("CODE"), _
                                                                                BasePaidFulldays, "Fbonus", YearMonth)
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Dallowance") = 0
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Obonus") = 0
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("InspectionRate") = 0
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("OvertimeM") = 0
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("ForceBonus") = 0
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Bonus") = 0
            ' Gross pay is the caller's amount for every row, regardless of attendance or base
            ' pay.
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Ppay") = Smoney
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("LastPpay") = PayrollDataAccess.Get上月應發金額(TmpTableX.Rows(I).Item("CODE"), YearMonth)
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Tpay") = 0
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("Date") = YearMonth
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("type") = PayrollDataAccess.GetJobTypeData(TmpTableX.Rows(I).Item("CODE"), TmpTableX.Rows(I).Item("type"), YearMonth)
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("PyDate") = TmpTableX.Rows(I).Item("PyDate")
            MonthlySalaryOfCadresDataTable1.Rows(I).Item("DeptCode") = TmpTableX.Rows(I).Item("DeptCode")
        Next
        Return MonthlySalaryOfCadresDataTable1
    End Function
    ''' <summary>
    ''' Follows the same insert rules as InsertMonthlySalaryOfCadres月薪. Nothing happens for a blank
    ''' TmpDate, and a row is written only for a non-blank code with no existing record for the
    ''' month.
    ''' </summary>
    Public Shared Sub InsertMonthlySalaryOfCadres月薪獨立新增(ByVal TmpDate As String, ByVal TmpTable As DataTable)
        Dim I As Integer
        Dim tmpInsertstr As String

        Dim TmpDatatable As New DataTable

        If TmpDate <> "" Then
            TmpDatatable = TmpTable
            For I = 0 To TmpDatatable.Rows.Count - 1
                If PayrollDataAccess.FindCreated(TmpDatatable.Rows(I).Item("CODE").ToString, "MonthlySalaryOfCadres", TmpDate) = 0 And TmpDatatable.Rows(I).Item("CODE").ToString <> "" Then
                    tmpInsertstr = "insert into MonthlySalaryOfCadres(DeptCode,DEPT,NAME,CODE,Job_TypeCode,JOB_TYPE,Hire_Date1,Hire_Date2,PayType,Fulldays,Adays,sdays,Arate,Bpaid,Bsalary,Fbonus,Dallowance,Obonus,InspectionRate,OvertimeM,ForceBonus,Bonus,Ppay,LastPpay,Tpay,DATE,CreateTime) values(@DeptCode,@DEPT,@NAME,@CODE,@Job_TypeCode,@JOB_TYPE,@Hire_Date1,@Hire_Date2,@PayType,@Fulldays,@Adays,@sdays,@Arate,@Bpaid,@Bsalary,@Fbonus,@Dallowance,@Obonus,@InspectionRate,@OvertimeM,@ForceBonus,@Bonus,@Ppay,@LastPpay,@Tpay,@DATE,@CreateTime)"
                    If TmpDatatable.Rows(I).Item("CODE").ToString <> "" Then
                        PayrollDataAccess.ExecuteCommand(tmpInsertstr, _
                            New SqlParameter("@DeptCode", TmpDatatable.Rows(I).Item("DeptCode").ToString), _
                            New SqlParameter("@DEPT", TmpDatatable.Rows(I).Item("DEPT").ToString), _
                            New SqlParameter("@NAME", TmpDatatable.Rows(I).Item("NAME").ToString), _
                            New SqlParameter("@CODE", TmpDatatable.Rows(I).Item("CODE").ToString), _
                            New SqlParameter("@Job_TypeCode", TmpDatatable.Rows(I).Item("Job_TypeCode").ToString), _
                            New SqlParameter("@JOB_TYPE", TmpDatatable.Rows(I).Item("JOB_TYPE").ToString), _
                            New SqlParameter("@Hire_Date1", TransDate月薪(TmpDatatable.Rows(I).Item("Hire_Date1"))), _
                            New SqlParameter("@Hire_Date2", TransDate月薪(PayrollDataAccess.GetHire_Date2Data(TmpDatatable.Rows(I).Item("CODE"), TmpDatatable.Rows(I).Item("Hire_Date1"), TmpDate))), _
                            New SqlParameter("@PayType", TmpDatatable.Rows(I).Item("PayType").ToString), _
                            New SqlParameter("@Fulldays", NumberOrZero(TmpDatatable.Rows(I).Item("Fulldays"))), _
                            New SqlParameter("@Adays", NumberOrZero(TmpDatatable.Rows(I).Item("Adays"))), _
                            New SqlParameter("@sdays", NumberOrZero(TmpDatatable.Rows(I).Item("sdays"))), _
                            New SqlParameter("@Arate", NumberOrZero(TmpDatatable.Rows(I).Item("Arate"))), _
                            New SqlParameter("@Bpaid", NumberOrZero(TmpDatatable.Rows(I).Item("Bpaid"))), _
                            New SqlParameter("@Bsalary", NumberOrZero(TmpDatatable.Rows(I).Item("Bsalary"))), _
                            New SqlParameter("@Fbonus", NumberOrZero(TmpDatatable.Rows(I).Item("Fbonus"))), _
                            New SqlParameter("@Dallowance", NumberOrZero(TmpDatatable.Rows(I).Item("Dallowance"))), _
                            New SqlParameter("@Obonus", NumberOrZero(TmpDatatable.Rows(I).Item("Obonus"))), _
                            New SqlParameter("@InspectionRate", NumberOrZero(TmpDatatable.Rows(I).Item("InspectionRate"))), _
                            New SqlParameter("@OvertimeM", NumberOrZero(TmpDatatable.Rows(I).Item("OvertimeM"))), _
                            New SqlParameter("@ForceBonus", NumberOrZero(TmpDatatable.Rows(I).Item("ForceBonus"))), _
                            New SqlParameter("@Bonus", NumberOrZero(TmpDatatable.Rows(I).Item("Bonus"))), _
                            New SqlParameter("@Ppay", NumberOrZero(TmpDatatable.Rows(I).Item("Ppay"))), _
                            New SqlParameter("@LastPpay", NumberOrZero(TmpDatatable.Rows(I).Item("LastPpay"))), _
                            New SqlParameter("@Tpay", NumberOrZero(TmpDatatable.Rows(I).Item("Tpay"))), _
                            New SqlParameter("@DATE", TmpDate), _
                            New SqlParameter("@CreateTime", TransDate月薪(Now)))
                    End If
                End If
            Next
        End If

    End Sub
    ''' <summary>
    ''' Selects salaried staff for the month "yyyyMM". TmpStr is appended straight after the
    ''' job-code exclusion, so it must be SQL that continues the WHERE clause, and Nothing appends
    ''' nothing. The query also keeps employees whose PyDate is before the TransLastDateNO(TmpDate,
    ''' 1) value. It drops anyone with piece-work rows in GzJ_JjMx for that year and month.
    ''' </summary>
    Public Shared Function GetBaseDataMonth(ByVal TmpDate As String, Optional ByVal TmpStr As String = Nothing) As DataTable
        '多項在職人員資料
        Dim basedata_view As Web.UI.WebControls.SqlDataSource
        ' The month is inserted as the integer from CInt, and only the year goes in as a
        ' parameter.
        basedata_view = New Web.UI.WebControls.SqlDataSource(connstr, strSql多項在職人員資料月薪 & TmpStr & " and Q.PyDate <@PyDate and Q.id not in( select empid from GzJ_JjMx where DATEPART(yyyy,fdate) =@Year and DATEPART(MM,fdate)=" & CInt(TmpDate.Substring(4, 2)) & ")")
        AddSelectParameter(basedata_view, "PyDate", PayrollDataAccess.TransLastDateNO(TmpDate, 1))
        AddSelectParameter(basedata_view, "Year", TmpDate.Substring(0, 4))
        Dim tbView As DataView = basedata_view.Select(New System.Web.UI.DataSourceSelectArguments())
        ' Distinct rows over these columns, so an employee duplicated by the joins appears once if
        ' all listed values agree.
        Return tbView.ToTable("test", True, "Code", "Name", "Dept", "TYPE", "PyDate", "PayType", "Dept2", "TYPECODE", "Job_TypeCode", "Deptcode")
    End Function


    ''' <summary>
    ''' BasePaid amounts for the month, with MONEY exposed as Bpaid and ordered by SEQ. CBpaid月薪
    ''' takes the last match in this order.
    ''' </summary>
    Public Shared Function GetBasePaidWagePaper(ByVal TmpDate As String) As DataTable
        Dim Kqqj_view As Web.UI.WebControls.SqlDataSource
        Kqqj_view = New Web.UI.WebControls.SqlDataSource(connstrASO, "SELECT CODE,NAME,Bpaid=MONEY,DATE FROM BasePaid WHERE DATE = @DATE ORDER BY SEQ")
        AddSelectParameter(Kqqj_view, "DATE", TmpDate)
        Dim tb As DataView = Kqqj_view.Select(New System.Web.UI.DataSourceSelectArguments())
        Return tb.ToTable("test", True, "CODE", "NAME", "Bpaid", "DATE")
    End Function

    ''' <summary>
    ''' 抓取裁切組所有件資
    ''' </summary>
    ''' <param name="TmpDate"></param>
    Public Shared Function Get裁切組所有件資(ByVal TmpDate As String) As Double
        Dim tb As DataView
        Dim TmpDataSource As Web.UI.WebControls.SqlDataSource
        ' Adds up Amount × price for department 6001 piece-work in the given year and month. The
        ' inner joins leave out rows without a matching product (ZlJjCp) or process (ZlJjGx)
        ' record.
        Dim TmpStr As String = "select Dept_code=a.dept,cost = IsNull(sum(b.Amount * b.price), 0) from ZlEmployee as a inner join GzJ_JjMx as b on a.id=b.empid inner join ZlJjCp as c on b.CpCode=c.code inner join ZlJjGx as d on b.CpCode=d.JjCp and b.GxCode=d.code where  DATEPART(yyyy,B.fdate) =@Year and DATEPART(MM,b.fdate)=" & CInt(TmpDate.Substring(4, 2))

        '抓取裁切組所有件資
        TmpDataSource = New Web.UI.WebControls.SqlDataSource(connstr, TmpStr & " and a.dept ='6001' " & " group by a.dept")
        AddSelectParameter(TmpDataSource, "Year", TmpDate.Substring(0, 4))
        tb = TmpDataSource.Select(New System.Web.UI.DataSourceSelectArguments())
        ' The single group row gives the total, and no piece-work for the month gives 0.
        If tb.Count > 0 Then
            Get裁切組所有件資 = tb(0).Item("cost")
        Else
            Get裁切組所有件資 = 0
        End If

    End Function
    ''' <summary>
    ''' 獲取他的工種所占此組的加權係數
    ''' </summary>
    Public Shared Function Get裁切組同工種人數() As DataTable

        Dim TmpDataSource As Web.UI.WebControls.SqlDataSource
        Dim tb As DataView

        '抓取裁切組各工種人數
        TmpDataSource = New Web.UI.WebControls.SqlDataSource(connstr, "select zhiwu,count=count(zhiwu) from ZlEmployee where dept = '6005' and state = 0 group by zhiwu")
        ' Counts current employees (state 0) of department 6005 per zhiwu. There is no month
        ' filter, so the counts reflect the time of the query.
        tb = TmpDataSource.Select(New System.Web.UI.DataSourceSelectArguments())
        Return tb.ToTable("test", True, "zhiwu", "count")
    End Function
    ''' <summary>
    ''' Returns the first Score of the named table for the month, unscaled, or 0 when the month has
    ''' no row.
    ''' </summary>
    Public Shared Function Get裁品品管達成率(ByVal TmpTable As String, ByVal TmpDate As String) As Double
        Dim tb As DataView
        Dim TmpDataSource As Web.UI.WebControls.SqlDataSource
        Get裁品品管達成率 = 0
        TmpDataSource = New Web.UI.WebControls.SqlDataSource(connstrASO, "SELECT Score from " & TmpTable & " where Date = @Date")
        AddSelectParameter(TmpDataSource, "Date", TmpDate)
        tb = TmpDataSource.Select(New System.Web.UI.DataSourceSelectArguments())
        If tb.Count > 0 Then
            Get裁品品管達成率 = tb(0).Item("Score")
        End If

    End Function
    ''' <summary>
    ''' Per-employee ReachedRate values for the month, read as stored by Find樣品達成率月薪.
    ''' </summary>
    Public Shared Function Get樣品課達成率(ByVal TmpDate As String) As DataTable
        Dim Kqqj_view As Web.UI.WebControls.SqlDataSource
        Kqqj_view = New Web.UI.WebControls.SqlDataSource(connstrASO, "select CODE,ReachedRate from SampleDeptReachedRate where Date = @Date")
        AddSelectParameter(Kqqj_view, "Date", TmpDate)
        Dim tb As DataView = Kqqj_view.Select(New System.Web.UI.DataSourceSelectArguments())
        Return tb.ToTable("test", True, "CODE", "ReachedRate")
    End Function
    ''' <summary>
    ''' 取得出勤率,保安課達成率
    ''' </summary>
    ''' <param name="TmpTable">課或是部門</param>
    ''' <param name="TmpDate">對查的年月</param>
    Public Shared Function GetShare達成率(ByVal TmpTable As String, ByVal TmpDate As String) As DataTable
        Dim tb As DataView
        Dim Kqqj_view As Web.UI.WebControls.SqlDataSource
        ' The caller names the table. Each must have Code, Score and Date columns, and duplicate
        ' Code/Score pairs are removed.
        Kqqj_view = New Web.UI.WebControls.SqlDataSource(connstrASO, "select Code,Score from " & TmpTable & " where Date=@Date")
        AddSelectParameter(Kqqj_view, "Date", TmpDate)
        tb = Kqqj_view.Select(New System.Web.UI.DataSourceSelectArguments())
        Return tb.ToTable("test", True, "Code", "Score")
    End Function
    ''' <summary>
    ''' 取得組長部門主管達成率
    ''' </summary>
    Public Shared Function Get計薪手工部門達成率(ByVal TmpDate As String) As DataTable
        Dim tb As DataView
        Dim Kqqj_view As Web.UI.WebControls.SqlDataSource
        ' Only version 2 rows are read. These rates are averaged per department by
        ' FindTmp計薪手工部門達成率月薪.
        Kqqj_view = New Web.UI.WebControls.SqlDataSource(connstrASO, "Select Code,RateReached from PieceRateWorkers where version=2 and Date=@Date")
        AddSelectParameter(Kqqj_view, "Date", TmpDate)
        tb = Kqqj_view.Select(New System.Web.UI.DataSourceSelectArguments())
        Return tb.ToTable("test", True, "Code", "RateReached")
    End Function
    ''' <summary>
    ''' Returns HighestOvertime from the job code's most recent spec date, whatever the pay month,
    ''' or 0 when the job has no spec. COvertimeM月薪 then raises anything below 300 to 300.
    ''' </summary>
    Public Shared Function Get樣品課封頂加班費(ByVal TmpJOB_CODE As String) As Double
        Dim Textb As DataView
        Dim Kqqj_view As Web.UI.WebControls.SqlDataSource
        Kqqj_view = New Web.UI.WebControls.SqlDataSource(connstrASO, "select HighestOvertime from CadresValuebonusSpec where Date = (select max(date) from CadresValuebonusSpec where JOB_CODE = @JOB_CODE) and JOB_CODE = @JOB_CODE")
        AddSelectParameter(Kqqj_view, "JOB_CODE", TmpJOB_CODE)
        Textb = Kqqj_view.Select(New System.Web.UI.DataSourceSelectArguments())

        If Textb.Count > 0 Then
            Get樣品課封頂加班費 = Textb(0).Item("HighestOvertime")
        Else
            Get樣品課封頂加班費 = 0
        End If
    End Function
    ''' <summary>
    ''' Appends six group-total rows to the same table object it was given, one per name in Tmpstr.
    ''' Each total sums the numeric columns of every original row whose department maps to that
    ''' group through C部門對應的課別. The table must contain all the columns touched here, including seq,
    ''' members and Color. The original row count is fixed before appending, so the new rows are
    ''' never scanned as detail rows.
    ''' </summary>
    Public Shared Function Trans部門月薪總和(ByVal TmpView As DataTable, ByVal TmpDate As String) As DataTable
        Dim I, II, J As Integer
        Dim TmpCode As String
        Dim DeptLongTmp As String
        Dim TmpTable1 As DataTable = TmpView
        Dim TmpdeptCount As Integer = TmpView.Rows.Count
        Dim TmpDeptView As DataTable = PayrollDataAccess.Get各組對應課別(TmpDate)
        Dim Tmpstr() As String = {"管理部", "財務部", "生管部", "生產部", "品管部", "董事長室"}

        ' Sequence numbering: each matched detail row takes J and its group total takes J + 1. For
        ' example, a group with two matches numbers its detail rows 1 and 2 and its total 3, and
        ' the next group starts at 4.
        J = 1
        For I = 0 To UBound(Tmpstr)
            TmpTable1.Rows.Add(TmpTable1.NewRow())
            For II = 0 To TmpView.Columns.Count - 1
                ' Every column of the new total row starts at 0, so the += sums below never add to
                ' DBNull.
                TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item(II) = 0
            Next
            For II = 0 To TmpdeptCount - 1
                ' The scan stops at the first row with a blank DEPT or members value, so rows
                ' after it are left out of every total.
                If TmpView.Rows(II).Item("DEPT").ToString.Trim = "" Or TmpView.Rows(II).Item("members").ToString.Trim = "" Then
                    Exit For
                Else
                    TmpCode = PayrollDataAccess.C部門對應的課別("月薪" & TmpView.Rows(II).Item("DEPTCODE").ToString.Trim, TmpDeptView)
                    DeptLongTmp = "月薪" & TmpView.Rows(II).Item("DEPTCODE").ToString.Trim
                    If Tmpstr(I).Trim = PayrollDataAccess.C部門對應的課別("月薪" & TmpView.Rows(II).Item("DEPTCODE").ToString.Trim, TmpDeptView) Then
                        TmpTable1.Rows(II).Item("seq") = J
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("seq") = J + 1
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("DEPT") = Tmpstr(I) & "合計"
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("members") += TmpView.Rows(II).Item("members")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Fulldays") += TmpView.Rows(II).Item("Fulldays")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Adays") += TmpView.Rows(II).Item("Adays")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Arate") += TmpView.Rows(II).Item("Arate")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Bpaid") += TmpView.Rows(II).Item("Bpaid")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Bsalary") += TmpView.Rows(II).Item("Bsalary")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Fbonus") += TmpView.Rows(II).Item("Fbonus")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Dallowance") += TmpView.Rows(II).Item("Dallowance")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Obonus") += TmpView.Rows(II).Item("Obonus")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("InspectionRate") += TmpView.Rows(II).Item("InspectionRate")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("OvertimeM") += TmpView.Rows(II).Item("OvertimeM")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("ForceBonus") += TmpView.Rows(II).Item("ForceBonus")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Bonus") += TmpView.Rows(II).Item("Bonus")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Ppay") += TmpView.Rows(II).Item("Ppay")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Fcard") += TmpView.Rows(II).Item("Fcard")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Fcolthes") += TmpView.Rows(II).Item("Fcolthes")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Meals") += TmpView.Rows(II).Item("Meals")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("cabinet") += TmpView.Rows(II).Item("cabinet")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("CouplesRoom") += TmpView.Rows(II).Item("CouplesRoom")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Absenteeism") += TmpView.Rows(II).Item("Absenteeism")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Late") += TmpView.Rows(II).Item("Late")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("NAttendance") += TmpView.Rows(II).Item("NAttendance")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Fine") += TmpView.Rows(II).Item("Fine")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("SocialSecurity") += TmpView.Rows(II).Item("SocialSecurity")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Ginsurance") += TmpView.Rows(II).Item("Ginsurance")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Ucard") += TmpView.Rows(II).Item("Ucard")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Tax") += TmpView.Rows(II).Item("Tax")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Borrowing") += TmpView.Rows(II).Item("Borrowing")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Other") += TmpView.Rows(II).Item("Other")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("WTotal") += TmpView.Rows(II).Item("WTotal")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Tpay") += TmpView.Rows(II).Item("Tpay")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("LastPpay") += TmpView.Rows(II).Item("LastPpay")
                        ' DATE comes from the last matching detail row, and Color 1 marks the row
                        ' as a total.
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("DATE") = TmpView.Rows(II).Item("DATE")
                        TmpTable1.Rows(TmpTable1.Rows.Count - 1).Item("Color") = 1
                        J = J + 1
                    End If
                End If
            Next
            J = J + 1
        Next
        Return TmpTable1
    End Function
    ''' <summary>
    ''' Month BasePaid rows with MONEY as Bpaid, plus Bsalary and Dallowance. This is the input
    ''' SetUpdateMonthlyWork expects.
    ''' </summary>
    Public Shared Function GetBpaidWorkTable定薪(ByVal TmpDate As String) As DataTable
        Dim Tmpstr As String = "select name,code,money as Bpaid, Bsalary ,Dallowance, Date from BasePaid where date=@date"
        Dim Tmp定薪 As New Web.UI.WebControls.SqlDataSource(connstrASO, Tmpstr)
        AddSelectParameter(Tmp定薪, "date", TmpDate)
        Dim TmpView As DataView = Tmp定薪.Select(New DataSourceSelectArguments)
        Return TmpView.ToTable("test", True, "name", "code", "Bpaid", "Bsalary", "Dallowance", "Date")
    End Function
    ''' <summary>
    ''' Re-applies base pay to stored pay rows. For each BasePaid row with no stored
    ''' MonthlySalaryOfCadres row of the same code, date and Bpaid, the stored row's Bpaid,
    ''' Dallowance and Ppay are rewritten. Dallowance is not floored at zero here. Ppay is rebuilt
    ''' from the stored Fbonus, OvertimeM and ForceBonus only.
    ''' </summary>
    Public Shared Sub SetUpdateMonthlyWork(ByVal TmpTable定薪 As DataTable)
        '2. 基本資料修改后,改薪資表.   
        '   條件:月薪人員,   

        Dim I As Integer
        For I = 0 To TmpTable定薪.Rows.Count - 1
            If CheckBpaidWork(TmpTable定薪.Rows(I).Item("Code").ToString.Trim, TmpTable定薪.Rows(I).Item("Bpaid"), TmpTable定薪.Rows(I).Item("Date").ToString.Trim) = 0 Then

                Dim strsql As String = "Update MonthlySalaryOfCadres set Bpaid = @Bpaid,Dallowance = @Bpaid - @Bsalary,Ppay = @Bpaid + Fbonus + OvertimeM + ForceBonus where code=@code and date=@date"
                PayrollDataAccess.ExecuteCommand(strsql, _
                    New SqlParameter("@Bpaid", TmpTable定薪.Rows(I).Item("Bpaid")), _
                    New SqlParameter("@Bsalary", TmpTable定薪.Rows(I).Item("Bsalary")), _
                    New SqlParameter("@code", TmpTable定薪.Rows(I).Item("Code").ToString.Trim), _
                    New SqlParameter("@date", TmpTable定薪.Rows(I).Item("Date").ToString.Trim))

                ' Runs after the update, so the tax is computed from the new Ppay. If no stored
                ' row exists, FindPpayMonthWork gives 0.
                Dim Tmptax As Double = MakeSalary.CTAX扣款(FindPpayMonthWork(TmpTable定薪.Rows(I).Item("Code").ToString.Trim, TmpTable定薪.Rows(I).Item("Date").ToString.Trim))

                ' WTotal is shifted by the change in tax before Tax is replaced. For example,
                ' WTotal 500 with old tax 40 and new tax 55 becomes 515.
                Dim strsql2 As String = "Update PayCharge set WTotal= WTotal+@Tax - Tax , Tax = @Tax  where code=@code and date=@date"
                PayrollDataAccess.ExecuteCommand(strsql2, _
                    New SqlParameter("@Tax", Tmptax), _
                    New SqlParameter("@code", TmpTable定薪.Rows(I).Item("Code").ToString.Trim), _
                    New SqlParameter("@date", TmpTable定薪.Rows(I).Item("Date").ToString.Trim))
            End If

        Next

    End Sub

    ''' <summary>
    ''' Counts stored rows for the code and date whose Bpaid equals TmpBpaid. A result of 0 means
    ''' the amount has changed or no row exists, and both trigger the update above.
    ''' </summary>
    Public Shared Function CheckBpaidWork(ByVal code As String, ByVal TmpBpaid As Double, ByVal TmpDate As String) As Integer

        Dim strsql As String = "select code,name,Bpaid,Ppay from MonthlySalaryOfCadres where code=@code and Bpaid='" & TmpBpaid & "' and Date=@Date"
        Dim Tmp00 As New Web.UI.WebControls.SqlDataSource(connstrASO, strsql)
        AddSelectParameter(Tmp00, "code", code)
        AddSelectParameter(Tmp00, "Date", TmpDate)
        Dim TmpView2 As DataView = Tmp00.Select(New DataSourceSelectArguments)

        If TmpView2.Count > 0 Then
            Return TmpView2.Count
        Else
            Return 0
        End If
    End Function

    ''' <summary>
    ''' Returns the first stored Ppay for the code and month, or the initial 0 when no row exists.
    ''' </summary>
    Public Shared Function FindPpayMonthWork(ByVal Code As String, ByVal TmDate As String) As Double
        FindPpayMonthWork = 0
        Dim strsql As String = "select Ppay from MonthlySalaryOfCadres where code=@code and Date=@Date"
        Dim Tmp00 As New Web.UI.WebControls.SqlDataSource(connstrASO, strsql)
        AddSelectParameter(Tmp00, "code", Code)
        AddSelectParameter(Tmp00, "Date", TmDate)
        Dim TmpView2 As DataView = Tmp00.Select(New DataSourceSelectArguments)

        If TmpView2.Count > 0 Then
            Return TmpView2(0).Item("Ppay")
        End If

    End Function

End Class
