Imports System.Configuration
Imports System.Data
Imports System.Web.UI
Imports System.Web.UI.WebControls

''' <summary>
''' Builds the monthly per-employee deduction table for payroll and writes it to PayCharge. Employee
''' rows come from the HR database through connstr. Salary, hostel, card, borrowing and
''' social-security figures come from the second database through connstrASO. TransTable扣款 and
''' TransTableV3扣款 load the month-wide lookup tables once, then fill each deduction column through
''' the C… and Get… helpers, and CWTotal sums the columns last. InsertPayChargeForAll扣款 then inserts
''' or updates each row and adds any SpecialCharge total to WTotal. InsertSpecialCharge特殊扣款 and
''' UpdateTaxForCardes稅金 change the stored rows after that pass.
''' </summary>
Public Class MakeSalary
    ''' <summary>
    ''' Read once when the class is first used. Queries against the HR tables (ZlEmployee, ZlDept,
    ''' Kq_ResultD, EmpChengFa) use this string.
    ''' </summary>
    Public Shared connstr As String = System.Configuration.ConfigurationManager.ConnectionStrings("XyHrConnectionString").ConnectionString
    ''' <summary>
    ''' Used for the salary-side tables such as PieceRateWorkers, MonthlySalaryOfCadres, Hostel,
    ''' FactoryCard and SocialSecurity.
    ''' </summary>
    Public Shared connstrASO As String = System.Configuration.ConfigurationManager.ConnectionStrings("ASOConnectionString2").ConnectionString
    ''' <summary>
    ''' The base employee query keeps rows with State &lt; 9 and a job name, and excludes LongName
    ''' '台幹'. PayType becomes '計件' when jxfs is 01 and '月薪' otherwise. The string ends inside the
    ''' WHERE clause, so callers append further " and …" conditions directly.
    ''' </summary>
    Public Shared strSql多項在職人員資料扣款 As String = "SELECT Q.Code,Q.Name,Dept=ZlDept.LongName,TYPE=E_ZhiWu.Name,Q.PyDate,PayType =(CASE jxfs WHEN 01 THEN '計件' ELSE '月薪'END) ,Dept2=ZlDept.Name,TYPECODE=E_ZhiWu.CODE,Deptcode=ZlDept.code FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu = E_ZhiWu.Code WHERE State < 9 and E_ZhiWu.Name is not null and ZlDept.LongName <> '台幹' "
    ''' <summary>
    ''' A parenthesised, quoted list used two ways: as the SQL IN list in the next field, and by
    ''' CLate扣款 as plain text that InStr searches for a Job_TypeCode.
    ''' </summary>
    Public Shared strSqlEmployee幹部工種名稱 As String = "('6207','6201','620016','6301','6302','6303','6304','62004','6205','6206','6204','620017','6203','6305','6306','62007','62008','62009','62010','62013','62012','620014','620015','62014','118')"
    ''' <summary>
    ''' Same as the base query, further limited to jxfs = 02 and the job codes listed above.
    ''' Get幹部人員工號名單 uses it to exclude these employees from NAttendance.
    ''' </summary>
    Public Shared strSql多項在職人員資料幹部扣款 As String = "SELECT Q.Code,Q.Name,Dept=ZlDept.LongName,TYPE=E_ZhiWu.Name,Q.PyDate,PayType =(CASE jxfs WHEN 01 THEN '計件' ELSE '月薪'END) ,Dept2=ZlDept.Name,TYPECODE=E_ZhiWu.CODE,Deptcode=ZlDept.code FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu = E_ZhiWu.Code WHERE State < 9 and E_ZhiWu.Name is not null and ZlDept.LongName <> '台幹' and q.jxfs =02 and E_ZhiWu.Code in" & strSqlEmployee幹部工種名稱

    Private Shared Sub AddSelectParameter(source As SqlDataSource, name As String, value As String)
        Dim TmpParameter As New Parameter(name, TypeCode.String, If(value, ""))
        TmpParameter.ConvertEmptyStringToNull = False
        source.SelectParameters.Add(TmpParameter)
    End Sub

    ''' <summary>
    ''' Scans every row, so the last row whose "date" matches wins. A matching row with a blank
    ''' field returns "" at once, and no match also yields "".
    ''' </summary>
    Public Shared Function Find日期(datetime As String, TmpTable人員資料 As DataTable, TmpField As String) As String
        Dim TmpStr As String = ""
        Dim i As Integer
        For i = 0 To TmpTable人員資料.Rows.Count - 1
            If TmpTable人員資料.Rows(i)("date").ToString.Trim = datetime.Trim Then
                If TmpTable人員資料.Rows(i)(TmpField).ToString <> "" Then
                    TmpStr = TmpTable人員資料.Rows(i)(TmpField)
                Else
                    Return ""
                End If

            End If
        Next
        Return TmpStr
    End Function
    ''' <summary>
    ''' Looks up one employee by code with the same filters as the base query but without PayType.
    ''' DataView.ToTable with distinct = True removes duplicate rows produced by the joins.
    ''' </summary>
    Public Shared Function GetBaseData獨立新增(code As String) As DataTable
        Dim connstr As String = ConfigurationManager.ConnectionStrings("XyHrConnectionString").ToString
        Dim sql As New SqlDataSource(connstr, "SELECT Q.Code,Q.Name,Dept=ZlDept.LongName,TYPE=E_ZhiWu.Name,Q.PyDate,Dept2=ZlDept.Name,TYPECODE=E_ZhiWu.CODE,Deptcode=ZlDept.code FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu = E_ZhiWu.Code WHERE State < 9 and E_ZhiWu.Name is not null and ZlDept.LongName <> '台幹'  and Q.Code=@code order by dept")
        AddSelectParameter(sql, "code", code)
        Dim dv As DataView = sql.Select(New DataSourceSelectArguments())
        Return dv.ToTable("test", True, "Code", "Name", "Dept", "TYPE", "PyDate", "Dept2", "TYPECODE", "Deptcode")
    End Function
    Public Shared Sub Delete質料(TmpTable As String, MonthDate As String)
        ' The table name and date are joined into the SQL text, so TmpTable must be a real table
        ' name. Every row of that table for the month is removed.
        Dim sql As String = "Delete from " & TmpTable & " where Date='" & MonthDate & "'"
        PayrollDataAccess.SETValuesDelete(sql)
    End Sub
    ''' <summary>
    ''' Maps a Dept_name to its BD_name by linear scan. The last match wins, a matching row with a
    ''' blank BD_name returns "", and no match returns "".
    ''' </summary>
    Public Shared Function C部門對應的課別(DeptCode As String, TmpTable As DataTable) As String
        Dim i As Integer
        Dim Value As String = ""
        For i = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(i)("Dept_name").ToString.Trim = DeptCode.Trim Then
                If TmpTable.Rows(i)("BD_name").ToString <> "" Then
                    Value = TmpTable.Rows(i)("BD_name").ToString.Trim
                Else
                    Return ""
                End If

            End If
        Next
        Return Value
    End Function

    ''' <summary>
    ''' TmpTableX must carry DeptCode, CODE, NAME, Job_TypeCode, TYPE, PyDate and PayType.
    ''' Month-wide tables are fetched once before the loop and reused for every employee. Row order
    ''' matters: Arate needs Adays; Meals, Absenteeism and Late read the columns already written to
    ''' the new row; NAttendance needs Arate; Tax needs NAttendance; WTotal must come last.
    ''' </summary>
    Public Shared Function TransTable扣款(TmpTableX As DataTable, YearMonth As String, flag As Integer, chooseStr As String, Optional Tmp全勤天數 As Double = 0) As DataTable
        Dim TmpIndex As Integer
        Dim TmpTable2 As DataSet1.PayChargeDataTable
        Dim Tmp出勤天數, Tmp件資, Tmp休假天數 As DataTable, Tmp定薪 As DataTable
        Dim TmpMonthDays, TmpCSUNDAY As Integer
        TmpCSUNDAY = CSUNDAY扣款(YearMonth)
        Dim TmpTable件資, Tmp礦工和遲到 As DataTable
        Dim TmpTable2管理金額 As DataTable
        Dim Tmp國定假日 As String = PayrollDataAccess.Get國定假日(YearMonth)
        Dim TmpWorkDays As Integer = CWorkDays扣款(YearMonth)
        Dim Tmp幹部Code As String
        TmpMonthDays = CMonthDays扣款(YearMonth)
        TmpTable2 = New DataSet1.PayChargeDataTable
        Tmp出勤天數 = CWorkers.GetTCinvestmentAndAdays(YearMonth)
        Tmp件資 = GetAdaysWagePaper(YearMonth)
        Tmp礦工和遲到 = Get礦工和遲到(YearMonth)
        ' IIf evaluates both arguments, so both Getmoney and GetAllSalaryInASO run whatever
        ' chooseStr is. Only the table for "自動" or for any other value is kept.
        TmpTable件資 = IIf(chooseStr = "自動", Getmoney(TmpTableX, YearMonth, flag), GetAllSalaryInASO(YearMonth))
        TmpTable2管理金額 = GetAllAbsenteeismInASO(YearMonth)
        Tmp幹部Code = Get幹部人員工號名單(YearMonth)
        Tmp休假天數 = PayrollDataAccess.抓取休假天數(PayrollDataAccess.TransLastDate(YearMonth, 0))
        Tmp定薪 = CMonthly.GetBasePaid定薪全勤(YearMonth)
        For TmpIndex = 0 To TmpTableX.Rows.Count - 1
            ' NewRow is added before the columns are set, so Rows(TmpIndex) lines up with
            ' TmpTableX.Rows(TmpIndex) for every index.
            TmpTable2.Rows.Add(TmpTable2.NewRow)
            TmpTable2.Rows(TmpIndex)("DeptCode") = TmpTableX.Rows(TmpIndex)("DeptCode").ToString.Trim
            TmpTable2.Rows(TmpIndex)("DEPT") = PayrollDataAccess.Get當月部門LongData(TmpTableX.Rows(TmpIndex)("CODE"), GetDeptLongName(TmpTableX.Rows(TmpIndex)("Deptcode")), YearMonth)
            TmpTable2.Rows(TmpIndex)("NAME") = TmpTableX.Rows(TmpIndex)("NAME").ToString.Trim
            TmpTable2.Rows(TmpIndex)("CODE") = TmpTableX.Rows(TmpIndex)("CODE").ToString.Trim
            TmpTable2.Rows(TmpIndex)("Job_TypeCode") = TmpTableX.Rows(TmpIndex)("Job_TypeCode").ToString.Trim
            TmpTable2.Rows(TmpIndex)("JOB_TYPE") = TmpTableX.Rows(TmpIndex)("TYPE").ToString.Trim
            TmpTable2.Rows(TmpIndex)("Hire_Date1") = TmpTableX.Rows(TmpIndex)("PyDate")
            TmpTable2.Rows(TmpIndex)("Hire_Date2") = PayrollDataAccess.GetHire_Date2Data(TmpTableX.Rows(TmpIndex)("CODE"), TmpTableX.Rows(TmpIndex)("PyDate"), YearMonth)
            TmpTable2.Rows(TmpIndex)("PayType") = TmpTableX.Rows(TmpIndex)("PayType")
            ' A positive Tmp全勤天數 overrides the per-employee full-day count for every row. Zero,
            ' the default, asks PayrollDataAccess for each employee.
            TmpTable2.Rows(TmpIndex)("Fulldays") = IIf(Tmp全勤天數 > 0, Tmp全勤天數, PayrollDataAccess.GetFulldays(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth))
            TmpTable2.Rows(TmpIndex)("Adays") = CAdays扣款(TmpTableX.Rows(TmpIndex)("CODE"), Tmp出勤天數, "worktime")
            ' Only holidays not on a Sunday are subtracted, so no day is removed twice. Example:
            ' 31 days − 2 weekday holidays − 4 Sundays = 25.
            TmpTable2.Rows(TmpIndex)("sdays") = TmpMonthDays - C抓取國定假日天數扣款(Tmp國定假日, YearMonth) - TmpCSUNDAY
            ' Stored as a two-decimal string. Example: Adays 22, Fulldays 26 gives 0.846, stored
            ' as "0.85".
            TmpTable2.Rows(TmpIndex)("Arate") = Format(Carate扣款(TmpTable2.Rows(TmpIndex)("Adays"), TmpTable2.Rows(TmpIndex)("Fulldays")), "0.00")
            TmpTable2.Rows(TmpIndex)("Fcard") = GetFcard(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("Fcolthes") = GetFcolthes(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("Meals") = CMeals(TmpTable2, Tmp件資, Tmp休假天數, TmpIndex, YearMonth)
            TmpTable2.Rows(TmpIndex)("cabinet") = Getcabinet(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("CouplesRoom") = GetCouplesRoom(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("Absenteeism") = CAbsenteeism扣款(TmpTableX.Rows(TmpIndex)("CODE"), Tmp礦工和遲到, TmpTable2管理金額, TmpTable2.Rows(TmpIndex)("Adays"))
            TmpTable2.Rows(TmpIndex)("Late") = CLate扣款(TmpTableX.Rows(TmpIndex)("CODE"), Tmp定薪, Tmp礦工和遲到, TmpTable2, TmpIndex, PayrollDataAccess.GetPayDate(YearMonth), YearMonth)
            ' Only 月薪 employees whose code is absent from the comma-joined cadre list pay
            ' NAttendance. InStr tests substring presence. Example: Arate 0.80 and Bpaid 2000 give
            ' (1 − 0.80) × 2000 = 400. When Arate ≥ 1, or the employee is 計件 or listed, the value
            ' is 0.
            TmpTable2.Rows(TmpIndex)("NAttendance") = IIf(1 - TmpTable2.Rows(TmpIndex)("Arate") > 0, IIf(TmpTable2.Rows(TmpIndex)("PayType") = "月薪" And Not InStr(Tmp幹部Code, TmpTable2.Rows(TmpIndex)("CODE")) <> 0, (1 - TmpTable2.Rows(TmpIndex)("Arate")) * C扣款所需金額扣款(TmpTableX.Rows(TmpIndex)("CODE"), CMonthly.GetBasePaidWagePaper(YearMonth), "Bpaid"), 0), 0)
            TmpTable2.Rows(TmpIndex)("Fine") = GetFine(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("SocialSecurity") = GetSocialSecurity(TmpTable2.Rows(TmpIndex)("CODE"), YearMonth)
            ' A flat 2 for every employee, matching the 2 that InsertSpecialCharge特殊扣款 stores for
            ' Ginsurance.
            TmpTable2.Rows(TmpIndex)("Ginsurance") = 2
            TmpTable2.Rows(TmpIndex)("Ucard") = GetUcard(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            ' The tax base is the employee's money from TmpTable件資 minus NAttendance. Example:
            ' 6000 − 400 = 5600, which goes to CTAX扣款.
            TmpTable2.Rows(TmpIndex)("Tax") = CTAX扣款(C扣款所需金額扣款(TmpTableX.Rows(TmpIndex)("CODE"), TmpTable件資, "money", TmpTable2.Rows(TmpIndex)("NAttendance")))
            TmpTable2.Rows(TmpIndex)("Borrowing") = BorrowPaid(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("Other") = 0
            TmpTable2.Rows(TmpIndex)("WTotal") = CWTotal(TmpTable2, TmpIndex)
            TmpTable2.Rows(TmpIndex)("Date") = YearMonth
        Next
        Return TmpTable2
    End Function

    ''' <summary>
    ''' Same calculation as TransTable扣款, except that JOB_TYPE, Hire_Date1 and Hire_Date2 are copied
    ''' from input columns of those names instead of being derived. Values are not trimmed, and
    ''' Fulldays is always fetched per employee.
    ''' </summary>
    Public Shared Function TransTableV3扣款(TmpTableX As DataTable, YearMonth As String, flag As Integer, chooseStr As String) As DataTable
        Dim TmpIndex As Integer
        Dim TmpTable2 As DataSet1.PayChargeDataTable
        Dim Tmp出勤天數, Tmp件資, Tmp休假天數 As DataTable, Tmp定薪 As DataTable
        Dim TmpMonthDays, TmpCSUNDAY As Integer
        TmpCSUNDAY = CSUNDAY扣款(YearMonth)
        Dim TmpTable件資, Tmp礦工和遲到 As DataTable
        Dim TmpTable2管理金額 As DataTable
        Dim Tmp國定假日 As String = PayrollDataAccess.Get國定假日(YearMonth)
        Dim TmpWorkDays As Integer = CWorkDays扣款(YearMonth)
        Dim Tmp幹部Code As String
        TmpMonthDays = CMonthDays扣款(YearMonth)
        TmpTable2 = New DataSet1.PayChargeDataTable
        Tmp出勤天數 = CWorkers.GetTCinvestmentAndAdays(YearMonth)
        Tmp件資 = GetAdaysWagePaper(YearMonth)
        Tmp礦工和遲到 = Get礦工和遲到(YearMonth)
        TmpTable件資 = IIf(chooseStr = "自動", Getmoney(TmpTableX, YearMonth, flag), GetAllSalaryInASO(YearMonth))
        TmpTable2管理金額 = GetAllAbsenteeismInASO(YearMonth)
        Tmp幹部Code = Get幹部人員工號名單(YearMonth)
        Tmp休假天數 = PayrollDataAccess.抓取休假天數(PayrollDataAccess.TransLastDate(YearMonth, 0))
        Tmp定薪 = CMonthly.GetBasePaid定薪全勤(YearMonth)
        For TmpIndex = 0 To TmpTableX.Rows.Count - 1
            TmpTable2.Rows.Add(TmpTable2.NewRow)
            TmpTable2.Rows(TmpIndex)("DeptCode") = TmpTableX.Rows(TmpIndex)("DeptCode")
            TmpTable2.Rows(TmpIndex)("DEPT") = PayrollDataAccess.Get當月部門LongData(TmpTableX.Rows(TmpIndex)("CODE"), GetDeptLongName(TmpTableX.Rows(TmpIndex)("Deptcode")), YearMonth)
            TmpTable2.Rows(TmpIndex)("NAME") = TmpTableX.Rows(TmpIndex)("NAME")
            TmpTable2.Rows(TmpIndex)("CODE") = TmpTableX.Rows(TmpIndex)("CODE")
            TmpTable2.Rows(TmpIndex)("Job_TypeCode") = TmpTableX.Rows(TmpIndex)("Job_TypeCode")
            TmpTable2.Rows(TmpIndex)("JOB_TYPE") = TmpTableX.Rows(TmpIndex)("JOB_TYPE")
            TmpTable2.Rows(TmpIndex)("Hire_Date1") = TmpTableX.Rows(TmpIndex)("Hire_Date1")
            TmpTable2.Rows(TmpIndex)("Hire_Date2") = TmpTableX.Rows(TmpIndex)("Hire_Date2")
            TmpTable2.Rows(TmpIndex)("PayType") = TmpTableX.Rows(TmpIndex)("PayType").ToString.Trim
            TmpTable2.Rows(TmpIndex)("Fulldays") = PayrollDataAccess.GetFulldays(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("Adays") = CAdays扣款(TmpTableX.Rows(TmpIndex)("CODE"), Tmp出勤天數, "worktime")
            TmpTable2.Rows(TmpIndex)("sdays") = TmpMonthDays - C抓取國定假日天數扣款(Tmp國定假日, YearMonth) - TmpCSUNDAY
            TmpTable2.Rows(TmpIndex)("Arate") = Format(Carate扣款(TmpTable2.Rows(TmpIndex)("Adays"), TmpTable2.Rows(TmpIndex)("Fulldays")), "0.00")
            TmpTable2.Rows(TmpIndex)("Fcard") = GetFcard(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("Fcolthes") = GetFcolthes(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("Meals") = CMeals(TmpTable2, Tmp件資, Tmp休假天數, TmpIndex, YearMonth)
            TmpTable2.Rows(TmpIndex)("cabinet") = Getcabinet(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("CouplesRoom") = GetCouplesRoom(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("Absenteeism") = CAbsenteeism扣款(TmpTableX.Rows(TmpIndex)("CODE"), Tmp礦工和遲到, TmpTable2管理金額, TmpTable2.Rows(TmpIndex)("Adays"))
            TmpTable2.Rows(TmpIndex)("Late") = CLate扣款(TmpTableX.Rows(TmpIndex)("CODE"), Tmp定薪, Tmp礦工和遲到, TmpTable2, TmpIndex, PayrollDataAccess.GetPayDate(YearMonth), YearMonth)
            TmpTable2.Rows(TmpIndex)("NAttendance") = IIf(1 - TmpTable2.Rows(TmpIndex)("Arate") > 0, IIf(TmpTable2.Rows(TmpIndex)("PayType") = "月薪" And Not InStr(Tmp幹部Code, TmpTable2.Rows(TmpIndex)("CODE")) <> 0, (1 - TmpTable2.Rows(TmpIndex)("Arate")) * C扣款所需金額扣款(TmpTableX.Rows(TmpIndex)("CODE"), CMonthly.GetBasePaidWagePaper(YearMonth), "Bpaid"), 0), 0)
            TmpTable2.Rows(TmpIndex)("Fine") = GetFine(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("SocialSecurity") = GetSocialSecurity(TmpTable2.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("Ginsurance") = 2
            TmpTable2.Rows(TmpIndex)("Ucard") = GetUcard(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("Tax") = CTAX扣款(C扣款所需金額扣款(TmpTableX.Rows(TmpIndex)("CODE"), TmpTable件資, "money", TmpTable2.Rows(TmpIndex)("NAttendance")))
            TmpTable2.Rows(TmpIndex)("Borrowing") = BorrowPaid(TmpTableX.Rows(TmpIndex)("CODE"), YearMonth)
            TmpTable2.Rows(TmpIndex)("Other") = 0
            TmpTable2.Rows(TmpIndex)("WTotal") = CWTotal(TmpTable2, TmpIndex)
            TmpTable2.Rows(TmpIndex)("Date") = YearMonth
        Next
        Return TmpTable2
    End Function

    ''' <summary>
    ''' Adds the fifteen deduction columns of one row. The day and rate columns (Fulldays, Adays,
    ''' sdays, Arate) are not included. Each cell must already hold a number, which both TransTable
    ''' methods ensure by filling every column first.
    ''' </summary>
    Public Shared Function CWTotal(TmpTable As DataTable, Index As Integer) As Double
        Dim TmpWTotal As Double
        Dim dr As DataRow
        dr = TmpTable.Rows(Index)
        TmpWTotal += dr("Fcard")
        TmpWTotal += dr("Fcolthes")
        TmpWTotal += dr("Meals")
        TmpWTotal += dr("cabinet")
        TmpWTotal += dr("CouplesRoom")
        TmpWTotal += dr("Absenteeism")
        TmpWTotal += dr("Late")
        TmpWTotal += dr("NAttendance")
        TmpWTotal += dr("Fine")
        TmpWTotal += dr("SocialSecurity")
        TmpWTotal += dr("Ginsurance")
        TmpWTotal += dr("Ucard")
        TmpWTotal += dr("Tax")
        TmpWTotal += dr("Borrowing")
        TmpWTotal += dr("Other")
        Return TmpWTotal
    End Function

    ''' <summary>
    ''' An empty TmpDate writes nothing. For each row, FindCreated = 0 with a non-empty CODE
    ''' inserts; any other case falls to the update branch, whose inner check skips empty codes.
    ''' Rerunning the same month therefore overwrites rather than duplicates.
    ''' </summary>
    Public Shared Sub InsertPayChargeForAll扣款(TmpTable As DataTable, TmpDate As String)
        Dim TmpIndex As Integer
        Dim sql As String
        Dim TmpPaychargeDB As New DataTable
        If TmpDate <> "" Then
            TmpPaychargeDB = TmpTable
            For TmpIndex = 0 To TmpPaychargeDB.Rows.Count - 1
                If PayrollDataAccess.FindCreated(TmpPaychargeDB.Rows(TmpIndex)("CODE").ToString.Trim, "PayCharge", TmpDate) = 0 And TmpPaychargeDB.Rows(TmpIndex)("CODE").ToString <> "" Then
                    sql = "insert into PayCharge(DeptCode,DEPT,NAME,CODE,Job_TypeCode,JOB_TYPE,Hire_Date1,Hire_Date2,PayType,Fulldays,Adays,sdays,Arate,Fcard,Fcolthes,Meals,cabinet,CouplesRoom,Absenteeism,Late,NAttendance,Fine,SocialSecurity,Ginsurance,Ucard,Tax,Borrowing,Other,WTotal,Date,CreateTime) values(@DeptCode,@DEPT,@NAME,@CODE,@Job_TypeCode,@JOB_TYPE,@Hire_Date1,@Hire_Date2,@PayType,@Fulldays,@Adays,@sdays,@Arate,@Fcard,@Fcolthes,@Meals,@cabinet,@CouplesRoom,@Absenteeism,@Late,@NAttendance,@Fine,@SocialSecurity,@Ginsurance,@Ucard,@Tax,@Borrowing,@Other,@WTotal,@Date,@CreateTime)"
                    If TmpPaychargeDB.Rows(TmpIndex)("CODE").ToString <> "" Then
                        PayrollDataAccess.ExecuteCommand(sql, PayChargeParameters扣款(TmpPaychargeDB.Rows(TmpIndex), TmpDate))
                    End If

                Else
                    ' CreateTime is absent from the SET list, so an update keeps the original
                    ' creation stamp even though the parameter is supplied.
                    sql = "update PayCharge set DeptCode=@DeptCode,DEPT=@DEPT,NAME=@NAME,CODE=@CODE,Job_TypeCode=@Job_TypeCode,JOB_TYPE=@JOB_TYPE,Hire_Date1=@Hire_Date1,Hire_Date2=@Hire_Date2,PayType=@PayType,Fulldays=@Fulldays,Adays=@Adays,sdays=@sdays,Arate=@Arate,Fcard=@Fcard,Fcolthes=@Fcolthes,Meals=@Meals,cabinet=@cabinet,CouplesRoom=@CouplesRoom,Absenteeism=@Absenteeism,Late=@Late,NAttendance=@NAttendance,Fine=@Fine,SocialSecurity=@SocialSecurity,Ginsurance=@Ginsurance,Ucard=@Ucard,Tax=@Tax,Borrowing=@Borrowing,Other=@Other,WTotal=@WTotal,Date=@Date where CODE=@CODE and  Date =@Date"
                    If TmpPaychargeDB.Rows(TmpIndex)("CODE").ToString <> "" Then
                        PayrollDataAccess.ExecuteCommand(sql, PayChargeParameters扣款(TmpPaychargeDB.Rows(TmpIndex), TmpDate))
                    End If

                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Text columns go as strings and dates are normalised to midnight by TransDate扣款. Numeric
    ''' columns go through FindSpaceTo0扣款 so that blanks become 0 before CDbl.
    ''' </summary>
    Private Shared Function PayChargeParameters扣款(dr As DataRow, TmpDate As String) As SqlParameter()
        Dim TmpParameters As New List(Of SqlParameter)
        For Each TmpField As String In {"DeptCode", "DEPT", "NAME", "CODE", "Job_TypeCode", "JOB_TYPE", "PayType"}
            TmpParameters.Add(New SqlParameter("@" & TmpField, dr(TmpField).ToString))
        Next
        TmpParameters.Add(New SqlParameter("@Hire_Date1", TransDate扣款(dr("Hire_Date1"))))
        TmpParameters.Add(New SqlParameter("@Hire_Date2", TransDate扣款(dr("Hire_Date2"))))
        For Each TmpField As String In {"Fulldays", "Adays", "sdays", "Arate", "Fcard", "Fcolthes", "Meals", "cabinet", "CouplesRoom", "Absenteeism", "Late", "NAttendance", "Fine", "SocialSecurity", "Ginsurance", "Ucard", "Tax", "Borrowing", "Other"}
            TmpParameters.Add(New SqlParameter("@" & TmpField, CDbl(FindSpaceTo0扣款(dr(TmpField).ToString))))
        Next
        ' The stored WTotal adds the employee's SpecialCharge WTotal for TmpDate to the row's own
        ' total. The in-memory row from CWTotal does not include it. Get特殊扣款 is queried again for
        ' each row.
        TmpParameters.Add(New SqlParameter("@WTotal", FindSpaceTo0扣款(dr("WTotal").ToString) + GetSpecialWTotal(dr("CODE"), Get特殊扣款(TmpDate), TmpDate)))
        TmpParameters.Add(New SqlParameter("@Date", TmpDate))
        TmpParameters.Add(New SqlParameter("@CreateTime", TransDate扣款(Now)))
        Return TmpParameters.ToArray
    End Function
    ''' <summary>
    ''' Reduces the input to Code, Fbonus and money. Flag 1 takes money from Smoney, flag 2 from
    ''' Ppay, and flag 3 from Smoney plus the manual EditH adjustment.
    ''' </summary>
    Public Shared Function Getmoney(TmpTable As DataTable, TmpDate As String, flag As Integer) As DataTable

        Dim TmpTable3 As New DataTable
        TmpTable3.Columns.Add("Code")
        TmpTable3.Columns.Add("Fbonus", Type.GetType("System.Decimal"))
        TmpTable3.Columns.Add("money", Type.GetType("System.Decimal"))
        Dim i As Integer
        For i = 0 To TmpTable.Rows.Count - 1
            TmpTable3.Rows.Add(TmpTable3.NewRow)
            Select Case flag
                Case 1
                    TmpTable3.Rows(i)("Code") = TmpTable.Rows(i)("CODE").ToString.Trim
                    TmpTable3.Rows(i)("Fbonus") = TmpTable.Rows(i)("Fbonus")
                    TmpTable3.Rows(i)("money") = TmpTable.Rows(i)("Smoney")
                Case 2
                    TmpTable3.Rows(i)("Code") = TmpTable.Rows(i)("CODE").ToString.Trim
                    TmpTable3.Rows(i)("Fbonus") = TmpTable.Rows(i)("Fbonus")
                    TmpTable3.Rows(i)("money") = TmpTable.Rows(i)("Ppay")
                Case 3
                    TmpTable3.Rows(i)("Code") = TmpTable.Rows(i)("CODE").ToString.Trim
                    TmpTable3.Rows(i)("Fbonus") = TmpTable.Rows(i)("Fbonus")
                    TmpTable3.Rows(i)("money") = GetCardes調整後應發(i, TmpTable, TmpDate)
                Case 4
                    TmpTable3 = GetAllSalaryInASO(TmpDate)
            End Select

        Next
        Return TmpTable3
    End Function
    Public Shared Function Get幹部人員工號名單(TmpDate As String) As String
        ' Lists cadre codes from the jxfs = 02 query, limited to PyDate before the date
        ' PayrollDataAccess.TransLastDateNO derives from TmpDate.
        Dim sql As New SqlDataSource(connstr, strSql多項在職人員資料幹部扣款 & " and Q.PyDate <'" & PayrollDataAccess.TransLastDateNO(TmpDate, 1) & "'")
        Dim Tmp表單 As DataView = sql.Select(New DataSourceSelectArguments())
        Dim i As Integer
        Dim TmpCode As String = ""
        If Tmp表單.Count > 0 Then

            For i = 0 To Tmp表單.Count - 1
                ' Builds a string such as ",A1,B2" with a leading comma, writing 0 for a blank
                ' code. Callers only search it with InStr, so order and the leading comma do not
                ' matter.
                TmpCode &= "," & IIf(Trim(Tmp表單.Item(i)("code").ToString) = "", 0, Trim(Tmp表單.Item(i)("code").ToString))
            Next
        Else
            Return ""
        End If

        Return TmpCode
    End Function
    Public Shared Function GetAllAbsenteeismInASO(TmpDate As String) As DataTable
        ' The union gives one money figure per code: TCinvestment for version-3 piece-rate rows
        ' and Bpaid for cadres. CAbsenteeism扣款 divides this by attendance days.
        Dim sql As New SqlDataSource(connstrASO, "select CODE,TCinvestment as money from PieceRateWorkers where Date = @TmpDate and version=3 union select CODE,Bpaid as money from MonthlySalaryOfCadres where Date = @TmpDate")
        AddSelectParameter(sql, "TmpDate", TmpDate)
        Dim dv As DataView = sql.Select(New DataSourceSelectArguments())
        Return dv.ToTable("test", True, "CODE", "money")
    End Function
    Public Shared Function GetSocialSecurity(Code As String, TmpDate As String) As Double
        Dim sqlS As String
        sqlS = "SELECT * FROM SocialSecurity where date =@TmpDate"
        Dim ary As New ArrayList()
        Dim sql As New SqlDataSource(connstrASO, sqlS & " and code =@Code")
        AddSelectParameter(sql, "TmpDate", TmpDate)
        AddSelectParameter(sql, "Code", Code)
        Dim dv As DataView = sql.Select(New DataSourceSelectArguments())
        If dv.Count > 0 Then
            ' Only the first row's Charge is used. A blank Charge, or no row at all, gives 0.
            Return IIf(Trim(dv(0).Item("Charge").ToString) = "", 0, dv(0).Item("Charge"))
        Else
            Return 0
        End If
    End Function
    Public Shared Function GetAllSalaryInASO(TmpDate As String) As DataTable
        ' Three sources feed the money column: piece-rate Smoney (version 3), cadre Ppay, and
        ' CadresValuebonus Smoney plus ManualModifyPrice.EditH. The left join with isnull keeps
        ' bonus rows that have no adjustment.
        Dim sql As New SqlDataSource(connstrASO, "select CODE,Smoney as money,Fbonus from PieceRateWorkers where Date = @TmpDate and version=3 union select CODE,Ppay as money,Fbonus from MonthlySalaryOfCadres where Date = @TmpDate  union select c.CODE,c.Smoney+isnull(m.EditH,0) as money,c.Fbonus from CadresValuebonus as c left join ManualModifyPrice as m on c.CODE=m.CODE and c.DATE=m.DATE where c.date=@TmpDate")
        AddSelectParameter(sql, "TmpDate", TmpDate)
        Dim dv As DataView = sql.Select(New DataSourceSelectArguments())
        Return dv.ToTable("test", True, "CODE", "money", "Fbonus")
    End Function
    Public Shared Function GetAdaysWagePaper(TmpDate As String) As DataTable
        Dim s As String
        ' Each day's worked span is divided by ScqZbsj × 60 and rounded to a whole number before
        ' the monthly sum. The second segment counts only when B2XbTime is non-null and non-zero.
        ' TmpDate must be yyyyMM or longer, since year and month are cut from fixed positions.
        s = "SELECT b.code as code,worktime = sum(round(((a.B1XbTime-a.B1SbTime + isnull(a.B2XbTime,0) - case ISNULL(a.B2XbTime,0) When 0 THEN 0 WHEN a.B2XbTime THEN a.B2SbTime end ) / (a.ScqZbsj*60)),0)) " & _
         "FROM  Kq_ResultD as a inner join ZlEmployee as b ON a.EmpID = b.ID WHERE (a.B1SbTime IS NOT NULL) and (a.B1SbTime IS NOT NULL) " & _
         "and DATEPART(yyyy,a.fdate) =" & TmpDate.Substring(0, 4) & " " & _
         "and DATEPART(MM,a.fdate)=" & CInt(TmpDate.Substring(4, 2))
        ' Dates from CWorkers.GetTmp假期值班日期 are excluded. That call must return text that fits
        ' inside the SQL IN ( … ) list.
        Dim sql As New SqlDataSource(connstr, s & "and  a.fdate  not in ( " & CWorkers.GetTmp假期值班日期(TmpDate) & ") group by b.code")
        Dim dv As DataView = sql.Select(New DataSourceSelectArguments())
        Return dv.ToTable("test", True, "Code", "worktime")
    End Function
    ''' <summary>
    ''' Fetches the full adjustment table on every call. Example: Smoney 4000 with EditH 150 gives
    ''' 4150, and a code with no adjustment row keeps Smoney unchanged.
    ''' </summary>
    Public Shared Function GetCardes調整後應發(TmpIndex As Integer, TmpTable2 As DataTable, TmpDate As String) As Double
        Dim tmp應發 As Double
        Dim TmpTable應發調整 As DataTable
        Dim TmpValue As Double
        TmpTable應發調整 = PayrollDataAccess.Get應發調整(TmpDate)
        TmpValue = Find應發調整扣款(TmpTable2.Rows(TmpIndex)("CODE"), TmpTable應發調整, "EditH")
        tmp應發 = TmpTable2.Rows(TmpIndex)("Smoney") + TmpValue
        Return tmp應發
    End Function
    ''' <summary>
    ''' The first matching code returns its value rounded to two decimals, a blank value returns 0,
    ''' and no match returns 0.
    ''' </summary>
    Public Shared Function Find應發調整扣款(code As String, Tmptable應發調整 As DataTable, TmpField As String) As Double
        Dim Value As Double = 0
        Dim i As Integer
        For i = 0 To Tmptable應發調整.Rows.Count - 1
            If Tmptable應發調整.Rows(i)("code").ToString.Trim = code.Trim Then
                If Tmptable應發調整.Rows(i)(TmpField).ToString <> "" Then
                    Value = Tmptable應發調整.Rows(i)(TmpField)
                    Return Format(Value, "0.00")
                Else
                    Return 0
                End If
            End If
        Next
        Return Format(Value, "0.00")
    End Function
    ''' <summary>
    ''' Returns the trimmed LongName of the first match, or "" when the department code is unknown.
    ''' </summary>
    Public Shared Function GetDeptLongName(deptcode As String) As String
        Dim sqlc As String
        Dim connstr As String = ConfigurationManager.ConnectionStrings("XyHrConnectionString").ConnectionString.ToString
        sqlc = "select LongName from ZlDept where Code=@deptcode"
        Dim sql As New SqlDataSource(connstr, sqlc)
        AddSelectParameter(sql, "deptcode", deptcode)
        Dim dv As DataView = sql.Select(New DataSourceSelectArguments())
        Dim LongName As String = ""
        If dv.Count > 0 Then
            LongName = Trim(dv(0).Item("Longname")).ToString
        End If
        Return LongName
    End Function
    Public Shared Function TransDate扣款(Tmpdate As Date) As String
        ' The time of day is dropped. Example: Now at 14:35 on the 5th becomes that date followed
        ' by " 00:00:00", so CreateTime carries only the day.
        Return Format(Tmpdate, "yyyy-MM-dd") & " 00:00:00"
    End Function
    ''' <summary>
    ''' An empty string becomes "0" (the integer 0 converted to String). Any other text passes
    ''' through unchanged for CDbl to parse.
    ''' </summary>
    Public Shared Function FindSpaceTo0扣款(Tmpstring As String) As String
        If Tmpstring = "" Then
            Return 0
        Else
            Return Tmpstring
        End If
    End Function
    ''' <summary>
    ''' Tries days 1 to 31. CDate throws for days that do not exist, such as February 30, and the
    ''' empty Catch skips them, so only real dates are tested. This method, CMonthDays扣款 and
    ''' CWorkDays扣款 share this pattern.
    ''' </summary>
    Public Shared Function CSUNDAY扣款(TmpDate As String) As Integer
        Dim s As Integer = 1
        Dim TmpSUNDAY As Integer
        Dim dt2 As Date
        Do Until s > 31
            Try
                dt2 = CDate(TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & CStr(s))
                If dt2.DayOfWeek = DayOfWeek.Sunday Then
                    TmpSUNDAY += 1
                End If
            Catch ex As Exception
            Finally
            End Try
            s += 1
        Loop
        Return TmpSUNDAY
    End Function
    ''' <summary>
    ''' Returns 0 if either argument is 0, which also prevents division by zero. Otherwise the
    ''' quotient is rounded to two decimals through Format and converted back to Double.
    ''' </summary>
    Public Shared Function Carate扣款(Tmp1 As Double, Tmp2 As Double) As Double
        If Tmp1 = 0 Then
            Return 0
        End If
        If Tmp2 = 0 Then
            Return 0
        End If
        Return Format(Tmp1 / Tmp2, "0.00")
    End Function
    ''' <summary>
    ''' The last matching row wins because the loop never exits early. A blank field gives 0, and an
    ''' employee absent from the table also gets 0 days.
    ''' </summary>
    Public Shared Function CAdays扣款(Code As String, TmpTalbe件資和出勤天數 As DataTable, TmpField As String) As Double
        Dim Tmp天數 As Double = 0
        Dim i As Integer
        For i = 0 To TmpTalbe件資和出勤天數.Rows.Count - 1
            If TmpTalbe件資和出勤天數.Rows(i)("CODE").ToString.Trim = Code.Trim Then
                Tmp天數 = IIf(TmpTalbe件資和出勤天數.Rows(i)(TmpField).ToString = "", 0, TmpTalbe件資和出勤天數.Rows(i)(TmpField))
            End If
        Next
        Return Tmp天數
    End Function
    ''' <summary>
    ''' Counts the days CDate accepts. Example: "202402" gives 29 and "202302" gives 28.
    ''' </summary>
    Public Shared Function CMonthDays扣款(TmpDate As String) As Integer
        Dim s As Integer = 1
        Dim TmpMonthDays As Integer
        Dim dt2 As Date
        Do Until s > 31
            Try
                dt2 = CDate(TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & CStr(s))
                TmpMonthDays += 1
            Catch ex As Exception
            Finally
            End Try
            s += 1
        Loop
        Return TmpMonthDays
    End Function
    ''' <summary>
    ''' Counts Monday to Friday only. Holidays are not removed here.
    ''' </summary>
    Public Shared Function CWorkDays扣款(TmpDate As String) As Integer
        Dim s As Integer = 1
        Dim TmpMonthDays As Integer
        Dim dt2 As Date
        Do Until s > 31
            Try
                dt2 = CDate(TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & CStr(s))
                If dt2.DayOfWeek <> DayOfWeek.Sunday And dt2.DayOfWeek <> DayOfWeek.Saturday Then
                    TmpMonthDays += 1
                End If
            Catch ex As Exception
            Finally
            End Try
            s += 1
        Loop
        Return TmpMonthDays
    End Function
    ''' <summary>
    ''' Unlike CAdays扣款, a blank worktime on a matching row returns 0 at once. CInt rounds to the
    ''' nearest even whole number at .5.
    ''' </summary>
    Public Shared Function CGETNWORKTIME扣款(Code As String, TmpTable As DataTable) As Integer
        Dim i As Integer
        Dim TmpTime As Double
        For i = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(i)("CODE").ToString.Trim = Code.Trim Then
                If TmpTable.Rows(i)("worktime").ToString <> "" Then
                    TmpTime = CInt(TmpTable.Rows(i)("worktime"))
                Else
                    Return 0
                End If
            End If
        Next
        Return CInt(TmpTime)
    End Function
    ''' <summary>
    ''' Same lookup as CGETNWORKTIME扣款, with the result capped at WorkDays. Example: worktime 24
    ''' with WorkDays 22 returns 22.
    ''' </summary>
    Public Shared Function CNWORKTIME扣款(Code As String, TmpTable As DataTable, WorkDays As Integer) As Integer
        Dim i As Integer
        Dim TmpTime As Double
        For i = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(i)("CODE").ToString.Trim = Code.Trim Then
                If TmpTable.Rows(i)("worktime").ToString <> "" Then
                    TmpTime = CInt(IIf(TmpTable.Rows(i)("worktime") > WorkDays, WorkDays, TmpTable.Rows(i)("worktime")))
                Else
                    Return 0
                End If
            End If
        Next
        Return CInt(TmpTime)
    End Function
    ''' <summary>
    ''' Subtracts 3500 and applies the banded rate with its quick deduction. Example: 5000 → 1500 ×
    ''' 0.03 = 45. Example: 5600 → 2100 × 0.1 − 105 = 105. The final IIf limits the result to 50, so
    ''' 105 is returned as 50. Amounts of 3500 or less give 0.
    ''' </summary>
    Public Shared Function CTAX扣款(ALLTOTAL As Double) As Double
        Dim Tmp As Double = ALLTOTAL - 3500
        Dim TmpTax As Double
        If Tmp > 0 And Tmp <= 1500 Then
            TmpTax = Tmp * 0.03
        ElseIf Tmp > 1500 And Tmp <= 4500 Then
            TmpTax = Tmp * 0.1 - 105
        ElseIf Tmp > 4500 And Tmp <= 9000 Then
            TmpTax = Tmp * 0.2 - 555
        ElseIf Tmp > 9000 And Tmp <= 35000 Then
            TmpTax = Tmp * 0.25 - 1005
        End If
        Return IIf(TmpTax > 50, 50, TmpTax)
    End Function
    ''' <summary>
    ''' Reads KgSj from the attendance table and money from GetAllAbsenteeismInASO. A code missing
    ''' from either table gives 0 through the zero factor. Example: money 2550 over 25 days =
    ''' 102.00; ÷ 8.5 = 12.00; × KgSj 2 × 3 = 72. Zero Adays gives 0 through Carate扣款.
    ''' </summary>
    Public Shared Function CAbsenteeism扣款(Code As String, TmpTable As DataTable, TmpTable2 As DataTable, Tmp出勤天數 As Double) As Double
        Dim i As Integer
        Dim Value As Double
        Dim TmpkgTime, Tmpmoney As Double
        For i = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(i)("CODE").ToString.Trim = Code.Trim Then
                If TmpTable.Rows(i)("KgSj").ToString <> "" Then
                    TmpkgTime = TmpTable.Rows(i)("KgSj")
                Else
                    Return 0
                End If
            End If
        Next
        For i = 0 To TmpTable2.Rows.Count - 1
            If TmpTable2.Rows(i)("CODE").ToString.Trim = Code.Trim Then
                If TmpTable2.Rows(i)("money").ToString <> "" Then
                    Tmpmoney = TmpTable2.Rows(i)("money")
                Else
                    Return 0
                End If
            End If
        Next
        Value = Carate扣款(Carate扣款(Tmpmoney, Tmp出勤天數), 8.5) * TmpkgTime * 3
        Return Value
    End Function
    ''' <summary>
    ''' ChiDaoCs is the combined late and early-leave count from Get礦工和遲到. The base amount is 50 for
    ''' 計件 employees. For listed cadre job codes it is 50 under 195 days from Hire_Date2 to PayDate,
    ''' and 150 otherwise. All others use Fbonus from the fixed-pay table for that month.
    ''' </summary>
    Public Shared Function CLate扣款(Code As String, TmpTable定薪全勤 As DataTable, TmpTable As DataTable, TmpTable2 As DataTable, Index As Integer, PayDate As Date, TmpDate As String) As Double
        Dim Value, TmpBase, TmpBase2 As Double
        Dim i As Integer
        For i = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(i)("CODE").ToString.Trim = Code.Trim Then
                If TmpTable.Rows(i)("ChiDaoCs").ToString <> "" Then
                    TmpBase2 = TmpTable.Rows(i)("ChiDaoCs")
                Else
                    Return 0
                End If
            End If
        Next
        If TmpTable2.Rows(Index)("PayType").ToString.Trim = "計件" Then
            TmpBase = 50
        Else
            '部門等於幹部工種等於幹部
            If InStr(strSqlEmployee幹部工種名稱, TmpTable2.Rows(Index)("Job_TypeCode").ToString.Trim) > 0 Then
                TmpBase = IIf(DateDiff(DateInterval.Day, CDate(TmpTable2.Rows(Index)("Hire_Date2")), PayDate) < 195, 50, 150)
            Else
                TmpBase = FindCreated定薪獨立新增(Code, TmpTable定薪全勤, "Fbonus", TmpDate)
            End If
        End If
        ' The count picks a share of the base. Example: base 150 with 3 counts gives 90, with 1
        ' count gives 15, and 4 or more counts take the whole 150.
        If TmpBase2 >= 4 Then
            Value = TmpBase
        ElseIf TmpBase2 = 3 Then
            Value = TmpBase * 0.6
        ElseIf TmpBase2 = 2 Then
            Value = TmpBase * 0.3
        ElseIf TmpBase2 = 1 Then
            Value = TmpBase * 0.1
        Else
            Value = 0
        End If
        Return Value
    End Function
    ''' <summary>
    ''' Returns the last matching row's field minus Tmp扣款. A blank field returns 0. A code with no
    ''' row returns 0, not −Tmp扣款, so no negative amount comes from a missing employee.
    ''' </summary>
    Public Shared Function C扣款所需金額扣款(Code As String, TmpTable As DataTable, TmpField As String, Optional Tmp扣款 As Double = 0) As Double
        Dim Value As Double
        Dim i As Integer
        For i = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(i)("CODE").ToString.Trim = Code.Trim Then
                If TmpTable.Rows(i)(TmpField).ToString <> "" Then
                    Value = TmpTable.Rows(i)(TmpField) - Tmp扣款
                Else
                    Return 0
                End If
            End If
        Next
        Return Value
    End Function
    ''' <summary>
    ''' Both code and date must match, and the last match wins. The blank check tests Code rather
    ''' than TmpField, so a DBNull in TmpField is not caught here.
    ''' </summary>
    Public Shared Function FindCreated定薪獨立新增(Code As String, TmpTable定薪 As DataTable, TmpField As String, Tmpdate As String) As Double
        Dim Value As Double = 0
        Dim i As Integer
        For i = 0 To TmpTable定薪.Rows.Count - 1
            If Code.Trim = TmpTable定薪.Rows(i)("Code").ToString.Trim And Tmpdate.Trim = TmpTable定薪.Rows(i)("date").ToString.Trim Then
                If TmpTable定薪.Rows(i)("Code").ToString.Trim <> "" Then
                    Value = TmpTable定薪.Rows(i)(TmpField)
                Else
                    Return 0
                End If
            End If
        Next
        Return Value
    End Function
    ''' <summary>
    ''' Tmp國定假日 is a comma-separated list of day numbers for the month. Each non-blank entry must be
    ''' a valid day, or CDate throws. Example: "1,2,3" in a month whose 3rd is a Sunday counts 2.
    ''' </summary>
    Public Shared Function C抓取國定假日天數扣款(Tmp國定假日 As String, TmpDate As String) As Integer
        Dim TmpCountDay As Integer
        Dim TmpDateString() As String, dt2 As Date
        Dim s As Integer
        TmpDateString = Split(Tmp國定假日, ",")
        For s = 0 To UBound(TmpDateString)
            If TmpDateString(s).Trim <> "" Then
                dt2 = CDate(TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & TmpDateString(s))
                If TmpDateString(s).Trim <> "" And dt2.DayOfWeek <> DayOfWeek.Sunday Then
                    TmpCountDay += 1
                End If
            End If
        Next
        Return TmpCountDay
    End Function
    Public Shared Function GetBaseDataPayCharge(TmpDate As String, Optional TmpStr As String = Nothing) As DataTable
        ' TmpStr is spliced raw into the WHERE clause, so it must be empty, Nothing, or SQL text
        ' starting with " and". Nothing concatenates as an empty string.
        Dim sql As New SqlDataSource(connstr, strSql多項在職人員資料扣款 & TmpStr & " and Q.PyDate <'" & PayrollDataAccess.TransLastDateNO(TmpDate, 1) & "'")
        Dim dv As DataView = sql.Select(New DataSourceSelectArguments())
        Return dv.ToTable("test", True, "Code", "Name", "Dept", "TYPE", "PyDate", "PayType", "Dept2", "TypeCode", "Deptcode")
    End Function
    Public Shared Function GetFcard(Code As String, TmpDate As String) As Double
        ' Sums only FactoryCard rows whose Debit equals 35. GetUcard uses the same query with 30.
        ' No row gives 0.
        Dim sqlc As String = "SELECT  Total = sum(Debit)  from FactoryCard where  date = @TmpDate and code =@Code and Debit =35  group by code"
        Dim sql As New SqlDataSource(connstrASO, sqlc)
        AddSelectParameter(sql, "TmpDate", TmpDate)
        AddSelectParameter(sql, "Code", Code)
        Dim tmp表單 As DataView = sql.Select(New DataSourceSelectArguments())
        If tmp表單.Count > 0 Then
            Return IIf(Trim(tmp表單(0).Item("Total").ToString) = "", 0, Trim(tmp表單(0).Item("Total").ToString))
        Else
            Return 0
        End If
    End Function

    Public Shared Function GetFcolthes(Code As String, TmpDate As String) As Double
        ' Totals all FactoryClothes money for the employee and month. The trimmed text from IIf is
        ' converted to Double on return.
        Dim sqlc As String = "SELECT Total = sum(MONEY)  from FactoryClothes where  date = @TmpDate and code =@Code group by code"
        Dim sql As New SqlDataSource(connstrASO, sqlc)
        AddSelectParameter(sql, "TmpDate", TmpDate)
        AddSelectParameter(sql, "Code", Code)
        Dim tmp表單 As DataView = sql.Select(New DataSourceSelectArguments())
        If tmp表單.Count > 0 Then
            Return IIf(Trim(tmp表單(0).Item("Total").ToString) = "", 0, Trim(tmp表單(0).Item("Total").ToString))
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' TmpTable出勤天數 is the GetAdaysWagePaper table. The value is 30 when worktime reaches 25, when
    ''' Adays ≥ Fulldays, or when Adays minus leave days reaches the "-2" full-day count in a month
    ''' without 春節 holidays. Otherwise the value is Adays. Example: Adays 20 with none met gives 20
    ''' × 2 = 40.
    ''' </summary>
    Public Shared Function CMeals(TmpTable As DataTable, TmpTable出勤天數 As DataTable, TmpTable休假天數 As DataTable, Index As Integer, TmpDate As String) As Double
        Dim Value As Double
        Dim TmpHoliday As Boolean = GetTmp特例月份(TmpDate)
        If CGETNWORKTIME扣款(TmpTable.Rows(Index)("CODE"), TmpTable出勤天數) >= 25 Then
            Value = 30
        ElseIf TmpTable.Rows(Index)("Adays") >= TmpTable.Rows(Index)("Fulldays") Then
            Value = 30
        ElseIf TmpTable.Rows(Index)("Adays") - PayrollDataAccess.Find休假天數(TmpTable.Rows(Index)("Code"), TmpTable休假天數) >= PayrollDataAccess.GetFulldays(TmpTable.Rows(Index)("CODE"), TmpDate & "-2") And PayrollDataAccess.GetFulldays(TmpTable.Rows(Index)("CODE"), TmpDate & "-2") > 0 And Not TmpHoliday Then
            Value = 30
        Else
            Value = TmpTable.Rows(Index)("Adays")
        End If
        Return Value * 2
    End Function
    Public Shared Function GetTmp特例月份(Tmpdate As String) As Boolean
        ' Returns True when any NationalHolidays row in the year and month has ONTE containing 春節.
        ' CMeals uses that to block its third rule for 30.
        Dim sqlcmd = New SqlDataSource(PayrollDataAccess.connstrASO, "select * from NationalHolidays where DATEPART(yyyy,date)=@TmpYear and DATEPART(MM,date)=@TmpMonth and ONTE like '%春節%'")
        sqlcmd.SelectParameters.Add("TmpYear", TypeCode.Int32, Tmpdate.Substring(0, 4))
        sqlcmd.SelectParameters.Add("TmpMonth", TypeCode.Int32, Tmpdate.Substring(4, 2))
        Dim dv2 As DataView = sqlcmd.Select(New DataSourceSelectArguments())
        Dim dt2 As DataTable = dv2.ToTable
        If dt2.Rows.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    Public Shared Function Getcabinet(Code As String, TmpDate As String) As Double
        ' Only the first Hostel row with InPlaces '內宿' is used. GetCouplesRoom differs only by
        ' '夫妻房'.
        Dim sqlc As String = "SELECT MONEY  from Hostel where  date = @TmpDate and code =@Code and InPlaces = '內宿'"
        Dim sql As New SqlDataSource(connstrASO, sqlc)
        AddSelectParameter(sql, "TmpDate", TmpDate)
        AddSelectParameter(sql, "Code", Code)
        Dim tmp表單 As DataView = sql.Select(New DataSourceSelectArguments())
        If tmp表單.Count > 0 Then
            Return IIf(Trim(tmp表單(0).Item("MONEY").ToString) = "", 0, Trim(tmp表單(0).Item("MONEY").ToString))
        Else
            Return 0
        End If
    End Function

    Public Shared Function GetCouplesRoom(Code As String, TmpDate As String) As Double
        Dim sqlc As String = "SELECT MONEY  from Hostel where  date = @TmpDate and code =@Code and InPlaces = '夫妻房'"
        Dim sql As New SqlDataSource(connstrASO, sqlc)
        AddSelectParameter(sql, "TmpDate", TmpDate)
        AddSelectParameter(sql, "Code", Code)
        Dim tmp表單 As DataView = sql.Select(New DataSourceSelectArguments())
        If tmp表單.Count > 0 Then
            Return IIf(Trim(tmp表單(0).Item("MONEY").ToString) = "", 0, Trim(tmp表單(0).Item("MONEY").ToString))
        Else
            Return 0
        End If
    End Function


    Public Shared Function GetFine(Code As String, TmpDate As String) As Double
        ' Fines are summed across all EmpChengFa rows in the calendar month, joined to ZlEmployee
        ' by ID so that the filter can use the employee code.
        Dim sqlc As String = "SELECT cfje=sum(Q.cfje),Code=E.Code FROM EmpChengFa Q LEFT JOIN ZlEmployee E ON Q.EmpID=E.ID where year(Q.FDate) =" & TmpDate.Substring(0, 4) & " and month(Q.FDate)=" & CInt(TmpDate.Substring(4, 2)) & "and E.Code = @Code group by E.Code"
        Dim sql As New SqlDataSource(connstr, sqlc)
        AddSelectParameter(sql, "Code", Code)
        Dim tmp表單 As DataView = sql.Select(New DataSourceSelectArguments())
        If tmp表單.Count > 0 Then
            Return IIf(Trim(tmp表單(0).Item("cfje").ToString) = "", 0, Trim(tmp表單(0).Item("cfje").ToString))
        Else
            Return 0
        End If
    End Function

    Public Shared Function GetUcard(Code As String, TmpDate As String) As Double
        Dim sqlc As String = "SELECT  Total =sum(Debit)  from FactoryCard where  date = @TmpDate and code =@Code and Debit =30  group by code"
        Dim sql As New SqlDataSource(connstrASO, sqlc)
        AddSelectParameter(sql, "TmpDate", TmpDate)
        AddSelectParameter(sql, "Code", Code)
        Dim tmp表單 As DataView = sql.Select(New DataSourceSelectArguments())
        If tmp表單.Count > 0 Then
            Return IIf(Trim(tmp表單(0).Item("Total").ToString) = "", 0, Trim(tmp表單(0).Item("Total").ToString))
        Else
            Return 0
        End If
    End Function
    Public Shared Function BorrowPaid(Code As String, TmpDate As String) As Double
        ' Uses the first BASE_Borrow row for the code and month, and a blank Money or no row gives
        ' 0.
        Dim sqlc As String = "SELECT Money from BASE_Borrow where  date = @TmpDate and code =@Code"
        Dim sql As New SqlDataSource(connstrASO, sqlc)
        AddSelectParameter(sql, "TmpDate", TmpDate)
        AddSelectParameter(sql, "Code", Code)
        Dim tmp表單 As DataView = sql.Select(New DataSourceSelectArguments())
        If tmp表單.Count > 0 Then
            Return IIf(Trim(tmp表單(0).Item("Money").ToString) = "", 0, Trim(tmp表單(0).Item("Money").ToString))
        Else
            Return 0
        End If
    End Function
    Public Shared Function Get礦工和遲到(Tmpdate As String) As DataTable
        ' Groups per employee for the month. ChiDaoCs here is ChiDaoCs plus ZaoTuiCs and KgSj is
        ' summed, with nulls counted as 0. CLate扣款 and CAbsenteeism扣款 read these two columns.
        Dim sqlcmd = New SqlDataSource(connstr, "SELECT e.code,e.Name,ChiDaoCs =(SUM(IsNull(ChiDaoCs,0))+ SUM(IsNull(ZaoTuiCs,0))), KgSj =SUM(IsNull(KgSj,0)) " & "FROM Kq_ResultD Q INNER JOIN ZlEmployee E ON Q.EmpID = E.ID LEFT JOIN Kq_Bzdy B ON Q.BzdyID=B.ID LEFT JOIN ZlDept D ON E.Dept = D.Code " & "WHERE  year(Q.fdate) =" & Tmpdate.Substring(0, 4) & " and month(Q.fdate)=" & CInt(Tmpdate.Substring(4, 2)) & " GROUP BY e.code,e.Name  ")
        Dim dv2 As DataView = sqlcmd.Select(New DataSourceSelectArguments())
        Return dv2.ToTable("test", True, "CODE", "NAME", "ChiDaoCs", "KgSj")
    End Function

    ''' <summary>
    ''' Matches on both code and date, so the last matching SpecialCharge row supplies WTotal. No
    ''' match adds 0 to the stored total.
    ''' </summary>
    Public Shared Function GetSpecialWTotal(Code As String, TmpTable特殊扣款 As DataTable, TmpDate As String) As Double
        Dim i As Integer
        Dim Value As Double = 0
        For i = 0 To TmpTable特殊扣款.Rows.Count - 1
            If Code.Trim = TmpTable特殊扣款.Rows(i)("Code").ToString.Trim And TmpDate.Trim = TmpTable特殊扣款.Rows(i)("Date").ToString.Trim Then
                Value = TmpTable特殊扣款.Rows(i)("WTotal")
            End If
        Next
        Return Value
    End Function
    Public Shared Function GetSpecialCharge名單(TmpDate As String) As DataTable
        ' Selects SocialSecurity rows for codes missing from all three salary tables that month.
        ' It adds rows for cadres whose Arate is 0 in CadresValuebonus or MonthlySalaryOfCadres.
        ' UNION removes duplicates between the two parts.
        Dim sqlc As String = "select name,code,Charge,Date from SocialSecurity where code not in(select code from PieceRateWorkers where date=@TmpDate and version=3 " & _
                       "union select code from MonthlySalaryOfCadres where date=@TmpDate union select code from CadresValuebonus where date=@TmpDate) and date=@TmpDate " & _
                       "union select name,code,Charge,Date from SocialSecurity where date = @TmpDate and code in (select code from CadresValuebonus where date=@TmpDate and Arate = 0 " & _
                       "union select code from MonthlySalaryOfCadres where date=@TmpDate and Arate = 0  )"
        Dim sql As New SqlDataSource(connstrASO, sqlc)
        AddSelectParameter(sql, "TmpDate", TmpDate)
        Dim dv As DataView = sql.Select(New DataSourceSelectArguments())
        Return dv.ToTable("test", True, "name", "code", "Charge", "Date")
    End Function
    Public Shared Function Get特殊扣款(TmpDate As String) As DataTable
        Dim sqlc As String = "select name,code,WTotal,Date from SpecialCharge where  date=@TmpDate"
        Dim sql As New SqlDataSource(connstrASO, sqlc)
        AddSelectParameter(sql, "TmpDate", TmpDate)
        Dim dv As DataView = sql.Select(New DataSourceSelectArguments())
        Return dv.ToTable("test", True, "name", "code", "WTotal", "Date")
    End Function
    Public Shared Sub InsertSpecialCharge特殊扣款(TmpTable特殊扣款名單 As DataTable, TmpDate As String)
        Dim i As Integer = 0
        Dim sql As String
        Dim TmpInt As Integer = 0

        TmpInt = TmpTable特殊扣款名單.Rows.Count
        ' An empty list returns before the delete, so existing SpecialCharge rows for that month
        ' are kept.
        If TmpInt = 0 Then
            Exit Sub
        End If
        sql = "delete SpecialCharge where date='" & PayrollDataAccess.TransLastDate(TmpDate, 1) & "'"
        PayrollDataAccess.SETValuesDelete(sql)
        For i = 0 To TmpTable特殊扣款名單.Rows.Count - 1
            ' Every special row gets Ginsurance 2 and WTotal = Charge + 2. Example: Charge 300 is
            ' stored with WTotal 302. Rows are dated with TransLastDate(TmpDate, 1), the same
            ' value used by the delete above.
            sql = "insert into SpecialCharge(name,code,SocialSecurity,Ginsurance,WTotal,Date)values(@name,@code,@Charge,2,@WTotal,@Date)"
            If TmpTable特殊扣款名單.Rows(i)("CODE").ToString <> "" Then
                PayrollDataAccess.ExecuteCommand(sql, New SqlParameter("@name", TmpTable特殊扣款名單.Rows(i)("name").ToString), New SqlParameter("@code", TmpTable特殊扣款名單.Rows(i)("code").ToString), _
                    New SqlParameter("@Charge", TmpTable特殊扣款名單.Rows(i)("Charge")), New SqlParameter("@WTotal", TmpTable特殊扣款名單.Rows(i)("Charge") + 2), New SqlParameter("@Date", PayrollDataAccess.TransLastDate(TmpDate, 1)))
            End If
        Next
    End Sub

    Public Shared Function GetCadresMoney調整後(TmpDate As String) As DataTable
        Dim s As String
        ' The inner join returns only cadres with a ManualModifyPrice row. Csmoney is Smoney plus
        ' EditH, with a null EditH treated as 0.
        s = "select m.code,m.name,c.Smoney,m.EditH,Csmoney=isnull(m.EditH,0)+c.Smoney," & _
            "m.DATE from ManualModifyPrice as m inner join CadresValuebonus as c on m.code=c.code and m.date=c.date where " & _
            "m.date=@TmpDate"
        Dim sql As New SqlDataSource(connstrASO, s)
        AddSelectParameter(sql, "TmpDate", TmpDate)
        Dim dv As DataView = sql.Select(New DataSourceSelectArguments())
        Return dv.ToTable("test", True, "code", "name", "Smoney", "EditH", "Csmoney", "DATE")
    End Function
    Public Shared Sub UpdateTaxForCardes稅金(TmpTable幹部調整後 As DataTable, TmpDate As String)
        Dim i As Integer
        Dim sql As String
        For i = 0 To TmpTable幹部調整後.Rows.Count - 1
            ' Tax is recomputed on Csmoney with no NAttendance subtracted, unlike the tax base in
            ' TransTable扣款. WTotal is rebuilt in SQL from the stored columns plus the new tax and
            ' the SpecialCharge WTotal. The numbers are concatenated into the SQL text.
            sql = "UPDATE PayCharge set Tax = " & CTAX扣款(TmpTable幹部調整後.Rows(i)("Csmoney")) & _
            ",WTotal = Fcard + Fcolthes + Meals + cabinet + CouplesRoom + Absenteeism + Late + NAttendance + Fine + SocialSecurity + Ginsurance + Ucard +" & _
            CTAX扣款(TmpTable幹部調整後.Rows(i)("Csmoney")) & "+ Borrowing+ Other+" & GetSpecialWTotal(TmpTable幹部調整後.Rows(i)("CODE"), Get特殊扣款(TmpDate), TmpDate) & ""
            ' The update targets the PayCharge row with the same code and the DATE taken from the
            ' adjustment row. A row with a blank code is skipped below.
            sql = sql & "where code='" & TmpTable幹部調整後.Rows(i)("code").ToString.Trim & "' and DATE='" & TmpTable幹部調整後.Rows(i)("DATE").ToString.Trim & "'"
            If TmpTable幹部調整後.Rows(i)("code").ToString.Trim <> "" Then
                PayrollDataAccess.SETValuesUpdate(sql)
            End If
        Next
    End Sub

End Class
