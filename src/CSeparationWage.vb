Imports System.Data
Imports System.Data.SqlClient
Imports System.Web.UI.WebControls
Imports System.Web
Imports CrystalDecisions.CrystalReports.Engine

Public Class CSeparationWage

    Private customerReport As New CrystalDecisions.CrystalReports.Engine.ReportDocument()
    ''' <summary>
    ''' Read once when the class is first touched; if the named connectionStrings entry is missing,
    ''' ConnectionStrings returns Nothing, the shared initializer throws and every member of the
    ''' class then fails. This connection serves ZlEmployee, ZlDept, the Kq_ attendance tables and
    ''' the GzJ_ piece-work lines.
    ''' </summary>
    Public Shared connstr As String = System.Configuration.ConfigurationManager.ConnectionStrings("XyHrConnectionString").ConnectionString

    Public Shared connstrASO As String = System.Configuration.ConfigurationManager.ConnectionStrings("ASOConnectionString2").ConnectionString

    ''' <summary>
    ''' Each department list is kept as parenthesised, quoted text. CInspectionRate月薪 and
    ''' CForceBonus月薪 test membership with InStr on the code wrapped in single quotes, so '7'
    ''' matches only its own entry and never the '7001' entry.
    ''' </summary>
    Public Shared TmpStr品管部門 As String = "('7','7001','7002')"
    Public Shared TmpStr樣品部門 As String = "('5300')"
    Public Shared TmpStr保安部門 As String = "('2600')"
    Public Shared TmpStr廚房部門 As String = "('2301')"
    Public Shared TmpStr環保部門 As String = "('2700')"
    Public Shared TmpStr裁品部門 As String = "('6005')"
    Public Shared TmpStr機修部門 As String = "('6004')"

    ''' <summary>
    ''' Job codes treated as cadre posts. The text is concatenated into SQL as an IN list (the 月薪
    ''' queries exclude these codes, the 幹部扣款 query keeps only them) and is also searched with plain
    ''' InStr in CLate扣款, where an unquoted code matches any substring of this text.
    ''' </summary>
    Public Shared strSqlEmployee幹部工種名稱 As String = "('6207','6201','620016','6301','6302','6303','6304','62004','6205','6206','6204','620017','6203','6305','6306','62007','62008','62009','62010','62013','62012','620014','620015','62014','118','620019','620018')"

    ''' <summary>
    ''' All roster queries share one column set, and PayType is derived from jxfs (01 gives 計件,
    ''' anything else gives 月薪). The 在職 variants add State &lt; 9, while the 離職 variants leave state
    ''' unfiltered. Every variant drops the 台幹 department and rows whose job type has no name.
    ''' Callers append further WHERE text, so each string must end inside its WHERE clause.
    ''' </summary>
    Public Shared strSql多項在職人員資料月薪 As String = "SELECT Q.Code,Q.Name,Dept=ZlDept.LongName,TYPE=E_ZhiWu.Name,Q.PyDate,PayType =(CASE jxfs WHEN 01 THEN '計件' ELSE '月薪'END) ,Dept2=ZlDept.Name,TYPECODE=E_ZhiWu.CODE,Job_TypeCode=E_ZhiWu.CODE,Deptcode=ZlDept.code FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu = E_ZhiWu.Code WHERE State < 9 and E_ZhiWu.Name is not null and ZlDept.LongName <> '台幹' and E_ZhiWu.Code not in " + strSqlEmployee幹部工種名稱
    Public Shared strSql多項在職人員資料幹部扣款 As String = "SELECT Q.Code,Q.Name,Dept=ZlDept.LongName,TYPE=E_ZhiWu.Name,Q.PyDate,PayType =(CASE jxfs WHEN 01 THEN '計件' ELSE '月薪'END) ,Dept2=ZlDept.Name,TYPECODE=E_ZhiWu.CODE,Deptcode=ZlDept.code FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu = E_ZhiWu.Code WHERE State < 9 and E_ZhiWu.Name is not null and ZlDept.LongName <> '台幹' and q.jxfs =02 and E_ZhiWu.Code in" + strSqlEmployee幹部工種名稱
    ''' <summary>
    ''' Piece-rate roster: jxfs = 01 only. GetBaseData appends the caller filter and a PyDate bound
    ''' to it.
    ''' </summary>
    Public Shared strSql多項離職人員資料件資 As String = "SELECT Q.Code,Q.Name,Dept=ZlDept.LongName,TYPE=E_ZhiWu.Name,Q.PyDate,PayType =(CASE jxfs WHEN 01 THEN '計件' ELSE '月薪'END) ,Dept2=ZlDept.Name,TYPECODE=E_ZhiWu.CODE,Job_TypeCode=E_ZhiWu.CODE,Deptcode=ZlDept.code FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu = E_ZhiWu.Code WHERE E_ZhiWu.Name is not null and ZlDept.LongName <> '台幹' and q.jxfs = 01"
    ''' <summary>
    ''' Monthly roster with the cadre job codes excluded; GetBaseDataMonth also removes anyone who
    ''' has piece lines in the month.
    ''' </summary>
    Public Shared strSql多項離職人員資料月薪 As String = "SELECT Q.Code,Q.Name,Dept=ZlDept.LongName,TYPE=E_ZhiWu.Name,Q.PyDate,PayType =(CASE jxfs WHEN 01 THEN '計件' ELSE '月薪'END) ,Dept2=ZlDept.Name,TYPECODE=E_ZhiWu.CODE,Job_TypeCode=E_ZhiWu.CODE,Deptcode=ZlDept.code FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu = E_ZhiWu.Code WHERE E_ZhiWu.Name is not null and ZlDept.LongName <> '台幹' and E_ZhiWu.Code not in " + strSqlEmployee幹部工種名稱
    ''' <summary>
    ''' Cadre roster with no job-code restriction of its own; the fragment passed to
    ''' GetBaseDataValuebonus decides who is included.
    ''' </summary>
    Public Shared strSql多項離職人員資料幹部 As String = "SELECT Q.Code,Q.Name,Dept=ZlDept.LongName,TYPE=E_ZhiWu.Name,Q.PyDate,PayType =(CASE jxfs WHEN 01 THEN '計件' ELSE '月薪'END) ,Dept2=ZlDept.Name,TYPECODE=E_ZhiWu.CODE,Job_TypeCode=E_ZhiWu.CODE,Deptcode=ZlDept.code FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu = E_ZhiWu.Code WHERE E_ZhiWu.Name is not null and ZlDept.LongName <> '台幹' "
    ''' <summary>
    ''' Every department with its long name as name1 and its short name as name2. The group
    ''' aggregators match PieceRateWorkers.dept against name2 to recover the department code.
    ''' </summary>
    Public Shared strSqlEmployee所有部門 As String = "select code,name1=longname,name2=name from zldept"
    ''' <summary>
    ''' In-service employees with their department and job codes; Get部門小單和時工 uses it to map an
    ''' employee code to a department.
    ''' </summary>
    Public Shared strSqlEmployee所有在職人員和部門 As String = "select code,dept,ZhiWu from ZlEmployee WHERE State<9"


#Region "離職人員(計件)"

    ''' <summary>
    ''' Builds one PieceRateWorkersDataTable row per roster row in TmpTableX (the GetBaseData
    ''' shape). Month-wide tables are loaded once before the loop, and every per-row helper only
    ''' scans them. The order of assignments matters: Adays and Fulldays give Arate; piece pay,
    ''' uplift, subsidy and PTIME give AOvalue; AOvalue and ASvalue give RateReached; these in turn
    ''' feed complement, HighestOvertime and Smoney. When TmpMonth全勤天數 or TmpMonth出勤天數 is above
    ''' zero, it overrides the looked-up value for every row. Tmp是否為當月 only changes the daily
    ''' divisor inside CSmoney計薪.
    ''' </summary>
    Public Shared Function TransTable離職計薪(ByVal TmpTableX As DataTable, ByVal Tmp是否為當月 As Boolean, ByVal YearMonth As String, Optional ByVal TmpMonth全勤天數 As String = "0", Optional ByVal TmpMonth出勤天數 As String = "0") As DataTable
        Dim Index, TmpSUNDAY As Integer
        Dim Table當月 As New DataSet1.PieceRateWorkersDataTable
        ' Number of Sundays in the month. It is subtracted together with the non-Sunday holidays
        ' to get the scheduled days (sdays).
        TmpSUNDAY = CSUNDAY(YearMonth)
        Dim Tmp國定假日 As String
        Tmp國定假日 = PayrollDataAccess.Get國定假日(YearMonth)
        ' Per-employee attendance fraction (worktime) and month piece pay (cost2). CAdays reads it
        ' twice, once for Adays and once for TCinvestment.
        Dim datatable上月出勤天數 As DataTable = GetTCinvestmentAndAdays(YearMonth)
        Dim datatable小單補貼 As DataTable = GetALL小單補貼規格(YearMonth)
        Dim datatable工序件資 As DataTable = GetALL工序件資(YearMonth)
        Dim datatable期望值 As DataTable = Get工種期望值(YearMonth)
        Dim datatable工序高做低補貼 As DataTable = Get工序高做低補貼(YearMonth)
        ' Process amounts for each order, product and process, scaled by 1 + SupportRate wherever
        ' a support row matches. CTCinvestmentSupport計薪 later subtracts the unscaled TCinvestment,
        ' which leaves only the uplift.
        Dim datatable工序高做低補貼計薪 As DataTable = TransTCinvestmentSupport計薪(datatable工序件資, datatable工序高做低補貼, YearMonth)
        ' Small-order money per roster employee, computed from the already-uplifted amounts times
        ' the matching Percent. It has one row per TmpTableX row.
        Dim datatable小單補貼計薪 As DataTable = TransSmallOrder計薪(datatable小單補貼, datatable工序高做低補貼計薪, TmpTableX, YearMonth)

        For Index = 0 To TmpTableX.Rows.Count - 1
            ' Rows are appended and then addressed by Index. This works because Table當月 starts
            ' empty and gains exactly one row per pass.
            Table當月.Rows.Add(Table當月.NewRow())
            Table當月.Rows(Index).Item("Version") = 1
            Table當月.Rows(Index).Item("DeptCode") = PayrollDataAccess.Get當月部門Code(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("DeptCode"), YearMonth)
            Table當月.Rows(Index).Item("DEPT") = PayrollDataAccess.Get當月部門Data(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("Dept2"), YearMonth)
            Table當月.Rows(Index).Item("NAME") = TmpTableX.Rows(Index).Item("NAME")
            Table當月.Rows(Index).Item("CODE") = TmpTableX.Rows(Index).Item("CODE")
            Table當月.Rows(Index).Item("Job_TypeCode") = PayrollDataAccess.GetJobTypeCode(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("TypeCode"), YearMonth) '利用CODE抓取工作類別
            Table當月.Rows(Index).Item("JOB_TYPE") = PayrollDataAccess.GetJobTypeData(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("type"), YearMonth) '利用CODE抓取工作類別
            Table當月.Rows(Index).Item("Hire_Date1") = TmpTableX.Rows(Index).Item("PyDate")
            Table當月.Rows(Index).Item("Hire_Date2") = PayrollDataAccess.GetHire_Date2Data(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("PyDate"), YearMonth) '利用CODE抓取到職日期
            Table當月.Rows(Index).Item("PayDate") = PayrollDataAccess.GetPayDate(YearMonth) '薪資結算日
            Table當月.Rows(Index).Item("PayType") = TmpTableX.Rows(Index).Item("PayType") '薪資種類
            ' Uses the override when it is above zero, otherwise the employee's FullWorkDay row,
            ' otherwise 0. A 0 here makes Arate 0 through Carate計薪.
            Table當月.Rows(Index).Item("Fulldays") = GetFulldays(TmpTableX.Rows(Index).Item("CODE"), TmpMonth全勤天數, YearMonth)  '全勤天數
            Table當月.Rows(Index).Item("Adays") = CAdays(TmpTableX.Rows(Index).Item("CODE"), datatable上月出勤天數, "worktime", TmpMonth出勤天數)
            ' Scheduled days = day-of-month of the pay date, minus holidays that are not Sundays,
            ' minus Sundays. For example, a pay date on day 30 with one weekday holiday and four
            ' Sundays gives 30 - 1 - 4 = 25.
            Table當月.Rows(Index).Item("sdays") = Microsoft.VisualBasic.Day(Table當月.Rows(Index).Item("PayDate")) - C抓取國定假日天數(Tmp國定假日, YearMonth) - TmpSUNDAY
            ' Attendance rate Adays / Fulldays to four decimals, or 0 when either side is 0. For
            ' example, 23 / 26 gives 0.8846.
            Table當月.Rows(Index).Item("Arate") = Carate計薪(Table當月.Rows(Index).Item("Adays"), Table當月.Rows(Index).Item("Fulldays"))
            ' Flat 50 full-attendance bonus once Arate reaches 1.
            Table當月.Rows(Index).Item("Fbonus") = IIf(Table當月.Rows(Index).Item("Arate") >= 1, 50, 0)
            ' Same lookup as Adays but reading cost2, the month's piece pay. The "0" override
            ' argument makes it always take the table value.
            Table當月.Rows(Index).Item("TCinvestment") = CAdays(TmpTableX.Rows(Index).Item("CODE"), datatable上月出勤天數, "cost2", "0")
            ' Uplift only: the scaled process totals for this code minus TCinvestment, floored at
            ' 0 and rounded to four decimals. A base of 1000 with a SupportRate of 0.1 gives 1100
            ' - 1000 = 100.
            Table當月.Rows(Index).Item("TCinvestmentSupport") = C小數點四位計薪(CTCinvestmentSupport計薪(TmpTableX.Rows(Index).Item("CODE"), datatable工序高做低補貼計薪, Table當月.Rows(Index).Item("TCinvestment")))
            ' Small-order subsidy. It is non-zero only when the month department code is found in
            ' PayrollDataAccess.TmpStr針車部門 followed by 6060.
            Table當月.Rows(Index).Item("SSubsidies") = CSSubsidies計薪(TmpTableX.Rows(Index).Item("CODE"), datatable小單補貼計薪, Table當月.Rows(Index).Item("Deptcode"), YearMonth)
            Table當月.Rows(Index).Item("PTIME") = GetPTime(TmpTableX.Rows(Index).Item("CODE"), YearMonth)
            ' Achieved output value = piece pay + support uplift + small-order subsidy + PTIME
            ' pay.
            Table當月.Rows(Index).Item("AOvalue") = Table當月.Rows(Index).Item("TCinvestment") + Table當月.Rows(Index).Item("TCinvestmentSupport") + Table當月.Rows(Index).Item("SSubsidies") + Table當月.Rows(Index).Item("PTIME")
            ' Expected value for the job type from Expectations. It is 0 when the type has no row,
            ' and that then makes RateReached 0.
            Table當月.Rows(Index).Item("ASvalue") = CASvalue計薪(Table當月.Rows(Index).Item("Job_TypeCode"), datatable期望值)
            ' Expected value prorated on 26 days and capped at the full value. ASvalue 2600 with
            ' Adays 13 gives 2600 * 13 / 26 = 1300, while Adays 30 gives 3000, which is capped to
            ' 2600.
            Table當月.Rows(Index).Item("ARvalue") = Math.Min(Carate計薪(Table當月.Rows(Index).Item("ASvalue") * Table當月.Rows(Index).Item("Adays"), 26), Table當月.Rows(Index).Item("ASvalue"))
            ' Achievement ratio AOvalue / ASvalue; for example, 2340 / 2600 = 0.9.
            Table當月.Rows(Index).Item("RateReached") = Carate計薪(Table當月.Rows(Index).Item("AOvalue"), Table當月.Rows(Index).Item("ASvalue"))
            ' complement receives the shortfall ASvalue * Arate - AOvalue and the number of days
            ' from hire to pay date. Ccomplement計薪 pays that shortfall only inside its day, rate
            ' and department window.
            Table當月.Rows(Index).Item("complement") = Ccomplement計薪(Table當月.Rows(Index).Item("Deptcode"), Table當月.Rows(Index).Item("JOB_TYPE"), Table當月.Rows(Index).Item("RateReached"), (Table當月.Rows(Index).Item("ASvalue") * Table當月.Rows(Index).Item("Arate")) - Table當月.Rows(Index).Item("AOvalue"), DateDiff(DateInterval.Day, Table當月.Rows(Index).Item("Hire_Date1"), Table當月.Rows(Index).Item("PayDate")), Table當月.Rows(Index).Item("ASvalue"), Table當月.Rows(Index).Item("Arate"), Table當月.Rows(Index).Item("AOvalue"))
            ' Days worked beyond the schedule (Adays - sdays) raise the overtime cap in
            ' CHighestOvertime計薪.
            Table當月.Rows(Index).Item("HighestOvertime") = CHighestOvertime計薪((Table當月.Rows(Index).Item("Adays") - Table當月.Rows(Index).Item("sdays")), Table當月.Rows(Index).Item("RateReached"), Table當月.Rows(Index).Item("Arate"))
            ' Gross pay is the larger of earned pay (Fbonus + AOvalue + complement +
            ' HighestOvertime) and a day-rate floor. CSmoney計薪 computes the floor by reading
            ' Job_TypeCode, Arate, Fulldays and Adays from the row already filled at Index.
            Table當月.Rows(Index).Item("Smoney") = CSmoney計薪(Index, Table當月, Table當月.Rows(Index).Item("Fbonus") + Table當月.Rows(Index).Item("AOvalue") + Table當月.Rows(Index).Item("complement") + Table當月.Rows(Index).Item("HighestOvertime"), DateDiff(DateInterval.Day, Table當月.Rows(Index).Item("Hire_Date1"), Table當月.Rows(Index).Item("PayDate")), Tmp是否為當月, YearMonth)
            Table當月.Rows(Index).Item("LastPpay") = PayrollDataAccess.Get上月應發金額(TmpTableX.Rows(Index).Item("CODE"), YearMonth)
            ' Surplus over the prorated expectation. Format returns text, which the typed column
            ' converts back to a number.
            Table當月.Rows(Index).Item("SEMoney") = Format(Table當月.Rows(Index).Item("Smoney") - Table當月.Rows(Index).Item("ARvalue"), "0.00")
            Table當月.Rows(Index).Item("SERate") = Carate計薪(Table當月.Rows(Index).Item("Smoney"), Table當月.Rows(Index).Item("ARvalue"))
            ' Everything paid on top of plain piece pay. OTCRate on the next line expresses this
            ' extra relative to TCinvestment.
            Table當月.Rows(Index).Item("Overhead") = Format(Table當月.Rows(Index).Item("Fbonus") + Table當月.Rows(Index).Item("TCinvestmentSupport") + Table當月.Rows(Index).Item("SSubsidies") + Table當月.Rows(Index).Item("PTIME") + Table當月.Rows(Index).Item("complement") + Table當月.Rows(Index).Item("HighestOvertime"), "0.00")
            Table當月.Rows(Index).Item("OTCRate") = Carate計薪(Table當月.Rows(Index).Item("Overhead"), Table當月.Rows(Index).Item("TCinvestment"))
            Table當月.Rows(Index).Item("Date") = YearMonth
            Table當月.Rows(Index).Item("type") = PayrollDataAccess.GetJobTypeData(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("type"), YearMonth) '抓工作類別的文字
            Table當月.Rows(Index).Item("PyDate") = TmpTableX.Rows(Index).Item("PyDate")
            Table當月.Rows(Index).Item("TypeCode") = PayrollDataAccess.GetJobTypeCode(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("TypeCode"), YearMonth) 'GetJobTypeCode
        Next
        Return Table當月
    End Function

    ''' <summary>
    ''' Loads the piece-rate roster as strSql多項離職人員資料件資, then TmpCode appended verbatim as extra
    ''' SQL, then a PyDate upper bound from PayrollDataAccess.TransLastDateNO(TmpDate, 1) bound as a
    ''' parameter. TmpCode must therefore begin with its own AND; Nothing appends an empty string.
    ''' </summary>
    Public Shared Function GetBaseData(ByVal TmpDate As String, Optional ByVal TmpCode As String = Nothing) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstr, strSql多項離職人員資料件資 & TmpCode & " and Q.PyDate <@PyDate")
        SqlDataSource1.SelectParameters.Add("PyDate", CStr(PayrollDataAccess.TransLastDateNO(TmpDate, 1)))
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        ' ToTable with distinct set to True collapses identical rows that the LEFT JOINs can
        ' repeat. It also fixes the column set that TransTable離職計薪 reads by name.
        Return DvPad.ToTable("test", True, "Code", "Name", "Dept", "TYPE", "PyDate", "PayType", "Dept2", "TYPECODE", "Job_TypeCode", "Deptcode")
    End Function

    ''' <summary>
    ''' Piece amount (sum of amount * price) per employee, order (ddno), product (cpcode) and
    ''' process (gxcode) for the month. The WHERE condition on g.fdate drops employees with no piece
    ''' lines, despite the LEFT JOIN.
    ''' </summary>
    Public Shared Function GetALL工序件資(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource2 As System.Web.UI.WebControls.SqlDataSource
        ' Year and month are cut from TmpDate as its first four and next two characters and
        ' converted with CInt, so a shorter or non-numeric TmpDate throws here.
        Dim SqlString As String = "select z.code,z.name,z.dept,deptname=d.name,g.ddno,g.cpcode,g.gxcode,Amoney= sum(g.amount*g.price) " & _
                                  "from ZlEmployee as z left join GzJ_JjMx as g on z.id = g.empid " & _
                                  "left join ZlDept as d on d.code = z.dept where year(g.fdate) =" & CInt(TmpDate.Substring(0, 4)) & " and month(g.fdate)=" & CInt(TmpDate.Substring(4, 2))
        SqlDataSource2 = New System.Web.UI.WebControls.SqlDataSource(connstr, SqlString & "  group by z.code,z.name,z.dept,d.name,g.ddno,g.cpcode,g.gxcode")
        Dim DvPad As DataView = SqlDataSource2.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "CODE", "NAME", "dept", "deptname", "ddno", "cpcode", "gxcode", "Amoney")
    End Function

    ''' <summary>
    ''' Small-order percentages keyed by order (PI) and product (V_NO) for the month.
    ''' CSmallOrderMoney抓取金額並統計計薪 reads these three columns by position, so their order here
    ''' matters.
    ''' </summary>
    Public Shared Function GetALL小單補貼規格(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstrASO, "SELECT PI,V_NO,[Percent] FROM SmallOrderSpec where date =@TmpDate")
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "PI", "V_NO", "Percent")
    End Function
    ''' <summary>
    ''' Support rates per employee, order, product and process for the month. A match multiplies
    ''' that process amount by 1 + SupportRate.
    ''' </summary>
    Public Shared Function Get工序高做低補貼(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstrASO, "SELECT code,PI,V_NO,Process,SupportRate FROM TCinvestmentSupport where date =@TmpDate")
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "code", "PI", "V_NO", "Process", "SupportRate")
    End Function

    ''' <summary>
    ''' Expected output value per job-type code for the month, scanned by CASvalue計薪.
    ''' </summary>
    Public Shared Function Get工種期望值(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstrASO, "SELECT CODE,name,money FROM Expectations where date =@TmpDate")
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "CODE", "name", "money")
    End Function

    ''' <summary>
    ''' Copies each process line that has a non-empty Amoney and replaces Amoney with the amount
    ''' scaled by its matching support rate, or leaves it unchanged when none matches. gxcode takes
    ''' part in the match but is not carried into the result, so each process stays a separate row.
    ''' </summary>
    Public Shared Function TransTCinvestmentSupport計薪(ByVal Tmptable工序件資 As DataTable, ByVal Tmptable工序高做低補貼 As DataTable, ByVal TmpDate As String) As DataTable
        Dim Index As Integer
        Dim table As New DataTable
        table.Columns.Add(New Data.DataColumn("code", GetType(System.String)))
        table.Columns.Add(New Data.DataColumn("NAME", GetType(System.String)))
        table.Columns.Add(New Data.DataColumn("dept", GetType(System.String)))
        table.Columns.Add(New Data.DataColumn("deptname", GetType(System.String)))
        table.Columns.Add(New Data.DataColumn("ddno", GetType(System.String)))
        table.Columns.Add(New Data.DataColumn("cpcode", GetType(System.String)))
        table.Columns.Add(New Data.DataColumn("Amoney", GetType(System.Decimal)))

        For Index = 0 To Tmptable工序件資.Rows.Count - 1
            ' Lines whose SQL sum is null are skipped rather than written as 0.
            If Tmptable工序件資.Rows(Index).Item("Amoney").ToString <> "" Then
                table.Rows.Add(table.NewRow())
                table.Rows(table.Rows.Count - 1).Item("code") = Tmptable工序件資.Rows(Index).Item("code")
                table.Rows(table.Rows.Count - 1).Item("NAME") = Tmptable工序件資.Rows(Index).Item("NAME")
                table.Rows(table.Rows.Count - 1).Item("dept") = Tmptable工序件資.Rows(Index).Item("dept")
                table.Rows(table.Rows.Count - 1).Item("deptname") = Tmptable工序件資.Rows(Index).Item("deptname")
                table.Rows(table.Rows.Count - 1).Item("ddno") = Tmptable工序件資.Rows(Index).Item("ddno")
                table.Rows(table.Rows.Count - 1).Item("cpcode") = Tmptable工序件資.Rows(Index).Item("cpcode")
                table.Rows(table.Rows.Count - 1).Item("Amoney") = CTCinvestmentSupport比對兩個TABLE來源計薪(Tmptable工序件資.Rows(Index).Item("code"), Tmptable工序件資.Rows(Index).Item("ddno"), Tmptable工序件資.Rows(Index).Item("cpcode"), Tmptable工序件資.Rows(Index).Item("gxcode"), Tmptable工序高做低補貼, Tmptable工序件資.Rows(Index).Item("Amoney"), TmpDate)
            End If
        Next
        Return table
    End Function

    ''' <summary>
    ''' Returns Tmp工序件資 multiplied by the factor from the lookup, which is either 1 or 1 +
    ''' SupportRate.
    ''' </summary>
    Public Shared Function CTCinvestmentSupport比對兩個TABLE來源計薪(ByVal code As String, ByVal ddno As String, ByVal cpcode As String, ByVal gxcode As String, ByVal Tmptable工序高做低補貼 As DataTable, ByVal Tmp工序件資 As Double, ByVal TmpDate As String) As Double
        Dim 工序高做低補貼 As Double = Tmp工序件資
        工序高做低補貼 = Tmp工序件資 * CTCinvestmentSupport抓取金額並統計計薪(code, ddno, cpcode, gxcode, Tmptable工序高做低補貼, TmpDate)
        Return 工序高做低補貼
    End Function

    ''' <summary>
    ''' Linear scan in which the first row matching employee code, order, product and process
    ''' returns 1 + SupportRate; otherwise the neutral factor 1 is returned. The order comparison
    ''' ignores case but not surrounding spaces, while the other three keys are trimmed.
    ''' </summary>
    Public Shared Function CTCinvestmentSupport抓取金額並統計計薪(ByVal Tmpcode As String, ByVal Tmpddno As String, ByVal Tmpcpcode As String, ByVal Tmpgxcode As String, ByVal Tmptable工序高做低補貼 As DataTable, ByVal TmpDate As String) As Double
        Dim Index As Integer
        Dim TMP補貼 As Double = 1
        For Index = 0 To Tmptable工序高做低補貼.Rows.Count - 1
            If Tmptable工序高做低補貼.Rows(Index).Item("code").ToString.Trim() = Tmpcode.Trim() And Tmptable工序高做低補貼.Rows(Index).Item("PI").ToString.ToUpper = Tmpddno.ToString.ToUpper And Tmptable工序高做低補貼.Rows(Index).Item("v_no").ToString.Trim() = Tmpcpcode.Trim() And Tmptable工序高做低補貼.Rows(Index).Item("Process").ToString.Trim() = Tmpgxcode.Trim() Then
                ' A SupportRate of 0.15 yields 1.15, so a process amount of 200 becomes 230.
                TMP補貼 = Tmptable工序高做低補貼.Rows(Index).Item("SupportRate") + 1
                Return TMP補貼
            End If
        Next
        Return TMP補貼
    End Function
    ''' <summary>
    ''' One output row per roster employee (the TmpTableX passed as Tmptable工序件資人員). Each row holds
    ''' the small-order money summed over that employee's uplifted process lines, with TmpTable補貼比率
    ''' supplying the percentages.
    ''' </summary>
    Public Shared Function TransSmallOrder計薪(ByVal TmpTable補貼比率 As DataTable, ByVal Tmptable高做低補貼後金額 As DataTable, ByVal Tmptable工序件資人員 As DataTable, ByVal TmpDate As String) As DataTable
        Dim Index As Integer
        Dim chuangTable As DataTable = Tmptable高做低補貼後金額
        Dim table As New DataTable
        table.Columns.Add(New Data.DataColumn("DeptCode", GetType(System.String)))
        table.Columns.Add(New Data.DataColumn("Dept", GetType(System.String)))
        table.Columns.Add(New Data.DataColumn("code", GetType(System.String)))
        table.Columns.Add(New Data.DataColumn("name", GetType(System.String)))
        table.Columns.Add(New Data.DataColumn("Money", GetType(System.Decimal)))
        table.Columns.Add(New Data.DataColumn("Date", GetType(System.String)))
        For Index = 0 To Tmptable工序件資人員.Rows.Count - 1
            table.Rows.Add(table.NewRow())
            table.Rows(Index).Item("DeptCode") = Tmptable工序件資人員.Rows(Index).Item("DeptCode")
            table.Rows(Index).Item("Dept") = Tmptable工序件資人員.Rows(Index).Item("Dept")
            table.Rows(Index).Item("code") = Tmptable工序件資人員.Rows(Index).Item("code")
            table.Rows(Index).Item("name") = Tmptable工序件資人員.Rows(Index).Item("name")
            table.Rows(Index).Item("Money") = CSmallOrderMoney比對兩個TABLE來源計薪(Tmptable工序件資人員.Rows(Index).Item("code"), TmpTable補貼比率, chuangTable, "money")
            table.Rows(Index).Item("Date") = TmpDate
        Next
        Return table
    End Function
    ''' <summary>
    ''' Sums Amoney * Percent over every uplifted line of the given code; lines whose order and
    ''' product have no spec contribute 0. Two lines of 1000 and 500, where only the first has
    ''' Percent 0.05, give 50.
    ''' </summary>
    Public Shared Function CSmallOrderMoney比對兩個TABLE來源計薪(ByVal code As String, ByVal TmpTable補貼比率 As DataTable, ByVal TmpTable針車件資人員 As DataTable, ByVal Tmp欄位 As String) As Double
        Dim Index As Integer
        Dim 總額 As Double = 0
        For Index = 0 To TmpTable針車件資人員.Rows.Count - 1
            If TmpTable針車件資人員.Rows(Index).Item("CODE").ToString.Trim() = code.Trim() Then
                總額 = 總額 + TmpTable針車件資人員.Rows(Index).Item("Amoney") * CSmallOrderMoney抓取金額並統計計薪(TmpTable針車件資人員.Rows(Index).Item("ddno"), TmpTable針車件資人員.Rows(Index).Item("cpcode"), TmpTable補貼比率)
            End If
        Next
        Return 總額
    End Function
    ''' <summary>
    ''' Columns are read by position: 0 is PI, 1 is V_NO and 2 is Percent, as GetALL小單補貼規格 produces
    ''' them. The order match ignores case, both keys are trimmed, the first match wins, and no
    ''' match gives 0.
    ''' </summary>
    Public Shared Function CSmallOrderMoney抓取金額並統計計薪(ByVal Tmpddno As String, ByVal Tmpcpcode As String, ByVal TmpTable As DataTable) As Double
        Dim Index As Integer
        Dim Money As Double = 0
        For Index = 0 To TmpTable.Rows.Count - 1
            If UCase(TmpTable.Rows(Index).Item(0).ToString.Trim()) = UCase(Tmpddno.Trim()) And TmpTable.Rows(Index).Item(1).ToString.Trim() = Tmpcpcode.Trim() Then
                Money = TmpTable.Rows(Index).Item(2)
                Return Money
            End If
        Next
        Return Money
    End Function
    ''' <summary>
    ''' Ratio rounded to four decimals via Format and converted back to Double. A zero numerator or
    ''' denominator yields 0 instead of Infinity or NaN, so missing expectations or full-day counts
    ''' never produce a non-finite rate.
    ''' </summary>
    Public Shared Function Carate計薪(ByVal Tmp1 As Double, ByVal Tmp2 As Double) As Double
        If Tmp1 = 0 Then
            Return 0
        ElseIf Tmp2 = 0 Then
            Return 0
        Else
            Return Format(Tmp1 / Tmp2, "0.0000")
        End If
    End Function
    ''' <summary>
    ''' Rounds to four decimals through a formatted string.
    ''' </summary>
    Public Shared Function C小數點四位計薪(ByVal Tmp1 As Double) As Double
        Return Format(Tmp1, "0.0000")
    End Function
    ''' <summary>
    ''' Totals the uplifted amounts for one employee and returns only the excess over TCinvestment,
    ''' floored at 0 by GreaterThanZero.
    ''' </summary>
    Public Shared Function CTCinvestmentSupport計薪(ByVal code As String, ByVal Tmptable高做低補貼後金額 As DataTable, ByVal TCinvestment As Double) As Double
        Dim Index As Integer
        Dim 總額 As Double = 0
        For Index = 0 To Tmptable高做低補貼後金額.Rows.Count - 1
            If Tmptable高做低補貼後金額.Rows(Index).Item("CODE").ToString.Trim() = code.Trim() Then
                總額 = 總額 + Tmptable高做低補貼後金額.Rows(Index).Item("Amoney")
            End If
        Next
        Return GreaterThanZero(總額 - TCinvestment)
    End Function
    ''' <summary>
    ''' Returns, to two decimals, the money on the first row for this code, but only when that money
    ''' is present and Deptcode occurs in the combined department text; otherwise it returns 0. No
    ''' row for the code also gives 0.
    ''' </summary>
    Public Shared Function CSSubsidies計薪(ByVal Code As String, ByVal Tmptable小單補貼金額 As DataTable, ByVal Deptcode As String, ByVal TmpDate As String) As Double
        Dim Index As Integer
        Dim TmpSSubsidies As Double = 0
        For Index = 0 To Tmptable小單補貼金額.Rows.Count - 1
            If Tmptable小單補貼金額.Rows(Index).Item("code").ToString.Trim() = Code.Trim() Then
                ' InStr over PayrollDataAccess.TmpStr針車部門 & "6060" is a plain substring test, so
                ' Deptcode only has to appear somewhere inside that text.
                If Tmptable小單補貼金額.Rows(Index).Item("Money").ToString <> "" And InStr(PayrollDataAccess.TmpStr針車部門 & "6060", Deptcode) > 0 Then
                    TmpSSubsidies = Tmptable小單補貼金額.Rows(Index).Item("Money")
                    Return Format(TmpSSubsidies, "0.00")
                Else
                    Return 0
                End If
            End If
        Next
        Return Format(TmpSSubsidies, "0.00")
    End Function
    ''' <summary>
    ''' Reads the month's time sheets with m.state = 2 from the second connection and returns the
    ''' employee's total Times multiplied by 3. No row, or a null sum, gives 0.
    ''' </summary>
    Public Shared Function GetPTime(ByVal Code As String, ByVal TmpDate As String) As Double
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim strSql As String
        strSql = "select d.CODE,cost =sum(d.Times)*3 " & _
                 "from TE_PTime_M_Table AS m " & _
                 "left join TE_PTime_D_Table as d ON d.TE_NO = m.TE_NO " & _
                 "where  DATEPART(MM, m.DATE) = " & CInt(TmpDate.Substring(4, 2)) & " AND  DATEPART(yyyy, m.DATE) = " & CInt(TmpDate.Substring(0, 4)) & " and m.state = 2"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, strSql & " and d.code =@Code group by CODE")
        SqlDataSource1.SelectParameters.Add("Code", Code)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        If DvPad.Count > 0 Then
            ' The trimmed text goes through IIf and is converted to Double by the return type; for
            ' example, Times summing to 4.5 yields 13.5.
            Return IIf(Trim(DvPad.Item(0)("cost").ToString) = "", 0, Trim(DvPad.Item(0)("cost").ToString))
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' The first case-insensitive match of the job-type code returns its money; no match leaves the
    ''' default 0.
    ''' </summary>
    Public Shared Function CASvalue計薪(ByVal TmpTypeCode As String, ByVal Tmptable每個人期望值 As DataTable) As Double
        Dim Index As Integer
        Dim 總額 As Double
        For Index = 0 To Tmptable每個人期望值.Rows.Count - 1
            If Tmptable每個人期望值.Rows(Index).Item("CODE").ToString.Trim().ToUpper() = TmpTypeCode.Trim().ToUpper() Then
                總額 = Tmptable每個人期望值.Rows(Index).Item("money")
                Return 總額
            End If
        Next
        Return 總額
    End Function

    ''' <summary>
    ''' Returns the shortfall Tmp保底 (floored at 0) only when all of these hold: the employee is 0 to
    ''' 60 days past hire, achievement is at least 0.8, the department is found in TmpStr針車部門 after
    ''' its first character, and ASvalue * Arate exceeds AOvalue. Every other path gives 0. Example:
    ''' ASvalue 2600, Arate 1, AOvalue 2200 (rate 0.846) and 30 days give 400.
    ''' </summary>
    Public Shared Function Ccomplement計薪(ByVal TmpDEPT As String, ByVal TmpJOB_TYPE As String, ByVal Tmp達成率 As String, ByVal Tmp保底 As Double, ByVal Tmp滿兩個月 As Integer, ByVal Tmp標準產值 As Double, ByVal Tmp出勤率 As Double, ByVal Tmp產值 As Double) As Double
        Dim 總額 As Double = 0
        If Tmp滿兩個月 > 60 Then
            Return GreaterThanZero(總額)
        ElseIf Tmp滿兩個月 < 0 Then
            Return GreaterThanZero(總額)
        ElseIf Tmp達成率 < 0.8 Then
            Return GreaterThanZero(總額)
        Else
            ' InStr(...) > 1 requires the code to occur after the first character of the
            ' department text.
            If InStr(PayrollDataAccess.TmpStr針車部門, TmpDEPT) > 1 Then
                If Tmp標準產值 * Tmp出勤率 > Tmp產值 Then
                    總額 = Tmp保底
                Else
                    Return GreaterThanZero(總額)
                End If
            End If
            Return GreaterThanZero(總額)
        End If
    End Function

    ''' <summary>
    ''' Overtime cap = 300 plus 50 per extra day, with negative extra days counted as 0. The cap is
    ''' scaled by achievement and attendance, each capped at 1, and the result is limited to the
    ''' cap. Two extra days with rate 0.9 and Arate 1 give 400 * 0.9 = 360.
    ''' </summary>
    Public Shared Function CHighestOvertime計薪(ByVal Tmp出勤相減 As Double, ByVal Tmp產值達成率 As Double, ByVal Tmp出勤率 As Double) As Double
        Dim TMP相乘 As Double = 50 * IIf(Tmp出勤相減 < 0, 0, Tmp出勤相減) + 300
        Dim 總額 As Double
        總額 = TMP相乘 * IIf(Tmp產值達成率 > 1, 1, Tmp產值達成率) * IIf(Tmp出勤率 > 1, 1, Tmp出勤率)
        Return Format(Math.Min(TMP相乘, 總額), "0.00")
    End Function

    ''' <summary>
    ''' Floors the earned amount Tmp應發金額 with a day-rate guarantee and returns it to two decimals.
    ''' It reads Job_TypeCode, Arate, Fulldays and Adays from row TmpIndex of Tmptable, so the
    ''' caller must fill those columns first.
    ''' </summary>
    Public Shared Function CSmoney計薪(ByVal TmpIndex As Integer, ByVal Tmptable As DataTable, ByVal Tmp應發金額 As Double, ByVal Tmp滿兩個月 As Integer, ByVal Tmp是否為當月 As Boolean, ByVal TmpDate As String) As Double
        Dim Smoney As Double = 0
        ' Job type 66 within 60 days of hire gets a guarantee of 1250 * Arate, plus 50 at full
        ' attendance; for example, Arate 0.8 gives 1000.
        If Tmp滿兩個月 < 60 And Tmptable.Rows(TmpIndex).Item("Job_TypeCode") = "66" Then
            Smoney = Math.Max(Tmp應發金額, 1250 * Tmptable.Rows(TmpIndex).Item("Arate") + IIf(Tmptable.Rows(TmpIndex).Item("Arate") >= 1, 50, 0))
            Return Format(Smoney, "0.00")
        Else
            ' Otherwise base pay is split per day, by Fulldays for the current month or by 21.75
            ' for other months, multiplied by Adays, plus 50 at full attendance. Base 2175 outside
            ' the current month with Adays 20 gives 100 * 20 = 2000.
            Smoney = Math.Max(Tmp應發金額, (PayrollDataAccess.GetBasePaid(TmpDate) / IIf(Tmp是否為當月, Tmptable.Rows(TmpIndex).Item("Fulldays"), 21.75)) * Tmptable.Rows(TmpIndex).Item("Adays") + IIf(Tmptable.Rows(TmpIndex).Item("Arate") >= 1, 50, 0))
            Return Format(Smoney, "0.00")
        End If
    End Function

#End Region

#Region "離職人員(月薪)"

    ''' <summary>
    ''' Builds one MonthlySalaryOfCadresDataTable row per monthly-paid roster row (the
    ''' GetBaseDataMonth shape). Tables for base pay, fixed salary and bonus, days off, several
    ''' achievement sources and pay adjustments are loaded before the loop. Each row derives
    ''' attendance, then Bpaid, Bsalary, Fbonus and Dallowance, then an InspectionRate chosen by
    ''' department, which in turn drives OvertimeM. Obonus, ForceBonus, Bonus and Tpay are written
    ''' as 0, and Ppay sums the remaining pay columns plus the EditH adjustment.
    ''' </summary>
    Public Shared Function TransTable離職月薪(ByVal TmpTableX As DataTable, ByVal YearMonth As String, Optional ByVal TmpMonth全勤天數 As String = "0", Optional ByVal TmpMonth出勤天數 As String = "0") As DataTable
        Dim Index, TmpSUNDAY, TmpMonthDays As Integer
        Dim Table月薪之幹部 As New DataSet1.MonthlySalaryOfCadresDataTable
        TmpMonthDays = CMonthDays(YearMonth)
        TmpSUNDAY = CSUNDAY(YearMonth)
        Dim Tmp國定假日 As String
        ' Hourly rate = base pay / 21.75 days / 8 hours; for example, 3480 gives 20. COvertimeM月薪
        ' uses it only when no achievement rate applies.
        Dim 時薪 As Double = PayrollDataAccess.GetBasePaid(YearMonth) / 21.75 / 8
        Dim datatable上月出勤天數 As DataTable = GetTCinvestmentAndAdays(YearMonth)
        Tmp國定假日 = PayrollDataAccess.Get國定假日(YearMonth)
        Dim datatable月薪底標資料 As DataTable = GetBasePaidWagePaper(YearMonth)
        Dim datatable每個人全勤和獨立資料 As DataTable = GetBasePaid定薪全勤(YearMonth)
        Dim datatable放工 As DataTable = Get放工("BASE_MangeDayoff", YearMonth)
        Dim datatable計薪手工人員達成率 As DataTable = Get計薪手工部門達成率(YearMonth)
        ' Each of these two lookups reads a single Score for the whole month rather than per
        ' employee, so every department in the matching list shares that score.
        Dim datatableQ品管達成率 As Double = Get裁品品管達成率("BASE_CropQuality", YearMonth)
        Dim datatable6品管達成率 As Double = Get裁品品管達成率("BASE_Inspection", YearMonth)
        Dim datatable樣品課達成率 As DataTable = Get樣品課達成率(YearMonth)
        Dim datatable保安課達成率 As DataTable = GetShare達成率("Security", YearMonth)
        Dim datatable廚房達成率 As DataTable = GetShare達成率("KitchenDeptReachedRate", YearMonth)
        Dim datatable環保班達成率 As DataTable = GetShare達成率("GreenCourseMonthDeptReachedRate", YearMonth)
        Dim datatableMA機修達成率 As DataTable = GetShare達成率("BASE_MachineRepair", YearMonth)
        ' Rows with DeptCode and Code columns, scanned by Find月薪手工人員對應的部門人數 to find the coworkers
        ' whose achievements are averaged.
        Dim datatable計薪資料 As DataTable = PayrollDataAccess.GetBaseData計薪(YearMonth)
        Dim datatable應發調整 As DataTable = PayrollDataAccess.Get應發調整(YearMonth)

        '第一步:填月薪五個資料
        For Index = 0 To TmpTableX.Rows.Count - 1
            Table月薪之幹部.Rows.Add(Table月薪之幹部.NewRow())
            Table月薪之幹部.Rows(Index).Item("DeptCode") = PayrollDataAccess.Get當月部門Code(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("DeptCode"), YearMonth)
            Table月薪之幹部.Rows(Index).Item("DEPT") = PayrollDataAccess.Get當月部門Data(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("Dept2"), YearMonth)
            Table月薪之幹部.Rows(Index).Item("NAME") = TmpTableX.Rows(Index).Item("NAME")
            Table月薪之幹部.Rows(Index).Item("CODE") = TmpTableX.Rows(Index).Item("CODE")
            Table月薪之幹部.Rows(Index).Item("Job_TypeCode") = PayrollDataAccess.GetJobTypeCode(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("TypeCode"), YearMonth) '利用CODE抓取工作類別
            Table月薪之幹部.Rows(Index).Item("JOB_TYPE") = PayrollDataAccess.GetJobTypeData(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("type"), YearMonth) '利用CODE抓取工作類別
            Table月薪之幹部.Rows(Index).Item("Hire_Date1") = TmpTableX.Rows(Index).Item("PyDate")
            Table月薪之幹部.Rows(Index).Item("Hire_Date2") = PayrollDataAccess.GetHire_Date2Data(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("PyDate"), YearMonth) '利用CODE抓取到職日期
            Table月薪之幹部.Rows(Index).Item("PayType") = TmpTableX.Rows(Index).Item("PayType") '薪資種類
            Table月薪之幹部.Rows(Index).Item("Fulldays") = GetFulldays(TmpTableX.Rows(Index).Item("CODE"), TmpMonth全勤天數, YearMonth)  '全勤天數
            Table月薪之幹部.Rows(Index).Item("Adays") = CAdays(TmpTableX.Rows(Index).Item("CODE"), datatable上月出勤天數, "worktime", TmpMonth出勤天數)
            ' Scheduled days here count calendar days in the month (CMonthDays), whereas the
            ' piece-rate path starts from the pay-date day.
            Table月薪之幹部.Rows(Index).Item("sdays") = TmpMonthDays - C抓取國定假日天數(Tmp國定假日, YearMonth) - TmpSUNDAY
            Table月薪之幹部.Rows(Index).Item("Arate") = Carate月薪(Table月薪之幹部.Rows(Index).Item("Adays"), Table月薪之幹部.Rows(Index).Item("Fulldays"))
            ' Bpaid is taken from the last BasePaid row for this code in this month, or in the
            ' previous month when this month has no rows at all; it is 0 when the code is absent.
            Table月薪之幹部.Rows(Index).Item("Bpaid") = CBpaid月薪(TmpTableX.Rows(Index).Item("CODE"), datatable月薪底標資料)
            ' Fixed salary falls back from this month to last month, and then to the global base
            ' pay.
            Table月薪之幹部.Rows(Index).Item("Bsalary") = CBsalary(Table月薪之幹部.Rows(Index).Item("CODE"), datatable每個人全勤和獨立資料, YearMonth)
            ' Full-attendance bonus from BasePaid. It is granted at Arate 1 or above, or when the
            ' recorded days off cover the attendance days.
            Table月薪之幹部.Rows(Index).Item("Fbonus") = CFbonus(Table月薪之幹部.Rows(Index).Item("Arate"), Table月薪之幹部.Rows(Index).Item("CODE"), Table月薪之幹部.Rows(Index).Item("Adays"), YearMonth, datatable放工, datatable每個人全勤和獨立資料)
            ' Allowance = Bpaid - Bsalary, floored at 0. For example, 3000 against 2600 gives 400,
            ' while 2500 against 2600 gives 0.
            Table月薪之幹部.Rows(Index).Item("Dallowance") = GreaterThanZero月薪(Table月薪之幹部.Rows(Index).Item("Bpaid") - Table月薪之幹部.Rows(Index).Item("Bsalary"))
            Table月薪之幹部.Rows(Index).Item("Obonus") = 0
            ' Index is passed so that the hand-work branch can read the department of the same
            ' TmpTableX row.
            Table月薪之幹部.Rows(Index).Item("InspectionRate") = CInspectionRate月薪(Index, TmpTableX.Rows(Index).Item("CODE"), Table月薪之幹部.Rows(Index).Item("Deptcode"), Table月薪之幹部.Rows(Index).Item("Job_TypeCode"), datatable6品管達成率, datatable樣品課達成率, datatable保安課達成率, datatable廚房達成率, datatable環保班達成率, datatable計薪手工人員達成率, TmpTableX, datatable計薪資料, datatableQ品管達成率, datatableMA機修達成率)
            ' Overtime uses the extra days beyond the schedule, Arate, and the InspectionRate set
            ' on the previous statement, so those two lines must stay in this order.
            Table月薪之幹部.Rows(Index).Item("OvertimeM") = COvertimeM月薪(Table月薪之幹部.Rows(Index).Item("Deptcode"), Table月薪之幹部.Rows(Index).Item("Job_TypeCode"), Table月薪之幹部.Rows(Index).Item("Adays"), Table月薪之幹部.Rows(Index).Item("sdays"), Table月薪之幹部.Rows(Index).Item("Arate"), Table月薪之幹部.Rows(Index).Item("InspectionRate"), 時薪)
            Table月薪之幹部.Rows(Index).Item("ForceBonus") = 0
            Table月薪之幹部.Rows(Index).Item("Bonus") = 0
            ' Gross pay = Bpaid + OvertimeM + Fbonus + the EditH adjustment, since Bonus and
            ' ForceBonus are 0 here. Bsalary and Dallowance stay outside this sum.
            Table月薪之幹部.Rows(Index).Item("Ppay") = Table月薪之幹部.Rows(Index).Item("Bpaid") + Table月薪之幹部.Rows(Index).Item("OvertimeM") + Table月薪之幹部.Rows(Index).Item("Bonus") + Table月薪之幹部.Rows(Index).Item("Fbonus") + Table月薪之幹部.Rows(Index).Item("ForceBonus") + Find應發調整月薪(Table月薪之幹部.Rows(Index).Item("CODE"), datatable應發調整, "EditH")
            Table月薪之幹部.Rows(Index).Item("LastPpay") = PayrollDataAccess.Get上月應發金額(TmpTableX.Rows(Index).Item("CODE"), YearMonth)
            Table月薪之幹部.Rows(Index).Item("Tpay") = 0
            Table月薪之幹部.Rows(Index).Item("Date") = YearMonth
            Table月薪之幹部.Rows(Index).Item("type") = PayrollDataAccess.GetJobTypeData(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("type"), YearMonth) '抓工作類別的文字
            Table月薪之幹部.Rows(Index).Item("PyDate") = TmpTableX.Rows(Index).Item("PyDate")
            Table月薪之幹部.Rows(Index).Item("TypeCode") = PayrollDataAccess.GetJobTypeCode(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("TypeCode"), YearMonth) 'GetJobTypeCode
        Next
        Return Table月薪之幹部
    End Function
    ''' <summary>
    ''' Builds one CadresValuebonusDataTable row per cadre roster row. The CalculateType in
    ''' CadresValuebonusSpec for the job code decides the source of the values: the employee's own
    ''' department (types 1 and 2), or a sum over the groups mapped to the employee code in
    ''' DepartmentReferenceSpec (types 3 and 4). Each bonus is Amountbonus times a spec rate times a
    ''' ratio times Arate (capped at 1), and Smoney adds these bonuses to Bsalary, Fbonus and
    ''' HighestOvertime. Rows are filled top to bottom because the ratios read values set earlier in
    ''' the same pass.
    ''' </summary>
    Public Shared Function TransTable離職幹部(ByVal TmpTableX As DataTable, ByVal YearMonth As String, Optional ByVal TmpMonth全勤天數 As String = "0", Optional ByVal TmpMonth出勤天數 As String = "0") As DataTable
        Dim Index, TmpSUNDAY, TmpMonthDays As Integer
        Dim TmpJob_TypeCode, TmpDept_Code As String
        Dim Table幹部獎金 As New DataSet1.CadresValuebonusDataTable
        TmpMonthDays = CMonthDays(YearMonth)
        TmpSUNDAY = CSUNDAY(YearMonth)
        Dim Tmp國定假日 As String
        Dim 時薪 As Double = PayrollDataAccess.GetBasePaid(YearMonth) / 21.75 / 8
        Dim datatable上月出勤天數 As DataTable = GetTCinvestmentAndAdays(YearMonth)

        Tmp國定假日 = PayrollDataAccess.Get國定假日(YearMonth)
        Dim datatable月薪底標資料 As DataTable = GetBasePaidWagePaper(YearMonth)
        Dim datatable每個人全勤和獨立資料 As DataTable = GetBasePaid定薪全勤(YearMonth)
        Dim datatable放工 As DataTable = Get放工("BASE_MangeDayoff", YearMonth)
        Dim datatable計薪資料 As DataTable = PayrollDataAccess.GetBaseData計薪(YearMonth)
        Dim datatable應發調整 As DataTable = PayrollDataAccess.Get應發調整(YearMonth)

        Dim datatable幹部各項資料 As DataTable
        ' Spec rows per job code, holding HighestOvertime, Amountbonus, the three bonus rates and
        ' CalculateType.
        datatable幹部各項資料 = Get幹部薪資基礎資料(YearMonth)

        Dim datatable各組人數 As DataTable
        ' Headcount per department name among stored version 1 PieceRateWorkers rows.
        datatable各組人數 = Get各組在職人數(YearMonth)

        Dim datatable對應多組狀態 As DataTable
        ' Employee code to group mapping, with one row per group that the code oversees.
        datatable對應多組狀態 = Get對應多組狀態(YearMonth)

        Dim datatable對應各組件資ASO As DataTable
        ' Stored version 2 piece pay (TCinvestment), and on the next statement output value
        ' (AOvalue), totalled per department code.
        datatable對應各組件資ASO = Get對應各組件資ASO(YearMonth)
        Dim datatable對應各組產值ASO As DataTable
        datatable對應各組產值ASO = Get對應各組產值ASO(YearMonth)
        Dim datatable部門小單和時工 As DataTable
        datatable部門小單和時工 = Get部門小單和時工(YearMonth)

        Dim datatable部門期望值及對應各組課別 As DataTable
        ' Expected value per department code for the month.
        datatable部門期望值及對應各組課別 = Get部門期望值(YearMonth)

        Dim datatable各組對應課別 As DataTable
        ' Department to section (BD_name) mapping, used by CBDSValue幹部 for types other than 3 and
        ' 4.
        datatable各組對應課別 = PayrollDataAccess.Get各組對應課別(YearMonth)
        Dim datatable各組6S As DataTable
        ' 6S score per department code for the month.
        datatable各組6S = Get各組6S(YearMonth)

        '第一步:填離職幹部的五個資料和最基本的人數設定
        For Index = 0 To TmpTableX.Rows.Count - 1
            Table幹部獎金.Rows.Add(Table幹部獎金.NewRow())
            Table幹部獎金.Rows(Index).Item("DeptCode") = PayrollDataAccess.Get當月部門Code(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("DeptCode"), YearMonth)
            '這邊要注意  會有台幹的狀態產生
            TmpDept_Code = Table幹部獎金.Rows(Index).Item("DeptCode")


            Table幹部獎金.Rows(Index).Item("DEPT") = PayrollDataAccess.Get當月部門Data(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("Dept2"), YearMonth)
            Table幹部獎金.Rows(Index).Item("NAME") = TmpTableX.Rows(Index).Item("NAME")

            Table幹部獎金.Rows(Index).Item("CODE") = TmpTableX.Rows(Index).Item("CODE")
            Table幹部獎金.Rows(Index).Item("Job_TypeCode") = PayrollDataAccess.GetJobTypeCode(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("TypeCode"), YearMonth) '利用CODE抓取工作類別

            TmpJob_TypeCode = Table幹部獎金.Rows(Index).Item("Job_TypeCode")

            Table幹部獎金.Rows(Index).Item("JOB_TYPE") = PayrollDataAccess.GetJobTypeData(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("type"), YearMonth) '利用CODE抓取工作類別
            Table幹部獎金.Rows(Index).Item("Hire_Date1") = TmpTableX.Rows(Index).Item("PyDate")
            Table幹部獎金.Rows(Index).Item("Hire_Date2") = PayrollDataAccess.GetHire_Date2Data(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("PyDate"), YearMonth) '利用CODE抓取到職日期

            ' PayType is fixed text rather than the value derived from jxfs, so CLate扣款 never
            ' gives these rows the flat 計件 amount.
            Table幹部獎金.Rows(Index).Item("PayType") = "幹部"                       '薪資種類

            Table幹部獎金.Rows(Index).Item("PayDate") = PayrollDataAccess.GetPayDate(YearMonth) '薪資結算日
            Table幹部獎金.Rows(Index).Item("Fulldays") = GetFulldays(TmpTableX.Rows(Index).Item("CODE"), TmpMonth全勤天數, YearMonth)  '全勤天數
            Table幹部獎金.Rows(Index).Item("Adays") = CAdays(TmpTableX.Rows(Index).Item("CODE"), datatable上月出勤天數, "worktime", TmpMonth出勤天數)
            Table幹部獎金.Rows(Index).Item("sdays") = TmpMonthDays - C抓取國定假日天數(Tmp國定假日, YearMonth) - TmpSUNDAY
            Table幹部獎金.Rows(Index).Item("Arate") = Carate月薪(Table幹部獎金.Rows(Index).Item("Adays"), Table幹部獎金.Rows(Index).Item("Fulldays"))
            '第一步 填好原始資料  作為計算的基礎
            Table幹部獎金.Rows(Index).Item("Expectations") = C幹部薪資基礎資料幹部(TmpJob_TypeCode, datatable幹部各項資料, "Amountbonus") + PayrollDataAccess.GetBasePaid(YearMonth) + 150 + C幹部薪資基礎資料幹部(TmpJob_TypeCode, datatable幹部各項資料, "HighestOvertime")
            Table幹部獎金.Rows(Index).Item("SelfEx") = Get自述期望值(TmpTableX.Rows(Index).Item("CODE"), YearMonth)
            ' Fixed salary prorated on 21.75 days and capped at base pay. Base 2175 with 20 days
            ' gives 2000, while 22 days give 2200, which is capped to 2175.
            Table幹部獎金.Rows(Index).Item("Bsalary") = Math.Min(PayrollDataAccess.GetBasePaid(YearMonth) / 21.75 * Table幹部獎金.Rows(Index).Item("Adays"), PayrollDataAccess.GetBasePaid(YearMonth))
            ' The full-attendance bonus depends on days since Hire_Date2 and on a special full-day
            ' count looked up with YearMonth & "-2".
            Table幹部獎金.Rows(Index).Item("Fbonus") = CFbonus幹部(Table幹部獎金.Rows(Index).Item("Arate"), Table幹部獎金.Rows(Index).Item("Hire_Date2"), Table幹部獎金.Rows(Index).Item("PayDate"), Table幹部獎金.Rows(Index).Item("CODE"), Table幹部獎金.Rows(Index).Item("Adays"), PayrollDataAccess.GetFulldays(TmpTableX.Rows(Index).Item("CODE"), YearMonth & "-2"))
            ' Department piece pay chosen by CalculateType.
            Table幹部獎金.Rows(Index).Item("ARatePay") = CARatePay幹部(TmpTableX.Rows(Index).Item("CODE"), TmpJob_TypeCode, TmpDept_Code, datatable幹部各項資料, datatable對應各組件資ASO, datatable對應多組狀態)
            ' Department output value chosen by CalculateType; it becomes the numerator of
            ' RateReached.
            Table幹部獎金.Rows(Index).Item("AOvalue") = CAOvalue幹部(TmpTableX.Rows(Index).Item("CODE"), TmpJob_TypeCode, TmpDept_Code, datatable幹部各項資料, datatable對應各組產值ASO, datatable對應多組狀態)
            ' Department expected value; types 3 and 4 add up the values of every mapped group.
            Table幹部獎金.Rows(Index).Item("ASvalue") = CASvalue幹部(TmpTableX.Rows(Index).Item("CODE"), TmpJob_TypeCode, TmpDept_Code, datatable幹部各項資料, datatable對應多組狀態, datatable部門期望值及對應各組課別)
            ' Unlike the piece-rate path, proration here uses Fulldays rather than Adays. A 26-day
            ' month gives the full ASvalue, while 25 days give 25/26 of it.
            Table幹部獎金.Rows(Index).Item("ARvalue") = Math.Min(Carate幹部(Table幹部獎金.Rows(Index).Item("ASvalue") * Table幹部獎金.Rows(Index).Item("Fulldays"), 26), Table幹部獎金.Rows(Index).Item("ASvalue"))
            ' Achievement measured against the smaller of the full and prorated expectations;
            ' AOvalue 45000 against 50000 gives 0.9. The following statement uses this value, with
            ' Arate capped at 1, for SValuebonus.
            Table幹部獎金.Rows(Index).Item("RateReached") = CarateFour幹部(Table幹部獎金.Rows(Index).Item("AOvalue"), Math.Min(Table幹部獎金.Rows(Index).Item("ASvalue"), Table幹部獎金.Rows(Index).Item("ARvalue")))


            '第二次才去取值
            Table幹部獎金.Rows(Index).Item("SValuebonus") = CSValuebonus幹部(TmpJob_TypeCode, datatable幹部各項資料, Table幹部獎金.Rows(Index).Item("RateReached"), IIf(Table幹部獎金.Rows(Index).Item("Arate") > 1, 1, Table幹部獎金.Rows(Index).Item("Arate")))

            ' Headcount is looked up by the roster's DEPT2 (the department short name) because
            ' Get各組在職人數 groups by name. Types 3 and 4 add the count for each mapped group's
            ' Dept_name.
            Table幹部獎金.Rows(Index).Item("NOMembers") = CNOMembers幹部(TmpTableX.Rows(Index).Item("CODE"), TmpJob_TypeCode, TmpTableX.Rows(Index).Item("DEPT2"), datatable幹部各項資料, datatable各組人數, datatable對應多組狀態)
            ' Standard headcount: 30 for type 1, 30 per mapped group for type 4, and 0 for any
            ' other type.
            Table幹部獎金.Rows(Index).Item("Smembers") = CSmembers幹部(TmpTableX.Rows(Index).Item("CODE"), TmpJob_TypeCode, datatable幹部各項資料, datatable對應多組狀態)
            ' Section-level expected value, used as the denominator of RateSValue.
            Table幹部獎金.Rows(Index).Item("BDSValue") = CBDSValue幹部(TmpTableX.Rows(Index).Item("CODE"), TmpJob_TypeCode, TmpDept_Code, datatable幹部各項資料, datatable對應多組狀態, datatable各組對應課別, datatable部門期望值及對應各組課別)
            ' NOMembers / Smembers for types 1 and 4; for example, 27 of 30 gives 0.9.
            Table幹部獎金.Rows(Index).Item("MembersRate") = CMembersRate幹部(TmpJob_TypeCode, datatable幹部各項資料, Table幹部獎金.Rows(Index).Item("NOMembers"), Table幹部獎金.Rows(Index).Item("Smembers"))
            Table幹部獎金.Rows(Index).Item("MembersRatebonus") = CMembersRatebonus幹部(TmpJob_TypeCode, datatable幹部各項資料, Table幹部獎金.Rows(Index).Item("MembersRate"), IIf(Table幹部獎金.Rows(Index).Item("Arate") > 1, 1, Table幹部獎金.Rows(Index).Item("Arate")))
            ' AOvalue / BDSValue for types 2 and 3, otherwise 0, which leaves rows of other types
            ' with no RateValuebonus.
            Table幹部獎金.Rows(Index).Item("RateSValue") = CRateSValue幹部(TmpJob_TypeCode, datatable幹部各項資料, Table幹部獎金.Rows(Index).Item("AOvalue"), Table幹部獎金.Rows(Index).Item("BDSValue"))
            Table幹部獎金.Rows(Index).Item("RateValuebonus") = CRateValuebonus幹部(TmpJob_TypeCode, datatable幹部各項資料, Table幹部獎金.Rows(Index).Item("RateSValue"), IIf(Table幹部獎金.Rows(Index).Item("Arate") > 1, 1, Table幹部獎金.Rows(Index).Item("Arate")))
            ' The 6S score expressed as a fraction of 100.
            Table幹部獎金.Rows(Index).Item("SixSoneQ") = CSixSoneQ幹部(TmpTableX.Rows(Index).Item("CODE"), TmpJob_TypeCode, TmpDept_Code, datatable幹部各項資料, datatable對應多組狀態, datatable各組6S)
            Table幹部獎金.Rows(Index).Item("SixSoneQbonus") = CSixSoneQbonus幹部(TmpJob_TypeCode, datatable幹部各項資料, Table幹部獎金.Rows(Index).Item("SixSoneQ"), IIf(Table幹部獎金.Rows(Index).Item("Arate") > 1, 1, Table幹部獎金.Rows(Index).Item("Arate")))
            Table幹部獎金.Rows(Index).Item("complement") = 0
            ' Cadre overtime has no 300 floor: the spec value plus 50 per extra day, times Arate
            ' and RateReached, each capped at 1. Spec 300 with 2 extra days, Arate 1 and rate 0.9
            ' gives 400 * 0.9 = 360. No cap is applied after scaling.
            Table幹部獎金.Rows(Index).Item("HighestOvertime") = (C幹部薪資基礎資料幹部(TmpJob_TypeCode, datatable幹部各項資料, "HighestOvertime") + (50 * Math.Max(Table幹部獎金.Rows(Index).Item("Adays") - Table幹部獎金.Rows(Index).Item("sdays"), 0))) * IIf(Table幹部獎金.Rows(Index).Item("Arate") > 1, 1, Table幹部獎金.Rows(Index).Item("Arate")) * IIf(Table幹部獎金.Rows(Index).Item("RateReached") > 1, 1, Table幹部獎金.Rows(Index).Item("RateReached"))

            ' complement is 0 for cadres, so this is Bsalary + Fbonus + the four bonuses +
            ' HighestOvertime.
            Table幹部獎金.Rows(Index).Item("Smoney") = _
              Table幹部獎金.Rows(Index).Item("Bsalary") + _
              Table幹部獎金.Rows(Index).Item("Fbonus") + _
              Table幹部獎金.Rows(Index).Item("SValuebonus") + _
              Table幹部獎金.Rows(Index).Item("RateValuebonus") + _
              Table幹部獎金.Rows(Index).Item("SixSoneQbonus") + _
              Table幹部獎金.Rows(Index).Item("complement") + _
              Table幹部獎金.Rows(Index).Item("HighestOvertime") + _
              Table幹部獎金.Rows(Index).Item("MembersRatebonus")

            Table幹部獎金.Rows(Index).Item("LastPpay") = PayrollDataAccess.Get上月應發金額(TmpTableX.Rows(Index).Item("CODE"), YearMonth)
            Table幹部獎金.Rows(Index).Item("TPay") = 0
            Table幹部獎金.Rows(Index).Item("DATE") = YearMonth
            Table幹部獎金.Rows(Index).Item("type") = PayrollDataAccess.GetJobTypeData(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("type"), YearMonth) '抓工作類別的文字
            Table幹部獎金.Rows(Index).Item("PyDate") = TmpTableX.Rows(Index).Item("PyDate")
            Table幹部獎金.Rows(Index).Item("TypeCode") = PayrollDataAccess.GetJobTypeCode(TmpTableX.Rows(Index).Item("CODE"), TmpTableX.Rows(Index).Item("TypeCode"), YearMonth) 'GetJobTypeCode
        Next
        Return Table幹部獎金
    End Function
    ''' <summary>
    ''' Monthly roster: the caller fragment TmpStr is appended verbatim and PyDate is bounded by
    ''' TransLastDateNO(TmpDate, 1). Any employee with a GzJ_JjMx piece line in the month is
    ''' excluded, so employees with piece records that month do not appear here.
    ''' </summary>
    Public Shared Function GetBaseDataMonth(ByVal TmpDate As String, Optional ByVal TmpStr As String = Nothing) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstr, strSql多項離職人員資料月薪 & TmpStr & " and Q.PyDate <@PyDate and Q.id not in( select empid from GzJ_JjMx where DATEPART(yyyy,fdate) =" & CInt(TmpDate.Substring(0, 4)) & " and DATEPART(MM,fdate)=" & CInt(TmpDate.Substring(4, 2)) & ")")
        SqlDataSource1.SelectParameters.Add("PyDate", CStr(PayrollDataAccess.TransLastDateNO(TmpDate, 1)))
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "Code", "Name", "Dept", "TYPE", "PyDate", "PayType", "Dept2", "TYPECODE", "Job_TypeCode", "Deptcode")
    End Function
    ''' <summary>
    ''' Same filters as GetBaseDataMonth, applied to the cadre query, which has no job-code
    ''' restriction of its own.
    ''' </summary>
    Public Shared Function GetBaseDataValuebonus(ByVal TmpDate As String, Optional ByVal TmpStr As String = Nothing) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstr, strSql多項離職人員資料幹部 & TmpStr & " and Q.PyDate <@PyDate and Q.id not in( select empid from GzJ_JjMx where DATEPART(yyyy,fdate) =" & CInt(TmpDate.Substring(0, 4)) & " and DATEPART(MM,fdate)=" & CInt(TmpDate.Substring(4, 2)) & ")")
        SqlDataSource1.SelectParameters.Add("PyDate", CStr(PayrollDataAccess.TransLastDateNO(TmpDate, 1)))
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "Code", "Name", "Dept", "TYPE", "PyDate", "PayType", "Dept2", "TYPECODE", "Job_TypeCode", "Deptcode")
    End Function
    ''' <summary>
    ''' Base-pay rows for the month, ordered by SEQ. If the month has no rows at all, the previous
    ''' month's rows (TransLastDate(TmpDate, -1)) are returned instead, and those may also be empty.
    ''' </summary>
    Public Shared Function GetBasePaidWagePaper(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, "SELECT CODE,NAME,Bpaid=MONEY,DATE FROM BasePaid WHERE DATE = @TmpDate ORDER BY SEQ")
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        If DvPad.Count > 0 Then
            Return DvPad.ToTable()
        Else
            SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, "SELECT CODE,NAME,Bpaid=MONEY,DATE FROM BasePaid WHERE DATE = @TmpDate ORDER BY SEQ")
            SqlDataSource1.SelectParameters.Add("TmpDate", CStr(PayrollDataAccess.TransLastDate(TmpDate, -1)))
            DvPad = SqlDataSource1.Select(New DataSourceSelectArguments())
            Return DvPad.ToTable()
        End If
    End Function
    ''' <summary>
    ''' Fixed salary and full-attendance bonus per code for the month, read field by field through
    ''' FindCreated定薪獨立新增.
    ''' </summary>
    Public Shared Function GetBasePaid定薪全勤(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim TmpSql As String = "select code,Bsalary,Fbonus,date from BasePaid where date=@TmpDate"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, TmpSql)
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable()
    End Function
    ''' <summary>
    ''' Days off per code for the month. TmpTable becomes part of the SQL text as the table name,
    ''' and the callers here pass a fixed name.
    ''' </summary>
    Public Shared Function Get放工(ByVal TmpTable As String, ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstrASO, "select code,Dayoff,date from " & TmpTable & " where Date=@TmpDate")
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable
    End Function
    ''' <summary>
    ''' Same four-decimal ratio as Carate計薪, returning 0 when either operand is zero.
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
    ''' The last matching row wins, and the Integer return rounds a fractional Bpaid to a whole
    ''' number.
    ''' </summary>
    Public Shared Function CBpaid月薪(ByVal Code As String, ByVal TmpTable As DataTable) As Integer
        Dim index As Integer
        Dim Bpaid As Integer = 0
        For index = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(index).Item("CODE").ToString.Trim() = Code.Trim() Then
                Bpaid = TmpTable.Rows(index).Item("Bpaid")
            End If
        Next
        Return Bpaid
    End Function

    ''' <summary>
    ''' Returns the BasePaid Fbonus when attendance is complete (Arate 1 or more) or when Find放工查詢
    ''' reports enough days off; otherwise 0.
    ''' </summary>
    Public Shared Function CFbonus(ByVal Tmp出勤率 As Double, ByVal TmpCode As String, ByVal Tmp出勤天數 As Double, ByVal TmpDate As String, ByVal TmpTable放工 As DataTable, ByVal TmpTable定薪資料全勤 As DataTable) As Double
        Dim Fbonus As Double
        If Tmp出勤率 >= 1 Or Find放工查詢(TmpCode, TmpTable放工, Tmp出勤天數, TmpDate) = True Then
            Fbonus = FindCreated定薪獨立新增(TmpCode, TmpTable定薪資料全勤, "Fbonus", TmpDate)
        Else
            Return 0
        End If
        Return Fbonus
    End Function
    ''' <summary>
    ''' True when the row for this code and date has Dayoff at least equal to the attendance days;
    ''' no matching row gives False. For example, Dayoff 5 with Adays 4 gives True.
    ''' </summary>
    Public Shared Function Find放工查詢(ByVal Code As String, ByVal TmpTable放工 As DataTable, ByVal TmpTable出勤天數 As Double, ByVal Tmpdate As String) As Boolean
        Dim Index As Integer
        Dim 得到Bpaid錢之布林 As Boolean
        For Index = 0 To TmpTable放工.Rows.Count - 1
            ' The date is compared as trimmed text, so the stored date must be formatted exactly
            ' like TmpDate.
            If Code.Trim() = TmpTable放工.Rows(Index).Item("Code").ToString.Trim() And Tmpdate.Trim() = TmpTable放工.Rows(Index).Item("date").ToString.Trim() Then
                If TmpTable放工.Rows(Index).Item("Code").ToString.Trim() <> "" Then
                    得到Bpaid錢之布林 = TmpTable放工.Rows(Index).Item("Dayoff") >= TmpTable出勤天數
                    Return 得到Bpaid錢之布林
                Else
                    Return False
                End If
            End If
        Next
        Return 得到Bpaid錢之布林
    End Function

    ''' <summary>
    ''' Reads TmpField from the last row matching both code and date text, and returns 0 when none
    ''' matches. It is used for both Fbonus and Bsalary.
    ''' </summary>
    Public Shared Function FindCreated定薪獨立新增(ByVal Code As String, ByVal TmpTable定薪 As DataTable, ByVal TmpField As String, ByVal Tmpdate As String) As Double
        Dim 值 As Double = 0
        Dim index As Integer
        For index = 0 To TmpTable定薪.Rows.Count - 1
            If Code.Trim() = TmpTable定薪.Rows(index).Item("Code").ToString.Trim() And Tmpdate.Trim() = TmpTable定薪.Rows(index).Item("date").ToString.Trim() Then
                If TmpTable定薪.Rows(index).Item("Code").ToString.Trim() <> "" Then
                    值 = TmpTable定薪.Rows(index).Item(TmpField)
                Else
                    Return 0
                End If
            End If
        Next
        Return 值
    End Function
    ''' <summary>
    ''' Clamps zero and negative values to 0.
    ''' </summary>
    Public Shared Function GreaterThanZero月薪(ByVal Tmp1 As Double) As Double
        If Tmp1 > 0 Then
            Return Tmp1
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Three-step fallback: this month's Bsalary, then the previous month's (read by a fresh
    ''' query), then PayrollDataAccess.GetBasePaid. A stored 0 counts as missing.
    ''' </summary>
    Public Shared Function CBsalary(ByVal TmpCode As String, ByVal TmpTable定薪資料全勤 As DataTable, ByVal TmpDate As String) As Double
        Dim Bsalary As Double
        Bsalary = FindCreated定薪獨立新增(TmpCode, TmpTable定薪資料全勤, "Bsalary", TmpDate) '先看看有沒有
        If Bsalary > 0 Then
            Return Bsalary
        Else
            Bsalary = FindCreated定薪獨立新增(TmpCode, GetBasePaid定薪全勤(PayrollDataAccess.TransLastDate(TmpDate, -1)), "Bsalary", PayrollDataAccess.TransLastDate(TmpDate, -1)) '如果沒有上個月有沒有
            If Bsalary > 0 Then
                Return Bsalary
            Else
                Return PayrollDataAccess.GetBasePaid(TmpDate) '如果都沒有就給底薪
            End If
        End If
    End Function

    ''' <summary>
    ''' Takes the achievement rate from the first matching source, tested in this order: TmpStr品管部門,
    ''' TmpStr樣品部門, TmpStr保安部門, TmpStr廚房部門, TmpStr環保部門, TmpStr裁品部門, TmpStr機修部門, and then job codes
    ''' found in "06". A department outside every list whose job code does not match gets 0.
    ''' </summary>
    Public Shared Function CInspectionRate月薪(ByVal TmpIndex As Integer, ByVal TmpCode As String, ByVal TmpDeptCode As String, ByVal TmpTypeCode As String, ByVal Tmp品管達成率 As Double, ByVal Tmp樣品達成率 As DataTable, ByVal Tmp保安課達成率 As DataTable, ByVal Tmp廚房達成率 As DataTable, ByVal Tmp環保班達成率 As DataTable, ByVal Tmp計薪手工部門達成率 As DataTable, ByVal Tmp月薪 As DataTable, ByVal Tmp計薪 As DataTable, ByVal Tmp裁品達成率 As Double, ByVal Tmp機修達成率 As DataTable) As Double
        Dim InspectionRate As Double = 0
        ' Wrapping the code in quotes turns InStr into a whole-entry test against the quoted
        ' lists. This first branch uses the month's single BASE_Inspection score unchanged.
        If InStr(TmpStr品管部門, "'" & TmpDeptCode & "'") > 0 Then
            InspectionRate = Tmp品管達成率
        ElseIf InStr(TmpStr樣品部門, "'" & TmpDeptCode & "'") > 0 Then
            InspectionRate = Find樣品達成率月薪(TmpCode, Tmp樣品達成率)
        ElseIf InStr(TmpStr保安部門, "'" & TmpDeptCode & "'") > 0 Then
            ' Per-employee Score, divided by 100 inside Find達成率月薪.
            InspectionRate = Find達成率月薪(TmpCode, Tmp保安課達成率)
        ElseIf InStr(TmpStr廚房部門, "'" & TmpDeptCode & "'") Then
            InspectionRate = Find達成率月薪(TmpCode, Tmp廚房達成率)
        ElseIf InStr(TmpStr環保部門, "'" & TmpDeptCode & "'") > 0 Then
            InspectionRate = Find達成率月薪(TmpCode, Tmp環保班達成率)
        ElseIf InStr(TmpStr裁品部門, "'" & TmpDeptCode & "'") Then
            ' This branch uses the month's single BASE_CropQuality score unchanged.
            InspectionRate = Tmp裁品達成率
        ElseIf InStr(TmpStr機修部門, "'" & TmpDeptCode & "'") Then
            ' Find達成率月薪 divides by 100, so multiplying back restores the raw BASE_MachineRepair
            ' score; for example, 85 stays 85.
            InspectionRate = Find達成率月薪(TmpCode, Tmp機修達成率) * 100
        ElseIf InStr("06", TmpTypeCode) > 0 Then
            InspectionRate = FindTmp計薪手工部門達成率月薪(TmpIndex, TmpCode, Tmp計薪手工部門達成率, Tmp月薪, Tmp計薪)
        End If
        Return InspectionRate
    End Function
    ''' <summary>
    ''' Averages the stored RateReached of every employee in the same department as row TmpIndex,
    ''' caps the average at 1, and returns 0 for a department with no members. Members without a
    ''' rate row count in the divisor but add nothing to the sum.
    ''' </summary>
    Public Shared Function FindTmp計薪手工部門達成率月薪(ByVal TmpIndex As Integer, ByVal TmpCode As String, ByVal Tmp達成率 As DataTable, ByVal Tmp月薪 As DataTable, ByVal Tmp計薪 As DataTable) As Double
        Dim Index, key As Integer
        Dim TmpReachedRate As Double
        Dim 算的人數 As Double = 0
        TmpReachedRate = 0
        Dim datatable手工 As DataTable = Find月薪手工人員對應的部門人數(TmpIndex, TmpCode, Tmp月薪, Tmp計薪)
        For Index = 0 To datatable手工.Rows.Count - 1
            For key = 0 To Tmp達成率.Rows.Count - 1
                If datatable手工.Rows(Index).Item("Code").ToString.Trim() = Tmp達成率.Rows(key).Item("Code").ToString.Trim() And datatable手工.Rows(Index).Item("Code").ToString.Trim() <> "" Then
                    算的人數 = 算的人數 + Tmp達成率.Rows(key).Item("RateReached")
                End If
            Next
        Next
        If datatable手工.Rows.Count = 0 Then
            Return 0
        End If
        ' Rates 0.9, 1.1 and 0.8 plus one member with no row give 2.8 / 4 = 0.7, while an average
        ' of 1.2 is cut to 1.
        TmpReachedRate = IIf(算的人數 / datatable手工.Rows.Count > 1, 1, 算的人數 / datatable手工.Rows.Count)

        Return TmpReachedRate
    End Function
    ''' <summary>
    ''' Collects codes from Tmp計薪 whose DeptCode equals the roster DeptCode of row TmpIndex in
    ''' Tmp月薪. The roster value, not the month-adjusted department, decides the match.
    ''' </summary>
    Public Shared Function Find月薪手工人員對應的部門人數(ByVal TmpIndex As Integer, ByVal TmpCode As String, ByVal Tmp月薪 As DataTable, ByVal Tmp計薪 As DataTable) As DataTable
        Dim Index As Integer
        Dim TmpDeptCode As String
        Dim Tmp計薪月薪 As New DataTable
        Dim table As New DataTable
        table.Columns.Add(New Data.DataColumn("code", GetType(System.String)))
        TmpDeptCode = Tmp月薪.Rows(TmpIndex).Item("DeptCode").ToString.Trim()
        For Index = 0 To Tmp計薪.Rows.Count - 1
            If TmpDeptCode = Tmp計薪.Rows(Index).Item("DeptCode").ToString.Trim Then
                table.Rows.Add(table.NewRow())
                table.Rows(table.Rows.Count - 1).Item("code") = Tmp計薪.Rows(Index).Item("Code").ToString.Trim
            End If
        Next
        Return table
    End Function
    ''' <summary>
    ''' The first matching code with a non-empty Score returns Score / 100; otherwise the function
    ''' returns the default 0.
    ''' </summary>
    Public Shared Function Find達成率月薪(ByVal TmpCode As String, ByVal Tmp達成率 As DataTable) As Double
        Dim Index As Integer
        Dim InspectionRate As Double = 0
        For Index = 0 To Tmp達成率.Rows.Count - 1
            If Tmp達成率.Rows(Index).Item("Code").ToString.Trim() = TmpCode.Trim() Then
                If Tmp達成率.Rows(Index).Item("Score").ToString.Trim() <> "" Then
                    InspectionRate = Tmp達成率.Rows(Index).Item("Score") / 100
                    Return InspectionRate
                End If
            End If
        Next
    End Function
    ''' <summary>
    ''' ReachedRate from the last matching row, with an empty value treated as 0. It is used as
    ''' stored, without dividing by 100.
    ''' </summary>
    Public Shared Function Find樣品達成率月薪(ByVal TmpCode As String, ByVal Tmp樣品達成率 As DataTable) As Double
        Dim index As Integer
        Dim 得到樣品課達成率比率 As Double = 0
        For index = 0 To Tmp樣品達成率.Rows.Count - 1
            If Tmp樣品達成率.Rows(index).Item("CODE").ToString.Trim() = TmpCode.Trim() Then
                得到樣品課達成率比率 = IIf(Tmp樣品達成率.Rows(index).Item("ReachedRate").ToString() = "", 0, Tmp樣品達成率.Rows(index).Item("ReachedRate"))
            End If
        Next
        Return 得到樣品課達成率比率
    End Function


    ''' <summary>
    ''' With a positive achievement rate, overtime = (max(300, the job's spec HighestOvertime) + 50
    ''' per extra day), scaled by rate and Arate, each capped at 1. Without one, overtime = extra
    ''' days * hourly rate * 8. Spec 0 with 2 extra days, rate 0.9 and Arate 1 gives 400 * 0.9 =
    ''' 360; rate 0 with an hourly rate of 20 gives 2 * 20 * 8 = 320.
    ''' </summary>
    Public Shared Function COvertimeM月薪(ByVal TmpDeptCode As String, ByVal TmpTYPECODE As String, ByVal Tmp出勤天數 As Double, ByVal Tmp應出勤天數 As Double, ByVal Tmp出勤率 As Double, ByVal Tmp達成率 As Double, ByVal Tmp時薪 As Double) As Double
        ' Negative extra days are floored at 0, so working under the schedule earns no overtime.
        Dim 出勤時數 As Double = Math.Max(Tmp出勤天數 - Tmp應出勤天數, 0)  '出勤時樹
        Dim COvertimeM As Double
        Dim HighestOvertime As Double = 0

        HighestOvertime = Get樣品課封頂加班費(TmpTYPECODE)
        If Tmp達成率 > 0 Then
            COvertimeM = (Math.Max(300, HighestOvertime) + 50 * 出勤時數) * IIf(Tmp達成率 > 1, 1, Tmp達成率) * IIf(Tmp出勤率 > 1, 1, Tmp出勤率)
            COvertimeM = Math.Min(COvertimeM, Math.Max(300, HighestOvertime) + 50 * 出勤時數)
        Else
            COvertimeM = 出勤時數 * Tmp時薪 * 8
        End If
        Return COvertimeM
    End Function


    ''' <summary>
    ''' Returns the first Score in the named table for the month, or 0 when there is none. TmpTable
    ''' is inserted into the SQL as the table name.
    ''' </summary>
    Public Shared Function Get裁品品管達成率(ByVal TmpTable As String, ByVal TmpDate As String) As Double
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        Dim Tmp比率 As Double = 0
        SqlString = "SELECT Score from " & TmpTable & " where Date = @TmpDate"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, SqlString)
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        If DvPad.Count > 0 Then
            Tmp比率 = DvPad.Item(0)("Score")
        End If
        Return Tmp比率
    End Function

    ''' <summary>
    ''' Per-employee ReachedRate for the month, with duplicate rows removed.
    ''' </summary>
    Public Shared Function Get樣品課達成率(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        SqlString = "select CODE,ReachedRate from SampleDeptReachedRate where Date = @TmpDate"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, SqlString)
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "CODE", "ReachedRate")
    End Function
    ''' <summary>
    ''' Per-employee Score from the named table for the month; the four callers pass fixed table
    ''' names.
    ''' </summary>
    Public Shared Function GetShare達成率(ByVal TmpTable As String, ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstrASO, "select Code,Score from " & TmpTable & " where Date=@TmpDate")
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "Code", "Score")
    End Function
    ''' <summary>
    ''' Stored version 2 piece-rate achievements for the month, which FindTmp計薪手工部門達成率月薪 averages
    ''' per department.
    ''' </summary>
    Public Shared Function Get計薪手工部門達成率(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource2 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstrASO, "Select Code,RateReached from PieceRateWorkers where version=2 and Date=@TmpDate")
        SqlDataSource2.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource2.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "Code", "RateReached")
    End Function


    ''' <summary>
    ''' Spec HighestOvertime for the job code, taken at the latest date on which that code has a
    ''' spec row, independent of the pay month. It is 0 when the code has no row.
    ''' </summary>
    Public Shared Function Get樣品課封頂加班費(ByVal TmpJOB_CODE As String) As Double
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, _
                                                                     "select HighestOvertime from CadresValuebonusSpec where Date = " & _
                                                                     "(select max(date) from CadresValuebonusSpec where JOB_CODE = @JOB_CODE) and JOB_CODE = @JOB_CODE")
        SqlDataSource1.SelectParameters.Add("JOB_CODE", TmpJOB_CODE)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        If DvPad.Count > 0 Then
            Return DvPad.Item(0)("HighestOvertime")
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Returns 0 when an achievement rate exists. Otherwise it returns 100 scaled by Arate and
    ''' capped at 100, except for codes in TmpStr品管部門, 6005, 5301 and TmpStr樣品部門, which get 0. For
    ''' example, Arate 0.9 gives 90.
    ''' </summary>
    Public Shared Function CForceBonus月薪(ByVal TmpDeptCODE As String, ByVal Tmp出勤率 As Double, ByVal Tmp達成率 As Double) As Double
        Dim 總額 As Double = 0
        If Tmp達成率 > 0 Then
        Else
            If InStr("," & TmpStr品管部門 & ",'6005','5301'," & TmpStr樣品部門 & ",", "'" & TmpDeptCODE & "'") = 0 Then
                總額 = Math.Min(100 * Tmp出勤率, 100)
            End If
        End If
        Return 總額
    End Function

    ''' <summary>
    ''' The first row for the code decides: its TmpField value to two decimals, or 0 when that value
    ''' is empty. No row also gives 0.
    ''' </summary>
    Public Shared Function Find應發調整月薪(ByVal code As String, ByVal Tmptable應發調整 As DataTable, ByVal TmpField As String) As Double
        Dim Index As Integer
        Dim 總額 As Double = 0
        For Index = 0 To Tmptable應發調整.Rows.Count - 1
            If Tmptable應發調整.Rows(Index).Item("code").ToString.Trim() = code.Trim() Then
                If Tmptable應發調整.Rows(Index).Item(TmpField).ToString <> "" Then
                    總額 = Tmptable應發調整.Rows(Index).Item(TmpField)
                    Return Format(總額, "0.00")
                Else
                    Return 0
                End If
            End If
        Next
        Return Format(總額, "0.00")
    End Function

#End Region

    ''' <summary>
    ''' Builds one PayChargeDataTable row per row of TmpTableX, which must already be a computed pay
    ''' table: it reads Adays, Fulldays, Arate, PayType, Hire_Date1, Hire_Date2, Job_TypeCode, and
    ''' Ppay or Smoney. Each deduction comes from its own lookup, and WTotal sums all fifteen
    ''' deduction columns. Tmp社保金額 and Tmp退廠證 override social security and offset the card charge
    ''' for every row. Tmp是否為當月 zeroes Ginsurance and replaces the stored cabinet charge.
    ''' </summary>
    Public Shared Function TransTable離職扣款(ByVal TmpType As String, ByVal TmpTableX As System.Data.DataTable, ByVal Tmp是否為當月 As Boolean, ByVal YearMonth As String, Optional ByVal Tmp社保金額 As String = "0", Optional ByVal Tmp退廠證 As String = "0") As System.Data.DataTable
        Dim Index As Integer
        Dim Table As New DataSet1.PayChargeDataTable
        ' Monthly late counts and absence hours per employee code, scanned once for each row.
        Dim Tmp遲到和礦工 As DataTable = Get礦工和遲到(YearMonth)

        ' Comma-prefixed list of in-service cadre codes, such as ",A1,B2", used to exempt cadres
        ' from NAttendance.
        Dim Tmp幹部工號名單 As String = Get幹部人員工號名單(YearMonth)
        Dim Tmp定新資料之全勤 As DataTable = GetBasePaid定薪全勤(YearMonth)

        Dim datatable月薪底標資料 As DataTable = GetBasePaidWagePaper(YearMonth)

        For Index = 0 To TmpTableX.Rows.Count - 1
            Table.Rows.Add(Table.NewRow())
            ' Tmp退廠證 arrives as text and GetFcard converts it with CDbl, so it must be numeric.
            Table.Rows(Index).Item("Fcard") = GetFcard(TmpTableX.Rows(Index).Item("CODE"), Tmp退廠證, YearMonth)
            Table.Rows(Index).Item("Fcolthes") = GetFcolthes(TmpTableX.Rows(Index).Item("CODE"), YearMonth)
            ' Meal charge is 60 (30 days' worth) once Adays reaches 25 or the full-day count;
            ' otherwise it is Adays * 2. For example, 20 days out of 26 gives 40.
            Table.Rows(Index).Item("Meals") = IIf(TmpTableX.Rows(Index).Item("Adays") >= 25 Or TmpTableX.Rows(Index).Item("Adays") >= TmpTableX.Rows(Index).Item("Fulldays"), 30, TmpTableX.Rows(Index).Item("Adays")) * 2
            ' Hostel charge for InPlaces 內宿. In the current month it becomes Adays * 0.5, whatever
            ' amount is stored.
            Table.Rows(Index).Item("cabinet") = Getcabinet(TmpTableX.Rows(Index).Item("CODE"), YearMonth, Tmp是否為當月, TmpTableX.Rows(Index).Item("Adays"))
            Table.Rows(Index).Item("CouplesRoom") = GetCouplesRoom(TmpTableX.Rows(Index).Item("CODE"), YearMonth)
            ' The current-month flag passed here compares only the month number with the system
            ' clock and ignores the year.
            Table.Rows(Index).Item("Absenteeism") = CAbsenteeism扣款(TmpType, TmpTableX.Rows(Index).Item("CODE"), Tmp遲到和礦工, TmpTableX, TmpTableX.Rows(Index).Item("Adays"), CInt(YearMonth.Substring(4, 2)) = Date.Now.Month)
            ' The late charge is a share of the full-attendance amount, set by the number of late
            ' arrivals.
            Table.Rows(Index).Item("Late") = CLate扣款(TmpTableX.Rows(Index).Item("CODE"), Tmp定新資料之全勤, Tmp遲到和礦工, TmpTableX, Index, PayrollDataAccess.GetPayDate(YearMonth), YearMonth)
            ' Non-attendance charge = (1 - Arate) * Bpaid, applied to employees below full
            ' attendance who are neither 計件 nor in the cadre list; Arate 0.9 with Bpaid 2000 gives
            ' 200. Wrapping the code in commas makes the cadre test an exact-code match.
            Table.Rows(Index).Item("NAttendance") = IIf(1 - TmpTableX.Rows(Index).Item("Arate") > 0, IIf(TmpTableX.Rows(Index).Item("PayType").ToString.Trim() <> "計件" And InStr(Tmp幹部工號名單 & ",", "," & TmpTableX.Rows(Index).Item("CODE").ToString.Trim() & ",") = 0, (1 - TmpTableX.Rows(Index).Item("Arate")) * CBpaid月薪(TmpTableX.Rows(Index).Item("CODE"), datatable月薪底標資料), 0), 0)

            Table.Rows(Index).Item("Fine") = GetFine(TmpTableX.Rows(Index).Item("CODE"), YearMonth)
            ' The override amount wins whenever it is above zero.
            Table.Rows(Index).Item("SocialSecurity") = GetSocialSecurity(TmpTableX.Rows(Index).Item("CODE"), Tmp社保金額, YearMonth)
            Table.Rows(Index).Item("Ginsurance") = CGinsurance(TmpTableX.Rows(Index).Item("Hire_Date1"), Tmp是否為當月)
            Table.Rows(Index).Item("Ucard") = GetUcard(TmpTableX.Rows(Index).Item("CODE"), YearMonth)
            ' Clones the schema and imports just this row, so that CTAX扣款 can read it as Rows(0).
            Dim Tmp單筆資料 As DataTable = TmpTableX.Clone()
            Tmp單筆資料.ImportRow(TmpTableX.Rows(Index))
            Table.Rows(Index).Item("Tax") = CTAX扣款(Tmp單筆資料)
            Table.Rows(Index).Item("Borrowing") = BorrowPaid(TmpTableX.Rows(Index).Item("CODE"), YearMonth)
            Table.Rows(Index).Item("Other") = 0
            ' Adds every deduction; Other is 0, and Fcard may be negative after the offset.
            Table.Rows(Index).Item("WTotal") = Table.Rows(Index).Item("Fcard") + Table.Rows(Index).Item("Fcolthes") + Table.Rows(Index).Item("Meals") + Table.Rows(Index).Item("cabinet") + Table.Rows(Index).Item("CouplesRoom") + Table.Rows(Index).Item("Absenteeism") + Table.Rows(Index).Item("Late") + Table.Rows(Index).Item("NAttendance") + Table.Rows(Index).Item("Fine") + Table.Rows(Index).Item("SocialSecurity") + Table.Rows(Index).Item("Ginsurance") + Table.Rows(Index).Item("Ucard") + Table.Rows(Index).Item("Tax") + Table.Rows(Index).Item("Borrowing") + Table.Rows(Index).Item("Other")
            Table.Rows(Index).Item("Date") = YearMonth
        Next
        Return Table
    End Function
    ''' <summary>
    ''' Sums the month's FactoryCard Debit entries equal to 35 for the code, then subtracts Tmp退廠證.
    ''' The offset is applied even when there is no row, so the result can be negative.
    ''' </summary>
    Public Shared Function GetFcard(ByVal Code As String, ByVal Tmp退廠證 As String, ByVal TmpDate As String) As Double
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        SqlString = "SELECT  Total = sum(Debit)  from FactoryCard where  date = @TmpDate and code =@Code and Debit =35  group by code"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, SqlString)
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        SqlDataSource1.SelectParameters.Add("Code", Code)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        If DvPad.Count > 0 Then
            Return IIf(Trim(DvPad.Item(0)("Total").ToString) = "", 0, Trim(DvPad.Item(0)("Total").ToString)) - CDbl(Tmp退廠證)
        Else
            Return 0 - CDbl(Tmp退廠證)
        End If
    End Function
    ''' <summary>
    ''' Sum of factory clothes money for the code and month; no row or a null sum gives 0.
    ''' </summary>
    Public Shared Function GetFcolthes(ByVal Code As String, ByVal TmpDate As String) As Double
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        SqlString = "SELECT Total = sum(MONEY)  from FactoryClothes where  date = @TmpDate and code =@Code group by code"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, SqlString)
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        SqlDataSource1.SelectParameters.Add("Code", Code)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        If DvPad.Count > 0 Then
            Return IIf(Trim(DvPad.Item(0)("Total").ToString) = "", 0, Trim(DvPad.Item(0)("Total").ToString))
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Stored 內宿 hostel money for the code and month. When Tmp是否為當月 is True, the result is instead
    ''' Adays * 0.5 (22 days gives 11), whatever is stored.
    ''' </summary>
    Public Shared Function Getcabinet(ByVal Code As String, ByVal TmpDate As String, ByVal Tmp是否為當月 As Boolean, ByVal Tmp出勤天數 As Double) As Double
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        Dim TmpCabinet As Double
        SqlString = "SELECT MONEY  from Hostel where  date = @TmpDate and code =@Code and InPlaces = '內宿'"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, SqlString)
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        SqlDataSource1.SelectParameters.Add("Code", Code)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        If DvPad.Count > 0 Then
            TmpCabinet = IIf(Trim(DvPad.Item(0)("MONEY").ToString) = "", 0, Trim(DvPad.Item(0)("MONEY").ToString))
        Else
            TmpCabinet = 0
        End If

        If Tmp是否為當月 = True Then
            TmpCabinet = Tmp出勤天數 * 0.5
        End If

        Return TmpCabinet

    End Function

    ''' <summary>
    ''' Stored 夫妻房 hostel money for the code and month, or 0 when there is none.
    ''' </summary>
    Public Shared Function GetCouplesRoom(ByVal Code As String, ByVal TmpDate As String) As Double
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        SqlString = "SELECT MONEY  from Hostel where  date = @TmpDate and code =@Code and InPlaces = '夫妻房'"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, SqlString)
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        SqlDataSource1.SelectParameters.Add("Code", Code)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        If DvPad.Count > 0 Then
            Return IIf(Trim(DvPad.Item(0)("MONEY").ToString) = "", 0, Trim(DvPad.Item(0)("MONEY").ToString))
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Fines (cfje) summed for the code over the calendar month of TmpDate from the employee
    ''' database; no row gives 0.
    ''' </summary>
    Public Shared Function GetFine(ByVal Code As String, ByVal TmpDate As String) As Double
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        SqlString = "SELECT cfje=sum(Q.cfje),Code=E.Code FROM EmpChengFa Q" & _
        " LEFT JOIN ZlEmployee E ON Q.EmpID=E.ID" & _
        " where year(Q.FDate) =" & CInt(TmpDate.Substring(0, 4)) & " and month(Q.FDate)=" & CInt(TmpDate.Substring(4, 2)) & "and E.Code = @Code group by E.Code"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstr, SqlString)
        SqlDataSource1.SelectParameters.Add("Code", Code)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        If DvPad.Count > 0 Then '本月有 就只抓本月的金額
            Return IIf(Trim(DvPad.Item(0)("cfje").ToString) = "", 0, Trim(DvPad.Item(0)("cfje").ToString))
        Else
            '本月沒有就0
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Sum of the month's FactoryCard Debit entries equal to 30 for the code, or 0 when there are
    ''' none.
    ''' </summary>
    Public Shared Function GetUcard(ByVal Code As String, ByVal TmpDate As String) As Double
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        SqlString = "SELECT  Total =sum(Debit)  from FactoryCard where  date = @TmpDate and code =@Code and Debit =30  group by code"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, SqlString)
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        SqlDataSource1.SelectParameters.Add("Code", Code)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        If DvPad.Count > 0 Then
            Return IIf(Trim(DvPad.Item(0)("Total").ToString) = "", 0, Trim(DvPad.Item(0)("Total").ToString))
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Repayment taken from the first BASE_Borrow row for the code and month; any further rows are
    ''' not read.
    ''' </summary>
    Public Shared Function BorrowPaid(ByVal Code As String, ByVal TmpDate As String) As Double
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        SqlString = "SELECT Money from BASE_Borrow where  date = @TmpDate and code =@Code"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, SqlString)
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        SqlDataSource1.SelectParameters.Add("Code", Code)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        If DvPad.Count > 0 Then
            Return IIf(Trim(DvPad.Item(0)("Money").ToString) = "", 0, Trim(DvPad.Item(0)("Money").ToString))
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Sums late count (ChiDaoCs) and absence hours (KgSj) per employee for the month, with nulls
    ''' as 0. The Kq_Bzdy and ZlDept joins contribute no columns.
    ''' </summary>
    Public Shared Function Get礦工和遲到(ByVal Tmpdate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        SqlString = "SELECT e.code,e.Name, " & _
                    "ChiDaoCs =SUM(IsNull(ChiDaoCs,0)), " & _
                    "KgSj =SUM(IsNull(KgSj,0)) " & _
                    "FROM Kq_ResultD Q " & _
                    "INNER JOIN ZlEmployee E ON Q.EmpID = E.ID " & _
                    "LEFT JOIN Kq_Bzdy B ON Q.BzdyID=B.ID " & _
                    "LEFT JOIN ZlDept D ON E.Dept = D.Code " & _
                    "WHERE  year(Q.fdate) =" & CInt(Tmpdate.Substring(0, 4)) & " and month(Q.fdate)=" & CInt(Tmpdate.Substring(4, 2)) & " GROUP BY e.code,e.Name  "
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstr, SqlString)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "CODE", "NAME", "ChiDaoCs", "KgSj")
    End Function
    ''' <summary>
    ''' Returns the last matching worktime, converted with CInt (which rounds) and then rounded
    ''' again. An empty value for the code returns 0 immediately.
    ''' </summary>
    Public Shared Function CGETNWORKTIME扣款(ByVal Code As String, ByVal TmpTable As DataTable) As Integer
        Dim Index As Integer
        Dim WorkTime As Double
        For Index = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(Index).Item("CODE").ToString.Trim() = Code.Trim() Then
                If TmpTable.Rows(Index).Item("worktime").ToString <> "" Then
                    WorkTime = CInt(TmpTable.Rows(Index).Item("worktime"))
                Else
                    Return 0
                End If
            End If
        Next
        Return Math.Round(WorkTime)
    End Function
    ''' <summary>
    ''' Computes tax on Ppay, or on Smoney when the row has no Ppay column, in which case the lookup
    ''' throws and the Catch switches columns. 3500 is subtracted, the remainder is taxed in bands
    ''' with quick deductions, and the result is capped at 50.
    ''' </summary>
    Public Shared Function CTAX扣款(ByVal Tmp薪資資料 As DataTable) As Double
        Dim Ppay As Double
        Dim 薪資 As Double
        Dim 扣款 As Double
        Try
            Ppay = Tmp薪資資料.Rows(0).Item("Ppay")
        Catch ex As Exception
            Ppay = Tmp薪資資料.Rows(0).Item("Smoney")
        End Try
        薪資 = Ppay - 3500
        ' Bands: up to 1500 at 3%; up to 4500 at 10% - 105; up to 9000 at 20% - 555; up to 35000
        ' at 25% - 1005. Outside (0, 35000] nothing is set and 0 is returned. Ppay 5000 gives 1500
        ' * 0.03 = 45, while Ppay 6000 gives 2500 * 0.1 - 105 = 145, which is capped to 50.
        If 薪資 > 0 And 薪資 <= 1500 Then
            扣款 = 薪資 * 0.03
        ElseIf 薪資 > 1500 And 薪資 <= 4500 Then
            扣款 = 薪資 * 0.1 - 105
        ElseIf 薪資 > 4500 And 薪資 <= 9000 Then
            扣款 = 薪資 * 0.2 - 555
        ElseIf 薪資 > 9000 And 薪資 <= 35000 Then
            扣款 = 薪資 * 0.25 - 1005
        End If
        Return IIf(扣款 > 50, 50, 扣款)
    End Function
    ''' <summary>
    ''' Absence charge is 0 for TmpType 幹部 or for the current month. Otherwise it is daily pay
    ''' (Bpaid, or TCinvestment, divided by Adays) per 8.5-hour day, times absence hours, times 3.
    ''' </summary>
    Public Shared Function CAbsenteeism扣款(ByVal TmpType As String, ByVal Code As String, ByVal TmpTable As DataTable, ByVal TmpTable2 As DataTable, ByVal Tmp出勤天數 As Double, ByVal Tmp當月份 As Boolean) As Double
        Dim Index As Integer
        Dim 國定假日 As Double
        Dim Bpaid錢 As Double
        Dim Absenteeism As Double
        If TmpType.Trim() = "幹部" Then
            Return 0
        Else
            ' The first pass stores the KgSj absence hours for the code in 國定假日; an empty value
            ' returns 0.
            For Index = 0 To TmpTable.Rows.Count - 1
                If TmpTable.Rows(Index).Item("CODE").ToString.Trim() = Code.Trim() Then
                    If TmpTable.Rows(Index).Item("KgSj").ToString <> "" Then
                        國定假日 = TmpTable.Rows(Index).Item("KgSj")
                    Else
                        Return 0
                    End If
                End If
            Next
            ' The second pass takes Bpaid from the pay table and falls back to TCinvestment when
            ' that table has no Bpaid column.
            For Index = 0 To TmpTable2.Rows.Count - 1
                If TmpTable2.Rows(Index).Item("CODE").ToString.Trim() = Code.Trim() Then
                    Try
                        Bpaid錢 = TmpTable2.Rows(Index).Item("Bpaid")
                    Catch ex As Exception
                        Bpaid錢 = TmpTable2.Rows(Index).Item("TCinvestment")
                    End Try
                End If
            Next
            ' Each division rounds to two decimals. Bpaid 2600 over 26 days is 100, divided by 8.5
            ' is 11.76, and 2 hours give 11.76 * 2 * 3 = 70.56. A zero Bpaid or Adays gives 0.
            Absenteeism = IIf(Tmp當月份 = True, 0, Carate扣款(Carate扣款(Bpaid錢, Tmp出勤天數), 8.5) * 國定假日 * 3)
            Return Absenteeism
        End If
    End Function
    ''' <summary>
    ''' Builds a comma-prefixed list of in-service cadre codes with a PyDate bound from
    ''' TransLastDateNO(TmpDate, 1). An empty result gives an empty string.
    ''' </summary>
    Public Shared Function Get幹部人員工號名單(ByVal TmpDate As String) As String
        Dim Index As Integer
        Dim UserID As String = ""
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstr, strSql多項在職人員資料幹部扣款 & " and Q.PyDate <@PyDate")
        SqlDataSource1.SelectParameters.Add("PyDate", CStr(PayrollDataAccess.TransLastDateNO(TmpDate, 1)))
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        If DvPad.Count > 0 Then
            For Index = 0 To DvPad.Count - 1
                ' Each code is prefixed with a comma; callers then add a trailing comma and search
                ' for ",code," so that partial codes do not match.
                UserID = UserID + "," & IIf(Trim(DvPad.Item(Index)("code").ToString) = "", 0, Trim(DvPad.Item(Index)("code").ToString))
            Next
        Else
            Return ""
        End If
        Return UserID
    End Function
    ''' <summary>
    ''' Ratio rounded to two decimals, or 0 when either operand is zero.
    ''' </summary>
    Public Shared Function Carate扣款(ByVal Tmp1 As Double, ByVal Tmp2 As Double) As Double
        If Tmp1 = 0 Then
            Return 0
        ElseIf Tmp2 = 0 Then
            Return 0
        Else
            Return Format(Tmp1 / Tmp2, "0.00")
        End If
    End Function
    ''' <summary>
    ''' Late charge = the full-attendance amount times a share set by the late count. It reads
    ''' PayType, Job_TypeCode and Hire_Date2 from row Index of TmpTable2, and an empty late count
    ''' returns 0.
    ''' </summary>
    Public Shared Function CLate扣款(ByVal Code As String, ByVal TmpTable定薪全勤 As DataTable, ByVal TmpTable As DataTable, ByVal TmpTable2 As DataTable, ByVal Index As Integer, ByVal PayDate As Date, ByVal TmpDate As String) As Double
        Dim KEY As Integer
        Dim 全勤錢 As Double
        Dim 遲到的次數 As Double
        Dim LateCharge As Double
        For KEY = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(KEY).Item("CODE").ToString.Trim() = Code.Trim() Then
                If TmpTable.Rows(KEY).Item("ChiDaoCs").ToString <> "" Then
                    遲到的次數 = TmpTable.Rows(KEY).Item("ChiDaoCs")
                Else
                    Return 0
                End If
            End If
        Next
        ' 計件 rows use a flat full-attendance amount of 50.
        If TmpTable2.Rows(Index).Item("PayType").ToString.Trim() = "計件" Then
            全勤錢 = 50
        Else
            ' Cadre job codes (found by a substring test against the SQL list text) use 50 within
            ' 195 days of Hire_Date2 and 150 after that; everyone else uses the BasePaid Fbonus.
            If InStr(strSqlEmployee幹部工種名稱, TmpTable2.Rows(Index).Item("Job_TypeCode")) > 0 Then
                全勤錢 = IIf(DateDiff(DateInterval.Day, TmpTable2.Rows(Index).Item("Hire_Date2"), PayDate) < 195, 50, 150)
            Else
                全勤錢 = FindCreated定薪獨立新增(Code, TmpTable定薪全勤, "Fbonus", TmpDate)  'BasePaid表
            End If
        End If
        ' Shares: 4 or more late arrivals cost 100%, 3 cost 60%, 2 cost 30% and 1 costs 10%. With
        ' an amount of 150, two late arrivals cost 45.
        If 遲到的次數 >= 4 Then
            LateCharge = 全勤錢
        ElseIf 遲到的次數 = 3 Then
            LateCharge = 全勤錢 * 0.6
        ElseIf 遲到的次數 = 2 Then
            LateCharge = 全勤錢 * 0.3
        ElseIf 遲到的次數 = 1 Then
            LateCharge = 全勤錢 * 0.1
        Else
            LateCharge = 0
        End If
        Return LateCharge
    End Function
    ''' <summary>
    ''' A positive override wins; otherwise the result is the Charge of the first SocialSecurity row
    ''' for the code and month, or 0.
    ''' </summary>
    Public Shared Function GetSocialSecurity(ByVal Code As String, ByVal Tmp社保金額 As Double, ByVal TmpDate As String) As Double
        If Tmp社保金額 > 0 Then
            Return Tmp社保金額
        Else
            Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
            Dim SqlStr As String = "SELECT * FROM SocialSecurity where date =@TmpDate"
            Dim ArrayList2 As New ArrayList
            SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, SqlStr & " and code =@Code")
            SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
            SqlDataSource1.SelectParameters.Add("Code", Code)
            Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
            If DvPad.Count > 0 Then
                Return IIf(Trim(DvPad.Item(0)("Charge").ToString) = "", 0, DvPad.Item(0)("Charge"))
            Else
                Return 0
            End If
        End If
    End Function
    ''' <summary>
    ''' Group insurance is 20 for employees hired less than 365 days before now and 2 otherwise. It
    ''' is 0 in the current month. TmpDate carries the hire date.
    ''' </summary>
    Public Shared Function CGinsurance(ByVal TmpDate As String, ByVal Tmp是否為當月 As Boolean) As Double
        Dim Ginsurance As Integer
        If Now.Subtract(TmpDate).Days < 365 Then
            Ginsurance = 20
        Else
            Ginsurance = 2
        End If
        If Tmp是否為當月 = True Then
            Ginsurance = 0
        End If
        Return Ginsurance
    End Function
    ''' <summary>
    ''' Merges a piece-rate employee's current-month pay and deduction rows with the previous
    ''' month's into a two-row SeparationWageMergeDataTable, with row 0 for the current month and
    ''' row 1 for the previous one. Each input is read only at Rows(0), so each must hold that one
    ''' employee's row. Every merge row starts as a copy of the deduction row, then its identity
    ''' fields are overwritten and pay is recomputed: TCinvestment by the base-pay floor, smoney =
    ''' TCinvestment + Fbonus, and Tpay = smoney - WTotal.
    ''' </summary>
    Public Shared Function TransTableToMonthPiece(ByVal TmpTable當月 As DataTable, ByVal Tmp當月扣款 As DataTable, ByVal TmpTable上月 As DataTable, ByVal Tmp上月扣款 As DataTable, ByVal YearMonth As String) As DataTable
        Dim I As Integer
        Dim Table As New DataSet2.SeparationWageMergeDataTable
        ' The loop runs exactly twice. Rows(0) and Rows(1) exist only because Table starts empty
        ' and ImportRow appends one row on each pass.
        For I = 0 To 1
            If I = 0 Then
                ' ImportRow copies the values of columns whose names match the deduction table's,
                ' bringing WTotal and the individual deductions along.
                Table.ImportRow(Tmp當月扣款.Rows(0))
                Table.Rows(0).Item("Date") = TmpTable當月.Rows(0).Item("date")
                Table.Rows(0).Item("CODE") = TmpTable當月.Rows(0).Item("Code")
                Table.Rows(0).Item("name") = TmpTable當月.Rows(0).Item("name")
                Table.Rows(0).Item("DEPT") = TmpTable當月.Rows(0).Item("DEPT")
                Table.Rows(0).Item("JOB_TYPE") = TmpTable當月.Rows(0).Item("JOB_TYPE")
                Table.Rows(0).Item("PayType") = TmpTable當月.Rows(0).Item("PayType")
                Table.Rows(0).Item("Adays") = TmpTable當月.Rows(0).Item("Adays")
                ' Fbonus is re-read through GetFbonus (50 for 計件, otherwise from BasePaid) rather
                ' than copied from the pay row.
                Table.Rows(0).Item("Fbonus") = GetFbonus(Table.Rows(0).Item("CODE"), YearMonth, Table.Rows(0).Item("PayType"))
                ' For the current month, piece pay is floored by base pay prorated on Adays, as
                ' done in TransSmoney.
                Table.Rows(0).Item("TCinvestment") = TransSmoney(TmpTable當月, PayrollDataAccess.GetBasePaid(YearMonth))
                Table.Rows(0).Item("Bsalary") = 0
                Table.Rows(0).Item("Dallowance") = 0
                Table.Rows(0).Item("OvertimeM") = 0
                Table.Rows(0).Item("Obonus") = 0
                Table.Rows(0).Item("smoney") = Table.Rows(0).Item("TCinvestment") + Table.Rows(0).Item("Fbonus")
                Table.Rows(0).Item("Tpay") = Table.Rows(0).Item("smoney") - Tmp當月扣款.Rows(0).Item("WTotal")  '當月的扣款 
                Table.Rows(0).Item("Hire_Date1") = TmpTable當月.Rows(0).Item("PyDate")
                ' FbonusOUT shows the bonus only when Arate is not exactly 1.
                Table.Rows(0).Item("FbonusOUT") = TransFbonusOUT(Table.Rows(0).Item("Fbonus"), CDbl(TmpTable當月.Rows(0).Item("Arate")))
            End If
            If I = 1 Then
                Table.ImportRow(Tmp上月扣款.Rows(0))
                Table.Rows(1).Item("Date") = TmpTable上月.Rows(0).Item("date")
                Table.Rows(1).Item("CODE") = TmpTable上月.Rows(0).Item("Code")
                Table.Rows(1).Item("name") = TmpTable上月.Rows(0).Item("name")
                Table.Rows(1).Item("DEPT") = TmpTable上月.Rows(0).Item("DEPT")
                Table.Rows(1).Item("JOB_TYPE") = TmpTable上月.Rows(0).Item("JOB_TYPE")
                Table.Rows(1).Item("PayType") = TmpTable上月.Rows(0).Item("PayType")
                Table.Rows(1).Item("Adays") = TmpTable上月.Rows(0).Item("Adays")
                ' The previous row reads Fbonus for that row's own Date text rather than for
                ' YearMonth.
                Table.Rows(1).Item("Fbonus") = GetFbonus(Table.Rows(1).Item("CODE"), Table.Rows(1).Item("Date").ToString, Table.Rows(1).Item("PayType"))
                ' For the previous month, piece pay is floored by base pay times that month's
                ' Arate, with the base taken for YearMonth.
                Table.Rows(1).Item("TCinvestment") = TransSmoney上月(TmpTable上月, PayrollDataAccess.GetBasePaid(YearMonth), CDbl(TmpTable上月.Rows(0).Item("Arate")))
                Table.Rows(1).Item("Bsalary") = 0  '沒人員
                Table.Rows(1).Item("Dallowance") = 0
                Table.Rows(1).Item("OvertimeM") = 0
                Table.Rows(1).Item("Obonus") = 0
                Table.Rows(1).Item("smoney") = Table.Rows(1).Item("TCinvestment") + Table.Rows(1).Item("Fbonus")
                Table.Rows(1).Item("Tpay") = Table.Rows(1).Item("smoney") - Tmp上月扣款.Rows(0).Item("WTotal")
                Table.Rows(1).Item("Hire_Date1") = TmpTable上月.Rows(0).Item("PyDate")
                Table.Rows(1).Item("FbonusOUT") = TransFbonusOUT(Table.Rows(1).Item("Fbonus"), CDbl(TmpTable上月.Rows(0).Item("Arate")))
            End If
        Next
        Return Table
    End Function
    ''' <summary>
    ''' Same two-row merge for monthly-paid rows. TCinvestment is 0, Bsalary, Dallowance, OvertimeM
    ''' and Obonus are copied from the pay rows, smoney = Fbonus + Dallowance + Bsalary, and Tpay =
    ''' smoney - WTotal.
    ''' </summary>
    Public Shared Function TransTableToMonth(ByVal TmpTable當月 As DataTable, ByVal Tmp當月扣款 As DataTable, ByVal TmpTable上月 As DataTable, ByVal Tmp上月扣款 As DataTable, ByVal YearMonth As String) As DataTable
        Dim I As Integer
        Dim Table As New DataSet2.SeparationWageMergeDataTable
        For I = 0 To 1
            If I = 0 Then
                Table.ImportRow(Tmp當月扣款.Rows(0))
                Table.Rows(0).Item("Date") = TmpTable當月.Rows(0).Item("date")
                Table.Rows(0).Item("CODE") = TmpTable當月.Rows(0).Item("Code")
                Table.Rows(0).Item("name") = TmpTable當月.Rows(0).Item("name")
                Table.Rows(0).Item("DEPT") = TmpTable當月.Rows(0).Item("DEPT")
                Table.Rows(0).Item("JOB_TYPE") = TmpTable當月.Rows(0).Item("JOB_TYPE")
                Table.Rows(0).Item("PayType") = TmpTable當月.Rows(0).Item("PayType")
                Table.Rows(0).Item("Adays") = TmpTable當月.Rows(0).Item("Adays")
                Table.Rows(0).Item("Fbonus") = GetFbonus(Table.Rows(0).Item("CODE"), YearMonth, Table.Rows(0).Item("PayType"))
                Table.Rows(0).Item("TCinvestment") = 0
                Table.Rows(0).Item("Bsalary") = TmpTable當月.Rows(0).Item("Bsalary")
                Table.Rows(0).Item("Dallowance") = TmpTable當月.Rows(0).Item("Dallowance")
                Table.Rows(0).Item("OvertimeM") = TmpTable當月.Rows(0).Item("OvertimeM")
                Table.Rows(0).Item("Obonus") = TmpTable當月.Rows(0).Item("Obonus")

                ' Bsalary 2600 + Dallowance 400 + Fbonus 100 give 3100. OvertimeM and Obonus are
                ' carried on the row but are not part of smoney.
                Table.Rows(0).Item("smoney") = Table.Rows(0).Item("Fbonus") + Table.Rows(0).Item("Dallowance") + Table.Rows(0).Item("Bsalary")
                Table.Rows(0).Item("Tpay") = Table.Rows(0).Item("smoney") - Tmp當月扣款.Rows(0).Item("WTotal")
                Table.Rows(0).Item("Hire_Date1") = TmpTable當月.Rows(0).Item("PyDate").ToString
                Table.Rows(0).Item("FbonusOUT") = TransFbonusOUT(Table.Rows(0).Item("Fbonus"), CDbl(TmpTable當月.Rows(0).Item("Arate")))
            End If
            If I = 1 Then
                Table.ImportRow(Tmp上月扣款.Rows(0))
                Table.Rows(1).Item("Date") = TmpTable上月.Rows(0).Item("date")
                Table.Rows(1).Item("CODE") = TmpTable上月.Rows(0).Item("Code")
                Table.Rows(1).Item("name") = TmpTable上月.Rows(0).Item("name")
                Table.Rows(1).Item("DEPT") = TmpTable上月.Rows(0).Item("DEPT")
                Table.Rows(1).Item("JOB_TYPE") = TmpTable上月.Rows(0).Item("JOB_TYPE")
                Table.Rows(1).Item("PayType") = TmpTable上月.Rows(0).Item("PayType")
                Table.Rows(1).Item("Adays") = TmpTable上月.Rows(0).Item("Adays")
                Table.Rows(1).Item("Fbonus") = GetFbonus(Table.Rows(1).Item("CODE"), Table.Rows(1).Item("Date").ToString, Table.Rows(1).Item("PayType"))
                Table.Rows(1).Item("TCinvestment") = 0
                Table.Rows(1).Item("Bsalary") = TmpTable上月.Rows(0).Item("Bsalary")
                Table.Rows(1).Item("Dallowance") = TmpTable上月.Rows(0).Item("Dallowance")
                Table.Rows(1).Item("OvertimeM") = TmpTable上月.Rows(0).Item("OvertimeM")
                Table.Rows(1).Item("Obonus") = TmpTable上月.Rows(0).Item("Obonus")

                Table.Rows(1).Item("smoney") = Table.Rows(1).Item("Fbonus") + Table.Rows(1).Item("Bsalary") + Table.Rows(1).Item("Dallowance")
                Table.Rows(1).Item("Tpay") = Table.Rows(1).Item("smoney") - Tmp上月扣款.Rows(0).Item("WTotal")
                Table.Rows(1).Item("Hire_Date1") = TmpTable上月.Rows(0).Item("PyDate")
                Table.Rows(1).Item("FbonusOUT") = TransFbonusOUT(Table.Rows(1).Item("Fbonus"), TmpTable上月.Rows(0).Item("Arate"))
            End If
        Next
        Return Table
    End Function

    ''' <summary>
    ''' Two-row merge for cadre rows. The bonus columns and Smoney are copied as TransTable離職幹部
    ''' computed them, and Tpay = Smoney - WTotal.
    ''' </summary>
    Public Shared Function TransTableToValuebonus(ByVal TmpTable當月 As DataTable, ByVal Tmp當月扣款 As DataTable, ByVal TmpTable上月 As DataTable, ByVal Tmp上月扣款 As DataTable, ByVal YearMonth As String) As DataTable
        Dim I As Integer
        Dim Table As New DataSet2.TurnoverCadresValuebonusDataTable
        For I = 0 To 1
            If I = 0 Then
                Table.ImportRow(Tmp當月扣款.Rows(0))
                Table.Rows(0).Item("Date") = TmpTable當月.Rows(0).Item("date")
                Table.Rows(0).Item("CODE") = TmpTable當月.Rows(0).Item("Code")
                Table.Rows(0).Item("name") = TmpTable當月.Rows(0).Item("name")
                Table.Rows(0).Item("DEPT") = TmpTable當月.Rows(0).Item("DEPT")
                Table.Rows(0).Item("JOB_TYPE") = TmpTable當月.Rows(0).Item("JOB_TYPE")
                Table.Rows(0).Item("PayType") = TmpTable當月.Rows(0).Item("PayType")
                Table.Rows(0).Item("Fbonus") = TmpTable當月.Rows(0).Item("Fbonus")
                Table.Rows(0).Item("Svaluebonus") = TmpTable當月.Rows(0).Item("SValuebonus")
                Table.Rows(0).Item("MembersRatebonus") = TmpTable當月.Rows(0).Item("MembersRatebonus")
                Table.Rows(0).Item("RateValuebonus") = TmpTable當月.Rows(0).Item("RateValuebonus")
                Table.Rows(0).Item("SixSoneQbonus") = TmpTable當月.Rows(0).Item("SixSoneQbonus")
                Table.Rows(0).Item("HighestOvertime") = TmpTable當月.Rows(0).Item("HighestOvertime")
                Table.Rows(0).Item("Smoney") = TmpTable當月.Rows(0).Item("Smoney")
                Table.Rows(0).Item("Tpay") = Table.Rows(0).Item("smoney") - Tmp當月扣款.Rows(0).Item("WTotal")
                ' Both rows take Date1 from the previous-month table's Hire_Date1.
                Table.Rows(0).Item("Date1") = TmpTable上月.Rows(0).Item("Hire_Date1")

            End If
            If I = 1 Then
                Table.ImportRow(Tmp上月扣款.Rows(0))
                Table.Rows(1).Item("Date") = TmpTable上月.Rows(0).Item("date")
                Table.Rows(1).Item("CODE") = TmpTable上月.Rows(0).Item("Code")
                Table.Rows(1).Item("name") = TmpTable上月.Rows(0).Item("name")
                Table.Rows(1).Item("DEPT") = TmpTable上月.Rows(0).Item("DEPT")
                Table.Rows(1).Item("JOB_TYPE") = TmpTable上月.Rows(0).Item("JOB_TYPE")
                Table.Rows(1).Item("PayType") = TmpTable上月.Rows(0).Item("PayType")
                Table.Rows(1).Item("Fbonus") = TmpTable上月.Rows(0).Item("Fbonus")
                Table.Rows(1).Item("Svaluebonus") = TmpTable上月.Rows(0).Item("SValuebonus")
                Table.Rows(1).Item("MembersRatebonus") = TmpTable上月.Rows(0).Item("MembersRatebonus")
                Table.Rows(1).Item("RateValuebonus") = TmpTable上月.Rows(0).Item("RateValuebonus")
                Table.Rows(1).Item("SixSoneQbonus") = TmpTable上月.Rows(0).Item("SixSoneQbonus")
                Table.Rows(1).Item("HighestOvertime") = TmpTable上月.Rows(0).Item("HighestOvertime")
                Table.Rows(1).Item("Smoney") = TmpTable上月.Rows(0).Item("Smoney")
                Table.Rows(1).Item("Tpay") = Table.Rows(1).Item("smoney") - Tmp上月扣款.Rows(0).Item("WTotal")
                Table.Rows(1).Item("Date1") = TmpTable上月.Rows(0).Item("Hire_Date1")
            End If
        Next
        Return Table
    End Function

    ''' <summary>
    ''' Full-attendance bonus: 50 for 計件; otherwise the BasePaid Fbonus for TmpDate, then for the
    ''' previous month, else 0. A stored 0 counts as missing.
    ''' </summary>
    Public Shared Function GetFbonus(ByVal TmpCode As String, ByVal TmpDate As String, ByVal TyPe As String) As Double
        Dim Tmp全勤 As Double
        If TyPe.Trim = "計件" Then

            Tmp全勤 = 50
        Else
            Tmp全勤 = FindCreated全勤獨立新增(TmpCode, TmpDate)

            If Tmp全勤 > 0 Then
                Return Tmp全勤
            Else
                Tmp全勤 = FindCreated全勤獨立新增(TmpCode, PayrollDataAccess.TransLastDate(TmpDate, -1))

                If Tmp全勤 > 0 Then
                    Return Tmp全勤
                Else
                    Tmp全勤 = 0
                End If
            End If

        End If

        Return Tmp全勤
    End Function
    ''' <summary>
    ''' Returns 0 when attendance is exactly full (Arate = 1) and the bonus itself otherwise; an
    ''' Arate above 1 also returns the bonus.
    ''' </summary>
    Public Shared Function TransFbonusOUT(ByVal TmpFbonus As Double, ByVal TmpArate As Double) As Double
        If TmpArate = 1 Then
            Return 0
        Else
            Return TmpFbonus
        End If
    End Function
    ''' <summary>
    ''' Piece pay above base pay is kept. Below base pay, it is raised to base / 21.75 * Adays when
    ''' that is larger. Base 2175 with Adays 20 and piece pay 1800 gives 2000, while piece pay 2100
    ''' with 20 days stays 2100.
    ''' </summary>
    Public Shared Function TransSmoney(ByVal TmpTable As DataTable, ByVal Tmp底薪 As Double) As Double
        Dim Tmp計件或月薪底標XX As Double
        If TmpTable.Rows(0).Item("TCinvestment") > Tmp底薪 Then
            Tmp計件或月薪底標XX = TmpTable.Rows(0).Item("TCinvestment")
        End If
        If TmpTable.Rows(0).Item("TCinvestment") < Tmp底薪 Then
            If TmpTable.Rows(0).Item("adays") * (Tmp底薪 / 21.75) > TmpTable.Rows(0).Item("TCinvestment") Then
                Tmp計件或月薪底標XX = TmpTable.Rows(0).Item("adays") * (Tmp底薪 / 21.75)
            Else
                Tmp計件或月薪底標XX = TmpTable.Rows(0).Item("TCinvestment")
            End If
        End If

        Return Tmp計件或月薪底標XX
    End Function

    ''' <summary>
    ''' Previous-month version: below base pay the result is base * Arate, whatever the piece pay
    ''' was; base 2175 with Arate 0.8 gives 1740.
    ''' </summary>
    Public Shared Function TransSmoney上月(ByVal TmpTable As DataTable, ByVal Tmp底薪 As Double, ByVal Tmp出勤率 As Double) As Double
        Dim Tmp計件或月薪底標XX As Double
        If TmpTable.Rows(0).Item("TCinvestment") > Tmp底薪 Then
            Tmp計件或月薪底標XX = TmpTable.Rows(0).Item("TCinvestment")
        End If
        If TmpTable.Rows(0).Item("TCinvestment") < Tmp底薪 Then
            Tmp計件或月薪底標XX = Tmp底薪 * Tmp出勤率
        End If
        Return Tmp計件或月薪底標XX
    End Function
    ''' <summary>
    ''' Queries every BasePaid row for the date and returns the Fbonus of the last row whose code
    ''' matches, or 0 when none matches or the value is empty.
    ''' </summary>
    Public Shared Function FindCreated全勤獨立新增(ByVal Code As String, ByVal Tmpdate As String) As Double
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        SqlString = "select code,Fbonus,Bsalary,date from BasePaid  WHERE DATE = @TmpDate"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, SqlString)
        SqlDataSource1.SelectParameters.Add("TmpDate", Tmpdate)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Dim Index As Integer
        Dim Fbonus As Double
        For Index = 0 To DvPad.Count - 1
            If DvPad.Item(Index)("Code").ToString.Trim() = Code.Trim() Then
                Fbonus = IIf(DvPad.Item(Index)("Fbonus").ToString.Trim() = "", 0, DvPad.Item(Index)("Fbonus").ToString.Trim())
            End If
        Next
        Return Fbonus
    End Function
    ''' <summary>
    ''' Counts the month's days by trying CDate on year/month/1 through 31. Impossible days throw
    ''' and are skipped, so the count equals the month length. Parsing relies on the current culture
    ''' accepting the yyyy/MM/d form.
    ''' </summary>
    Public Shared Function CMonthDays(ByVal TmpDate As String) As Integer
        Dim key As Integer
        Dim TmpAAA As Date
        Dim TmpDay As Integer
        For key = 1 To 31
            Try
                TmpAAA = CDate(TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & key)
                TmpDay = TmpDay + 1
            Catch ex As Exception

            End Try
        Next
        Return TmpDay
    End Function
    ''' <summary>
    ''' Same walk over the days, counting only those that fall on a Sunday.
    ''' </summary>
    Public Shared Function CSUNDAY(ByVal TmpDate As String) As Integer
        Dim key As Integer
        Dim TmpAAA As Date
        Dim TmpDay As Integer
        For key = 1 To 31
            Try
                TmpAAA = CDate(TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & key)
                If TmpAAA.DayOfWeek = DayOfWeek.Sunday Then
                    TmpDay = TmpDay + 1
                End If
            Catch ex As Exception

            End Try
        Next
        Return TmpDay
    End Function
    ''' <summary>
    ''' Per employee for the month, returns worktime and cost2. worktime is the sum of ScqZbsj /
    ''' YcqZbsj over attendance days with ScqZbsj &gt; 0, rounded to two decimals. cost2 is the
    ''' total amount * price over piece lines whose product and process exist in ZlJjCp and ZlJjGx.
    ''' Employees with no piece lines get a null cost2 through the LEFT JOIN.
    ''' </summary>
    Public Shared Function GetTCinvestmentAndAdays(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        SqlString = "SELECT b.code as code,round(h.cost,2) as cost2,worktime = round(sum(ScqZbsj/YcqZbsj),2) " & _
                    "FROM  Kq_ResultD as a" & _
                    " inner join ZlEmployee as b ON a.EmpID = b.ID" & _
                    " left join " & _
                    "(select a.code as code, cost = IsNull(sum(b.Amount * b.price), 0)" & _
                    " from ZlEmployee as a" & _
                    " inner join GzJ_JjMx as b on a.id=b.empid" & _
                    " inner join ZlJjCp as c on b.CpCode=c.code" & _
                    " inner join ZlJjGx as d on b.CpCode=d.JjCp and b.GxCode=d.code" & _
                    " where DATEPART(yyyy,B.fdate) =" & CInt(TmpDate.Substring(0, 4)) & " and DATEPART(MM,b.fdate)=" & CInt(TmpDate.Substring(4, 2)) & _
                    " group by a.code) as h " & _
                    " on h.code = b.code" & _
                    " WHERE (a.ScqZbsj is not null and a.ScqZbsj >0) and DATEPART(yyyy,a.fdate) =" & CInt(TmpDate.Substring(0, 4)) & "  and DATEPART(MM,a.fdate)=" & CInt(TmpDate.Substring(4, 2))

        ' The query also groups by h.cost and EmpID besides code, and ToTable with distinct set
        ' removes repeated rows.
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstr, SqlString & " group by b.code,h.cost,a.EmpID")

        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "CODE", "cost2", "worktime")
    End Function
    ''' <summary>
    ''' Returns the override when it is above zero. Otherwise it returns TmpField from the last
    ''' matching row, with an empty value as 0, or 0 when the code is absent.
    ''' </summary>
    Public Shared Function CAdays(ByVal Code As String, ByVal TmpTalbe件資和出勤天數 As DataTable, ByVal TmpField As String, Optional ByVal TmpMonth出勤天數 As String = "0") As Double
        Dim AdaysValue As Double = 0
        Dim Index As Integer
        If CDbl(TmpMonth出勤天數) > 0 Then
            Return CDbl(TmpMonth出勤天數)
        Else
            For Index = 0 To TmpTalbe件資和出勤天數.Rows.Count - 1
                If TmpTalbe件資和出勤天數.Rows(Index).Item("CODE").ToString.Trim() = Code.Trim() Then
                    AdaysValue = IIf(TmpTalbe件資和出勤天數.Rows(Index).Item(TmpField).ToString = "", 0, TmpTalbe件資和出勤天數.Rows(Index).Item(TmpField))
                End If
            Next
            Return AdaysValue
        End If
    End Function
    ''' <summary>
    ''' Tmp國定假日 is a comma-separated list of day numbers. The function counts the days that are not
    ''' Sundays, since CSUNDAY already removes Sundays; for example, "5,6,7" where day 6 is a Sunday
    ''' gives 2. Empty entries are skipped, and a non-numeric entry makes CDate throw.
    ''' </summary>
    Public Shared Function C抓取國定假日天數(ByVal Tmp國定假日 As String, ByVal TmpDate As String) As Integer
        Dim Index As Integer
        Dim Day天數 As Integer
        Dim TmpAAA As Date
        Dim arrSrc() As String
        arrSrc = Split(Tmp國定假日, ",")
        For Index = 0 To UBound(arrSrc)
            If arrSrc(Index) <> "" Then
                TmpAAA = CDate(TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & arrSrc(Index))
                If arrSrc(Index).Trim() <> "" And TmpAAA.DayOfWeek <> DayOfWeek.Sunday Then
                    Day天數 = Day天數 + 1
                End If
            End If
        Next
        Return Day天數
    End Function

    ''' <summary>
    ''' Clamps zero and negative values to 0; used for the support uplift and for complement.
    ''' </summary>
    Public Shared Function GreaterThanZero(ByVal Tmp1 As Double) As Double
        If Tmp1 > 0 Then
            Return Tmp1
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' An override above zero wins, rounded by CInt. Otherwise the result is FullDay from the
    ''' FullWorkDay row for the code and month, or 0.
    ''' </summary>
    Public Shared Function GetFulldays(ByVal Code As String, ByVal Tmp全勤天數 As Double, ByVal TmpDate As String) As Integer
        If Tmp全勤天數 > 0 Then
            Return CInt(Tmp全勤天數)
        Else
            Dim connstr As String = connstrASO
            Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
            SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstr, "SELECT * FROM FullWorkDay where code =@Code and date =@TmpDate")
            SqlDataSource1.SelectParameters.Add("Code", Code)
            SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
            Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
            If DvPad.Count > 0 Then
                Return Trim(DvPad.Item(0)("FullDay")).ToString()
            Else
                Return 0
            End If
        End If
    End Function
    ''' <summary>
    ''' Loads the report file at DatePath and binds TmpTable as its data source. The caller receives
    ''' the loaded document and is responsible for closing it.
    ''' </summary>
    Public Shared Function GetReportDocument(ByVal DatePath As String, ByVal TmpTable As DataTable) As ReportDocument
        Dim myReportDocument As New ReportDocument()
        myReportDocument.Load(DatePath)
        myReportDocument.SetDataSource(TmpTable)
        Return myReportDocument
    End Function
    ''' <summary>
    ''' Spec rows per job code for the month; C幹部薪資基礎資料幹部 reads any of these fields by name.
    ''' </summary>
    Public Shared Function Get幹部薪資基礎資料(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        SqlString = "select JOB_CODE,JOB_TYPE,HighestOvertime,Amountbonus,SValuebonusRate,MembersRatebonus,SixSoneQbonusRate,JOB_TYPE_Ex,CalculateType from CadresValuebonusSpec where Date = @TmpDate"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, SqlString)
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "JOB_CODE", "JOB_TYPE", "HighestOvertime", "Amountbonus", "SValuebonusRate", "MembersRatebonus", "SixSoneQbonusRate", "JOB_TYPE_Ex", "CalculateType")
    End Function
    ''' <summary>
    ''' Headcount per department name among the month's stored version 1 PieceRateWorkers rows.
    ''' </summary>
    Public Shared Function Get各組在職人數(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource2 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstrASO, "select dept,count =count(*) from PieceRateWorkers where version = 1 and date = @TmpDate group by dept")
        SqlDataSource2.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource2.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "dept", "count")
    End Function
    ''' <summary>
    ''' The Dept_code and Dept_name pairs that each employee code oversees for the month.
    ''' </summary>
    Public Shared Function Get對應多組狀態(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource2 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstrASO, "select Dept_code,Dept_name,Code from DepartmentReferenceSpec where Date = @TmpDate")
        SqlDataSource2.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource2.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "Dept_code", "Dept_name", "Code")
    End Function
    ''' <summary>
    ''' Totals stored version 2 TCinvestment per department code. PieceRateWorkers.dept holds the
    ''' department short name, so each ZlDept row is matched on name2 and the total is filed under
    ''' its code.
    ''' </summary>
    Public Shared Function Get對應各組件資ASO(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource_DEPT As System.Web.UI.WebControls.SqlDataSource
        SqlDataSource_DEPT = New System.Web.UI.WebControls.SqlDataSource(connstr, _
                                                                     strSqlEmployee所有部門)
        Dim dataview指雇員系統DEPT As DataView = SqlDataSource_DEPT.Select(New DataSourceSelectArguments())
        Dim Index, ChickIndex, ChickKey As Integer
        Dim Count As Integer

        Dim strQuery As String
        strQuery = "select dept,cost2=TCinvestment from PieceRateWorkers where date = @TmpDate and version = 2"
        Dim SqlDataSource_件資_Table As System.Web.UI.WebControls.SqlDataSource
        SqlDataSource_件資_Table = New System.Web.UI.WebControls.SqlDataSource(connstrASO, strQuery)
        SqlDataSource_件資_Table.SelectParameters.Add("TmpDate", TmpDate)
        Dim dataview指件資_Table As DataView = SqlDataSource_件資_Table.Select(New DataSourceSelectArguments())
        Dim table As New DataTable
        table.Columns.Add(New Data.DataColumn("Dept_code", GetType(System.String)))
        table.Columns.Add(New Data.DataColumn("money", GetType(System.Decimal)))
        ' A blank row is kept at the end: each new department fills it and appends another blank
        ' row. The result therefore ends with one empty row, or consists of that single row when
        ' nothing matches.
        table.Rows.Add(table.NewRow())

        For Index = 0 To dataview指雇員系統DEPT.Count - 1
            For ChickIndex = 0 To dataview指件資_Table.Count - 1
                If dataview指雇員系統DEPT.Item(Index)("name2").ToString.Trim() = dataview指件資_Table.Item(ChickIndex)("dept").ToString.Trim() Then
                    ' When CWorkers.Check部門COUNT reports the code as already present, the amount
                    ' is added to the row whose index Check部門有無 returns; otherwise the trailing
                    ' blank row is used.
                    Count = CWorkers.Check部門COUNT(table, dataview指雇員系統DEPT.Item(Index)("code").ToString.Trim())
                    If Count > 0 Then
                        ChickKey = CWorkers.Check部門有無(table, dataview指雇員系統DEPT.Item(Index)("code").ToString.Trim()) '抓出同一個人的位置 把他累加在一起
                        table.Rows(ChickKey).Item("money") = (table.Rows(ChickKey).Item("money")) + dataview指件資_Table.Item(ChickIndex)("cost2")
                    Else
                        table.Rows(table.Rows.Count - 1).Item("Dept_code") = dataview指雇員系統DEPT.Item(Index)("code")
                        table.Rows(table.Rows.Count - 1).Item("money") = dataview指件資_Table.Item(ChickIndex)("cost2")
                        table.Rows.Add(table.NewRow())
                    End If   '抓出同一個人的位置 把他累加在一起
                End If
            Next
        Next

        Return table
    End Function
    ''' <summary>
    ''' Same aggregation as Get對應各組件資ASO, applied to AOvalue instead of TCinvestment.
    ''' </summary>
    Public Shared Function Get對應各組產值ASO(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource_DEPT As System.Web.UI.WebControls.SqlDataSource
        SqlDataSource_DEPT = New System.Web.UI.WebControls.SqlDataSource(connstr, _
                                                                     strSqlEmployee所有部門)
        Dim dataview指雇員系統DEPT As DataView = SqlDataSource_DEPT.Select(New DataSourceSelectArguments())
        Dim Index, ChickIndex, ChickKey As Integer
        Dim Count As Integer

        Dim strQuery As String
        strQuery = "select dept,cost2=AOvalue from PieceRateWorkers where date = @TmpDate and version = 2"

        Dim SqlDataSource_件資_Ovalue_Table As System.Web.UI.WebControls.SqlDataSource
        SqlDataSource_件資_Ovalue_Table = New System.Web.UI.WebControls.SqlDataSource(connstrASO, _
                                                                      strQuery)
        SqlDataSource_件資_Ovalue_Table.SelectParameters.Add("TmpDate", TmpDate)
        Dim dataview指件資_Ovalue_Table As DataView = SqlDataSource_件資_Ovalue_Table.Select(New DataSourceSelectArguments())
        Dim table As New DataTable
        table.Columns.Add(New Data.DataColumn("Dept_code", GetType(System.String)))
        table.Columns.Add(New Data.DataColumn("money", GetType(System.Decimal)))
        table.Rows.Add(table.NewRow())

        For Index = 0 To dataview指雇員系統DEPT.Count - 1
            For ChickIndex = 0 To dataview指件資_Ovalue_Table.Count - 1
                If dataview指雇員系統DEPT.Item(Index)("name2").ToString.Trim() = dataview指件資_Ovalue_Table.Item(ChickIndex)("dept").ToString.Trim() Then
                    Count = CWorkers.Check部門COUNT(table, dataview指雇員系統DEPT.Item(Index)("code").ToString.Trim())
                    If Count > 0 Then
                        ChickKey = CWorkers.Check部門有無(table, dataview指雇員系統DEPT.Item(Index)("code").ToString.Trim()) '抓出同一個人的位置 把他累加在一起
                        table.Rows(ChickKey).Item("money") = (table.Rows(ChickKey).Item("money")) + dataview指件資_Ovalue_Table.Item(ChickIndex)("cost2")
                    Else
                        table.Rows(table.Rows.Count - 1).Item("Dept_code") = dataview指雇員系統DEPT.Item(Index)("code")
                        table.Rows(table.Rows.Count - 1).Item("money") = dataview指件資_Ovalue_Table.Item(ChickIndex)("cost2")
                        table.Rows.Add(table.NewRow())
                    End If   '抓出同一個人的位置 把他累加在一起
                End If
            Next
        Next

        Return table
    End Function

    ''' <summary>
    ''' Totals PTIME + SSubsidies from stored version 2 rows per department code, mapping each
    ''' employee code to the department of its in-service ZlEmployee row. Employees who are not in
    ''' service are not counted.
    ''' </summary>
    Public Shared Function Get部門小單和時工(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstr, strSqlEmployee所有在職人員和部門)


        Dim dataviewfull As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Dim Index, ChickIndex, ChickKey As Integer
        Dim Count As Integer
        Dim strQuery As String

        ' Rows whose PTIME + SSubsidies equals 0 are already filtered out in SQL.
        strQuery = "select CODE,dept,money =PTIME+SSubsidies  from PieceRateWorkers where date = @TmpDate and PTIME+SSubsidies <> 0 and version = 2"
        Dim SqlDataSource1_指小單和時工 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstrASO,
                 strQuery)
        SqlDataSource1_指小單和時工.SelectParameters.Add("TmpDate", TmpDate)
        Dim dataview指小單和時工 As DataView = SqlDataSource1_指小單和時工.Select(New DataSourceSelectArguments())

        Dim table As New DataTable
        table.Columns.Add(New Data.DataColumn("Dept_code", GetType(System.String)))
        table.Columns.Add(New Data.DataColumn("money", GetType(System.Decimal)))
        table.Rows.Add(table.NewRow())

        For Index = 0 To dataviewfull.Count - 1
            For ChickIndex = 0 To dataview指小單和時工.Count - 1
                If dataviewfull.Item(Index)("code").ToString.Trim() = dataview指小單和時工.Item(ChickIndex)("code").ToString.Trim() Then
                    Count = CWorkers.Check部門COUNT(table, dataviewfull.Item(Index)("dept").ToString.Trim())
                    If Count > 0 Then
                        ChickKey = CWorkers.Check部門有無(table, dataviewfull.Item(Index)("dept").ToString.Trim()) '抓出同一個人的位置 把他累加在一起
                        table.Rows(ChickKey).Item("money") = (table.Rows(ChickKey).Item("money")) + dataview指小單和時工.Item(ChickIndex)("money")
                    Else
                        table.Rows(table.Rows.Count - 1).Item("Dept_code") = dataviewfull.Item(Index)("dept")
                        table.Rows(table.Rows.Count - 1).Item("money") = dataview指小單和時工.Item(ChickIndex)("money")
                        table.Rows.Add(table.NewRow())
                    End If   '抓出同一個人的位置 把他累加在一起
                End If
            Next
        Next

        Return table
    End Function


    ''' <summary>
    ''' Expected value per department code for the month.
    ''' </summary>
    Public Shared Function Get部門期望值(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource
        Dim SqlString As String
        SqlString = "select Dept_code,money from DeptExpectations where date =@TmpDate"
        SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, SqlString)
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "Dept_code", "money")
    End Function
    ''' <summary>
    ''' 6S score per department code for the month.
    ''' </summary>
    Public Shared Function Get各組6S(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As System.Web.UI.WebControls.SqlDataSource = New System.Web.UI.WebControls.SqlDataSource(connstrASO, "SELECT Dept_code,SixSoneQ from SixSoneQ where Date = @TmpDate")
        SqlDataSource1.SelectParameters.Add("TmpDate", TmpDate)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        Return DvPad.ToTable("test", True, "Dept_code", "SixSoneQ")
    End Function
    ''' <summary>
    ''' Returns TmpField from the first spec row for the job code, or 0 when that field is empty or
    ''' the code has no row.
    ''' </summary>
    Public Shared Function C幹部薪資基礎資料幹部(ByVal Code As String, ByVal TmpTable As DataTable, ByVal TmpField As String) As Double
        Dim CExpectations As Double
        Dim Index As Integer
        For Index = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(Index).Item("JOB_CODE").ToString.Trim() = Code.Trim() Then
                If TmpTable.Rows(Index).Item(TmpField).ToString <> "" Then
                    Return TmpTable.Rows(Index).Item(TmpField)
                Else
                    Return 0
                End If
            End If
        Next
        Return CExpectations
    End Function
    ''' <summary>
    ''' Money from the first SelfExpectations row for the code, with no date filter, rounded to an
    ''' Integer; 0 when there is none.
    ''' </summary>
    Public Shared Function Get自述期望值(ByVal Code As String, ByVal TmpDate As String) As Integer
        Dim SqlDataSource1 = New System.Web.UI.WebControls.SqlDataSource(connstrASO, "SELECT MONEY from SelfExpectations where Code =@Code")
        SqlDataSource1.SelectParameters.Add("Code", Code)
        Dim DvPad As DataView = SqlDataSource1.Select(New DataSourceSelectArguments())
        If DvPad.Count > 0 Then
            Return IIf(Trim(DvPad.Item(0)("MONEY").ToString) = "", 0, Trim(DvPad.Item(0)("MONEY").ToString))
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' The bonus is 50 within 195 days of hire and 150 after. It is paid when the special full-day
    ''' count is positive and not above Adays, or else when Arate reaches 1; otherwise it is 0. For
    ''' example, 22 special days with Adays 23 pays the bonus even when Arate is below 1.
    ''' </summary>
    Public Shared Function CFbonus幹部(ByVal Tmp出勤率 As Double, ByVal Tmp到職日期 As Date, ByVal Tmp計薪日期 As Date, ByVal TmpCode As String, ByVal Tmp出勤天數 As Double, ByVal Tmptable特殊資料全勤 As Double) As Double
        Dim Fbonus As Double
        Dim Day As Integer
        Day = DateDiff(DateInterval.Day, Tmp到職日期, Tmp計薪日期)
        If Day < 195 Then
            Fbonus = 50
        Else
            Fbonus = 150
        End If

        If Tmptable特殊資料全勤 <= Tmp出勤天數 And Tmptable特殊資料全勤 > 0 Then
            Return Fbonus '如果特殊資料的全勤小於實際出勤的天數就給全勤
        Else
            If Tmp出勤率 >= 1 Then
            Else
                Fbonus = 0
            End If
        End If


        Return Fbonus
    End Function
    ''' <summary>
    ''' Piece pay by CalculateType: the own department for types 1 and 2, the sum over mapped groups
    ''' for types 3 and 4, and 0 for any other type.
    ''' </summary>
    Public Shared Function CARatePay幹部(ByVal Code As String, ByVal TYPECODE As String, ByVal Dept As String, ByVal TmpTable幹部薪資基礎資料 As DataTable, ByVal TmpTable件資 As DataTable, ByVal TmpTable對應部門 As DataTable) As Double
        Dim RatePay As Double

        Select Case CInt(C幹部薪資基礎資料幹部(TYPECODE, TmpTable幹部薪資基礎資料, "CalculateType"))
            Case 1, 2

                RatePay = CMembers抓取件資幹部(Dept, TmpTable件資)

            Case 3
                Dim Index As Integer
                For Index = 0 To TmpTable對應部門.Rows.Count - 1

                    If TmpTable對應部門.Rows(Index).Item("Code").ToString.Trim() = Code.Trim() Then

                        RatePay = RatePay + CMembers抓取件資幹部(TmpTable對應部門.Rows(Index).Item("Dept_code").ToString.Trim(), TmpTable件資)
                    End If
                Next
            Case 4
                Dim Index As Integer

                For Index = 0 To TmpTable對應部門.Rows.Count - 1

                    If TmpTable對應部門.Rows(Index).Item("Code").ToString.Trim() = Code.Trim() Then
                        RatePay = RatePay + CMembers抓取件資幹部(TmpTable對應部門.Rows(Index).Item("Dept_Code").ToString.Trim(), TmpTable件資)
                    End If
                Next
        End Select
        Return RatePay
    End Function
    ''' <summary>
    ''' Same type dispatch as CARatePay幹部, applied to output value.
    ''' </summary>
    Public Shared Function CAOvalue幹部(ByVal Code As String, ByVal TYPECODE As String, ByVal Dept As String, ByVal TmpTable幹部薪資基礎資料 As DataTable, ByVal TmpTable產值 As DataTable, ByVal TmpTable對應部門 As DataTable) As Double
        Dim Ovalue As Double
        Select Case CInt(C幹部薪資基礎資料幹部(TYPECODE, TmpTable幹部薪資基礎資料, "CalculateType"))
            Case 1, 2
                Ovalue = CMembers抓取件資幹部(Dept, TmpTable產值)
            Case 3
                Dim Index As Integer

                For Index = 0 To TmpTable對應部門.Rows.Count - 1

                    If TmpTable對應部門.Rows(Index).Item("Code").ToString.Trim() = Code.Trim() Then
                        Ovalue = Ovalue + CMembers抓取件資幹部(TmpTable對應部門.Rows(Index).Item("Dept_code").ToString.Trim(), TmpTable產值)
                    End If
                Next
            Case 4
                Dim Index As Integer
                For Index = 0 To TmpTable對應部門.Rows.Count - 1

                    If TmpTable對應部門.Rows(Index).Item("Code").ToString.Trim() = Code.Trim() Then
                        Ovalue = Ovalue + CMembers抓取件資幹部(TmpTable對應部門.Rows(Index).Item("Dept_Code").ToString.Trim(), TmpTable產值)
                    End If
                Next
        End Select
        Return Ovalue
    End Function

    ''' <summary>
    ''' The last row with this department code gives the money; an empty money returns 0 at once,
    ''' and no row also gives 0.
    ''' </summary>
    Public Shared Function CMembers抓取件資幹部(ByVal Dept_Code As String, ByVal TmpTable件資 As DataTable) As Double
        Dim Index As Integer
        Dim CMembers As Double
        For Index = 0 To TmpTable件資.Rows.Count - 1

            If TmpTable件資.Rows(Index).Item("Dept_code").ToString.Trim() = Dept_Code.Trim() Then
                If TmpTable件資.Rows(Index).Item("money").ToString <> "" Then
                    CMembers = TmpTable件資.Rows(Index).Item("money")
                Else
                    Return 0
                End If
            End If
        Next
        Return CMembers
    End Function
    ''' <summary>
    ''' Types 3 and 4 add the DeptExpectations money of each mapped group, and an empty money
    ''' anywhere returns 0. Other types take the last entry for Dept. ASvalue is an Integer, so
    ''' amounts are rounded to whole units.
    ''' </summary>
    Public Shared Function CASvalue幹部(ByVal Code As String, ByVal typeCode As String, ByVal Dept As String, ByVal TmpTable幹部薪資基礎資料 As DataTable, ByVal TmpTable對應部門 As DataTable, ByVal Tmp部門期望值 As DataTable) As Double
        Dim Index, ChickIndex, ASvalue As Integer
        Select Case CInt(C幹部薪資基礎資料幹部(typeCode, TmpTable幹部薪資基礎資料, "CalculateType"))
            Case 3, 4
                For ChickIndex = 0 To TmpTable對應部門.Rows.Count - 1
                    If TmpTable對應部門.Rows(ChickIndex).Item("Code").ToString.Trim() = Code.Trim() Then
                        For Index = 0 To Tmp部門期望值.Rows.Count - 1
                            If Tmp部門期望值.Rows(Index).Item("dept_code").ToString.Trim() = TmpTable對應部門.Rows(ChickIndex).Item("dept_code").ToString.Trim() Then
                                If Tmp部門期望值.Rows(Index).Item("money").ToString <> "" Then
                                    ASvalue = ASvalue + CInt(Tmp部門期望值.Rows(Index).Item("money"))
                                Else
                                    Return 0
                                End If
                            End If
                        Next
                    End If

                Next

            Case Else

                For Index = 0 To Tmp部門期望值.Rows.Count - 1
                    If Tmp部門期望值.Rows(Index).Item("dept_code").ToString.Trim() = Dept.Trim() Then
                        If Tmp部門期望值.Rows(Index).Item("money").ToString <> "" Then
                            ASvalue = Tmp部門期望值.Rows(Index).Item("money")
                        Else
                            Return 0
                        End If
                    End If
                Next
        End Select
        Return ASvalue
    End Function

    ''' <summary>
    ''' Four-decimal ratio, or 0 when either operand is zero.
    ''' </summary>
    Public Shared Function Carate幹部(ByVal Tmp1 As Double, ByVal Tmp2 As Double) As Double
        If Tmp1 = 0 Then
            Return 0
        ElseIf Tmp2 = 0 Then
            Return 0
        Else
            Return Format(Tmp1 / Tmp2, "0.0000")
        End If
    End Function

    Public Shared Function CarateFour幹部(ByVal Tmp1 As Double, ByVal Tmp2 As Double) As Double
        If Tmp1 = 0 Then
            Return 0
        ElseIf Tmp2 = 0 Then
            Return 0
        Else
            Return Format(Tmp1 / Tmp2, "0.0000")
        End If
    End Function

    ''' <summary>
    ''' Amountbonus (rounded to an Integer) * SValuebonusRate * RateReached * Arate capped at 1; for
    ''' example, 500 * 0.4 * 0.9 * 1 = 180.
    ''' </summary>
    Public Shared Function CSValuebonus幹部(ByVal typeCode As String, ByVal TmpTable As DataTable, ByVal TmpRateReached As Double, ByVal TmpArate As Double) As Double
        Dim 幹比獎比 As Double
        Dim Amountbonus As Integer = C幹部薪資基礎資料幹部(typeCode, TmpTable, "Amountbonus")
        Dim SValuebonusRate As Double = C幹部薪資基礎資料幹部(typeCode, TmpTable, "SValuebonusRate")

        幹比獎比 = Amountbonus * SValuebonusRate * TmpRateReached * TmpArate
        Return 幹比獎比
    End Function

    ''' <summary>
    ''' Headcount by CalculateType: types 1 and 2 look up Dept by name, types 3 and 4 add the count
    ''' of each mapped group's Dept_name, and other types give 0.
    ''' </summary>
    Public Shared Function CNOMembers幹部(ByVal Code As String, ByVal TYPECODE As String, ByVal Dept As String, ByVal TmpTable幹部薪資基礎資料 As DataTable, ByVal TmpTable人數 As DataTable, ByVal TmpTable對應部門 As DataTable) As Integer
        Dim NOMembers As Integer
        Select Case CInt(C幹部薪資基礎資料幹部(TYPECODE, TmpTable幹部薪資基礎資料, "CalculateType"))
            Case 1, 2
                NOMembers = CMembers抓取部門人數幹部(Dept, TmpTable人數)
            Case 3, 4


                Dim Index As Integer
                For Index = 0 To TmpTable對應部門.Rows.Count - 1
                    If TmpTable對應部門.Rows(Index).Item("Code").ToString.Trim() = Code.Trim() Then
                        NOMembers = NOMembers + CMembers抓取部門人數幹部(TmpTable對應部門.Rows(Index).Item("Dept_name").ToString.Trim(), TmpTable人數)
                    End If
                Next

            Case Else
                Return 0
        End Select
        Return NOMembers
    End Function
    ''' <summary>
    ''' The last matching department name gives the count; an empty count returns 0.
    ''' </summary>
    Public Shared Function CMembers抓取部門人數幹部(ByVal Dept As String, ByVal TmpTable人數 As DataTable) As Integer
        Dim Index, NOMembers As Integer
        For Index = 0 To TmpTable人數.Rows.Count - 1
            If TmpTable人數.Rows(Index).Item("dept").ToString.Trim() = Dept.Trim() Then
                If TmpTable人數.Rows(Index).Item("count").ToString <> "" Then
                    NOMembers = TmpTable人數.Rows(Index).Item("count")
                Else
                    Return 0
                End If
            End If
        Next
        Return NOMembers
    End Function

    ''' <summary>
    ''' Standard headcount: 30 for type 1, 30 per mapped group for type 4 (3 groups give 90), and 0
    ''' for other types.
    ''' </summary>
    Public Shared Function CSmembers幹部(ByVal Code As String, ByVal typeCode As String, ByVal TmpTable As DataTable, ByVal Tmp對應多組的資料 As DataTable) As Integer
        Dim Smembers As Integer
        Dim SmembersRate As Integer = C幹部薪資基礎資料幹部(typeCode, TmpTable, "CalculateType")
        Dim Tmp共管的組數 As Integer = C共管幾個組幹部(Code, Tmp對應多組的資料)
        Select Case SmembersRate
            Case 1
                Smembers = 30
            Case 4
                Smembers = 30 * Tmp共管的組數
            Case Else
                Return 0
        End Select
        Return Smembers
    End Function

    ''' <summary>
    ''' Counts the mapping rows that belong to the employee code.
    ''' </summary>
    Public Shared Function C共管幾個組幹部(ByVal Code As String, ByVal Tmp對應多組的資料 As DataTable) As Integer
        Dim Index, SmembersRate As Integer

        For Index = 0 To Tmp對應多組的資料.Rows.Count - 1
            If Tmp對應多組的資料.Rows(Index).Item("code").ToString.Trim() = Code.Trim() Then
                SmembersRate = SmembersRate + 1
            End If
        Next
        Return SmembersRate
    End Function
    ''' <summary>
    ''' Denominator for RateSValue. Types 3 and 4 add the expectation of every mapped group. Other
    ''' types find the section (BD_name) of DeptCode and add the expectation of each department in
    ''' that section, except that a DeptCode found in "6110,6302" uses only its own expectation.
    ''' </summary>
    Public Shared Function CBDSValue幹部(ByVal Code As String, ByVal TypeCode As String, ByVal DeptCode As String, ByVal Tmp幹部薪資基礎資料 As DataTable, ByVal Tmp對應多組的資料 As DataTable, ByVal Tmp部門對應課別 As DataTable, ByVal Tmp各部門期望值 As DataTable) As Double
        Dim Index As Integer
        Dim BDSValue As Double
        Dim CalculateType As Integer
        CalculateType = C幹部薪資基礎資料幹部(TypeCode, Tmp幹部薪資基礎資料, "CalculateType")
        Dim Tmp交回來的課別 As String
        Dim Tmp交代部門文字 As String = ""

        If CalculateType = 3 Or CalculateType = 4 Then '上面管理的課也在
            For Index = 0 To Tmp對應多組的資料.Rows.Count - 1
                If Tmp對應多組的資料.Rows(Index).Item("Code").ToString.Trim() = Code.Trim() Then
                    Tmp交代部門文字 = Tmp對應多組的資料.Rows(Index).Item("Dept_code").ToString.Trim()
                    BDSValue = BDSValue + C部門期望值幹部(Tmp交代部門文字, Tmp各部門期望值, "money")
                End If
            Next
        Else
            '下面管理的組別
            Tmp交回來的課別 = C部門對應的課別幹部(DeptCode, Tmp部門對應課別, "BD_name")  '第一步:抓出對應部門所對應的課別

            ' One hard-coded employee code is assigned a fixed section name and still receives the
            ' section-wide sum.
            If Code = "6210193" Then '添加限用人員部門
                Tmp交回來的課別 = "前置課"
            End If

            If InStr("6110,6302", DeptCode) > 0 And Not Code = "6210193" Then '將9樓的人員進行剔除 不與其他部門作聯繫
                BDSValue = BDSValue + C部門期望值幹部(DeptCode, Tmp各部門期望值, "money")
            Else
                ' Section sum: each department row whose BD_name equals the section adds that
                ' department's expectation, once per mapping row.
                For Index = 0 To Tmp部門對應課別.Rows.Count - 1
                    If Tmp交回來的課別.Trim() = Tmp部門對應課別.Rows(Index).Item("BD_name").ToString.Trim() Then
                        Tmp交代部門文字 = Tmp部門對應課別.Rows(Index).Item("Dept_code").ToString.Trim()
                        If InStr("6110,6302", DeptCode) = 0 Or Code = "6210193" Then '除了將9樓的人員剔除外  這邊多了一個人員又要將他加入
                            BDSValue = BDSValue + C部門期望值幹部(Tmp交代部門文字, Tmp各部門期望值, "money")
                        End If
                    End If
                Next

            End If
        End If

        Return BDSValue
    End Function

    ''' <summary>
    ''' The last row for the department gives TmpField; an empty value returns 0, and no match also
    ''' gives 0.
    ''' </summary>
    Public Shared Function C部門期望值幹部(ByVal DeptCode As String, ByVal TmpTable As DataTable, ByVal TmpField As String) As Double
        Dim 總額 As Double = 0
        Dim Index As Integer

        For Index = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(Index).Item("Dept_code").ToString.Trim() = DeptCode.Trim() Then
                If TmpTable.Rows(Index).Item(TmpField).ToString <> "" Then
                    總額 = TmpTable.Rows(Index).Item(TmpField)
                Else
                    Return 0
                End If
            End If
        Next
        Return 總額
    End Function

    ''' <summary>
    ''' Section name of the last matching department. An empty name returns "0" through the String
    ''' return type, and no match returns an empty string.
    ''' </summary>
    Public Shared Function C部門對應的課別幹部(ByVal DeptCode As String, ByVal TmpTable As DataTable, ByVal TmpField As String) As String
        Dim Index As Integer
        Dim 課別名稱 As String = ""
        For Index = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(Index).Item("Dept_code").ToString.Trim() = DeptCode.Trim() Then
                If TmpTable.Rows(Index).Item(TmpField).ToString <> "" Then
                    課別名稱 = TmpTable.Rows(Index).Item(TmpField)
                Else
                    ' The String return converts this 0 into the text "0".
                    Return 0 '此TmpTableX.Rows(Index).Item(TmpField)應該是為課別名稱 會有一個檢驗回去的動作
                End If
            End If
        Next
        Return 課別名稱
    End Function

    ''' <summary>
    ''' NOMembers / Smembers to four decimals for types 1 and 4; 0 for other types.
    ''' </summary>
    Public Shared Function CMembersRate幹部(ByVal typeCode As String, ByVal TmpTable As DataTable, ByVal TmpNOMembers As Double, ByVal TmpSmembers As Double) As Double
        Dim CMembersRate As Double
        Dim SMembersRate As Integer = C幹部薪資基礎資料幹部(typeCode, TmpTable, "CalculateType")
        If SMembersRate = 1 Or SMembersRate = 4 Then
            CMembersRate = CarateFour幹部(TmpNOMembers, TmpSmembers)
        Else
            Return 0
        End If
        Return CMembersRate
    End Function
    ''' <summary>
    ''' Amountbonus * the spec MembersRatebonus rate * MembersRate * Arate capped at 1 for types 1
    ''' and 4, else 0; for example, 500 * 0.2 * 0.9 * 1 = 90.
    ''' </summary>
    Public Shared Function CMembersRatebonus幹部(ByVal TYPECODE As String, ByVal TmpTable As DataTable, ByVal TmpMembersRate As Double, ByVal TmpArate As Double) As Double
        Dim CMembersRatebonus As Double
        Dim SMembersRate As Integer = C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "CalculateType")
        Dim Amountbonus As Integer = C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "Amountbonus")
        Dim SValuebonusRate As Double = C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "MembersRatebonus")
        If SMembersRate = 1 Or SMembersRate = 4 Then
            CMembersRatebonus = Amountbonus * SValuebonusRate * TmpMembersRate * TmpArate
        Else
            CMembersRatebonus = 0
        End If
        Return CMembersRatebonus
    End Function
    ''' <summary>
    ''' AOvalue / BDSValue for types 2 and 3, else 0; for example, 45000 / 50000 = 0.9.
    ''' </summary>
    Public Shared Function CRateSValue幹部(ByVal TypeCode As String, ByVal TmpTable As DataTable, ByVal TmpAOvalue As Double, ByVal TmpBDSValue As Double) As Double
        Dim CRateSValue As Double
        Dim SRateSValue As Integer = C幹部薪資基礎資料幹部(TypeCode, TmpTable, "CalculateType")
        If SRateSValue = 2 Or SRateSValue = 3 Then
            CRateSValue = CarateFour幹部(TmpAOvalue, TmpBDSValue)
        Else
            Return 0
        End If
        Return CRateSValue
    End Function
    ''' <summary>
    ''' Amountbonus * the spec MembersRatebonus rate * the ratio passed in (RateSValue at the call
    ''' site) * Arate capped at 1, for every type; a ratio of 0 gives 0.
    ''' </summary>
    Public Shared Function CRateValuebonus幹部(ByVal TYPECODE As String, ByVal TmpTable As DataTable, ByVal TmpMembersRate As Double, ByVal TmpArate As Double) As Double
        Dim CMembersRate As Double
        Dim Amountbonus As Integer = C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "Amountbonus")
        Dim MembersRatebonus As Double = C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "MembersRatebonus")
        CMembersRate = Amountbonus * MembersRatebonus * TmpMembersRate * TmpArate
        Return CMembersRate
    End Function
    ''' <summary>
    ''' Amountbonus * SixSoneQbonusRate * the 6S fraction * Arate capped at 1; for example, 500 *
    ''' 0.1 * 0.85 * 1 = 42.5.
    ''' </summary>
    Public Shared Function CSixSoneQbonus幹部(ByVal TYPECODE As String, ByVal TmpTable As DataTable, ByVal TmpSixSoneQbonus As Double, ByVal TmpArate As Double) As Double
        Dim CSixSoneQbonus As Double
        Dim Amountbonus As Integer = C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "Amountbonus")
        Dim SixSoneQbonusRate As Double = C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "SixSoneQbonusRate")
        CSixSoneQbonus = Amountbonus * SixSoneQbonusRate * TmpSixSoneQbonus * TmpArate
        Return CSixSoneQbonus
    End Function
    ''' <summary>
    ''' Types 3 and 4 average the 6S scores of their mapped groups, while other types take their own
    ''' department's score. The result is divided by 100 to four decimals, so scores of 90 and 80
    ''' average 85 and return 0.85.
    ''' </summary>
    Public Shared Function CSixSoneQ幹部(ByVal Code As String, ByVal TypeCode As String, ByVal DeptCode As String, ByVal TmpTable幹部薪資基礎資料 As DataTable, ByVal TmpTable對應部門 As DataTable, ByVal Tmp各部門6S As DataTable) As Double
        Dim 分數 As Double
        Dim OK As Integer
        Dim Tmp抓6S數 As Double

        Dim CalculateType As Integer
        CalculateType = C幹部薪資基礎資料幹部(TypeCode, TmpTable幹部薪資基礎資料, "CalculateType")
        If CalculateType = 3 Or CalculateType = 4 Then
            Dim Index As Integer
            For Index = 0 To TmpTable對應部門.Rows.Count - 1
                If TmpTable對應部門.Rows(Index).Item("Code").ToString.Trim() = Code.Trim() Then
                    Tmp抓6S數 = Tmp抓6S數 + C抓出6S分數幹部(TmpTable對應部門.Rows(Index).Item("Dept_code"), Tmp各部門6S)
                    OK = OK + 1 '有多少組長就加到多少
                End If
            Next
            ' With no mapped groups OK is 0, and Carate幹部 returns 0 instead of dividing.
            Tmp抓6S數 = Carate幹部(Tmp抓6S數, OK)
        Else
            Tmp抓6S數 = Tmp抓6S數 + C抓出6S分數幹部(DeptCode, Tmp各部門6S)
        End If
        分數 = CarateFour幹部(Tmp抓6S數, 100)
        Return 分數
    End Function

    ''' <summary>
    ''' SixSoneQ of the last matching department, rounded into an Integer; an empty value returns 0.
    ''' </summary>
    Public Shared Function C抓出6S分數幹部(ByVal Dept As String, ByVal Tmp各部門6S As DataTable) As Double
        Dim Index, 總額 As Integer
        For Index = 0 To Tmp各部門6S.Rows.Count - 1
            If Tmp各部門6S.Rows(Index).Item("Dept_code").ToString.Trim() = Dept.Trim() Then
                If Tmp各部門6S.Rows(Index).Item("SixSoneQ").ToString <> "" Then
                    總額 = IIf(Tmp各部門6S.Rows(Index).Item("SixSoneQ").ToString.Trim() = "", 0, Tmp各部門6S.Rows(Index).Item("SixSoneQ"))
                Else
                    Return 0
                End If
            End If
        Next
        Return 總額
    End Function
End Class
