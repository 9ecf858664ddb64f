' Computes a monthly bonus sheet for cadres (group leaders and section heads). TransTable幹部 takes
' one input row per cadre and a yyyyMM period. It loads the month's spec, headcount, output,
' expectation, group-mapping and 6S tables once, then fills one CadresValuebonus row per cadre by
' calling the C…幹部 calculators in dependency order. Most calculators first read CalculateType for
' the cadre's job code: types 1 and 2 mostly work on the cadre's own group, while 3 and 4 sum or
' average over the groups mapped to the cadre's code. InsertCadresValuebonus幹部 stores rows not yet
' recorded for the period, GetCadresTable reads them back, and Trans部門幹部總和 appends per-title
' subtotal rows to a summary table. The Shared methods share no state apart from the connection
' strings and SQL text fields.
Imports Microsoft.VisualBasic
Imports System.Data
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls

Public Class CCadres
    ''' <summary>
    ''' Connection string for the database holding ZlEmployee, zldept and EmpDiaoZhi.
    ''' </summary>
    Public Shared connstr As String = System.Configuration.ConfigurationManager.ConnectionStrings("XyHrConnectionString").ConnectionString
    ''' <summary>
    ''' Connection string for the database holding PieceRateWorkers, the spec and expectation
    ''' tables, SelfExpectations and CadresValuebonus.
    ''' </summary>
    Public Shared connstrASO As String = System.Configuration.ConfigurationManager.ConnectionStrings("ASOConnectionString2").ConnectionString
    ''' <summary>
    ''' Employee code, department and position for employees whose State is below 9; Get部門小單和時工
    ''' joins it to pay rows by code.
    ''' </summary>
    Public Shared strSqlEmployee所有在職人員和部門 As String = "select code,dept,ZhiWu from ZlEmployee WHERE State<9"
    ''' <summary>
    ''' Department code with long and short names; name2 is the key that the ASO aggregators compare
    ''' against PieceRateWorkers.dept.
    ''' </summary>
    Public Shared strSqlEmployee所有部門 As String = "select code,name1=longname,name2=name from zldept"

    ''' <summary>
    ''' Adds a typed insert parameter. ConvertEmptyStringToNull is off, so an empty text value is
    ''' sent as an empty string rather than DBNull.
    ''' </summary>
    Private Shared Sub AddInsertParameter(ByVal ds As SqlDataSource, ByVal Name As String, ByVal Type As TypeCode, ByVal Value As String)
        Dim TmpParameter As New Parameter(Name, Type, Value)
        TmpParameter.ConvertEmptyStringToNull = False
        ds.InsertParameters.Add(TmpParameter)
    End Sub

    ''' <summary>
    ''' Adds a string select parameter. The select still runs when a parameter is null, instead of
    ''' being cancelled and returning no rows.
    ''' </summary>
    Private Shared Sub AddSelectParameter(ByVal ds As SqlDataSource, ByVal Name As String, ByVal Value As String)
        Dim TmpParameter As New Parameter(Name, TypeCode.String, Value)
        TmpParameter.ConvertEmptyStringToNull = False
        ds.CancelSelectOnNullParameter = False
        ds.SelectParameters.Add(TmpParameter)
    End Sub

    ''' <summary>
    ''' Returns a new CadresValuebonus table with one row per TmpTableX row, in the same order.
    ''' TmpTableX must supply DeptCode, DEPT2, NAME, CODE, Job_TypeCode, TYPE, PyDate, PayType, type
    ''' and TypeCode. YearMonth is expected as yyyyMM, because the calendar helpers cut it with
    ''' Substring(0,4) and Substring(4,2).
    ''' </summary>
    Public Shared Function TransTable幹部(ByVal TmpTableX As DataTable, ByVal YearMonth As String) As DataTable

        Dim I, TmpTotalCountByTransID, intTotalValues As Integer
        Dim Tmpoutput, TmpAdays, TmpdaysOfMonth, s國定假日, TmpArate, HighestOvertime, Fbonus As Double
        Dim Bsalary, Expectations, ARatePay, AOvalue, ASvalue, ARvalue, RateReached, SValuebonus, NOMembers, SINSValue, Smembers, BDSValue, MembersRate, MembersRatebonus As Double
        Dim RateSValue, RateValuebonus, SixSoneQ, SixSoneQbonus, complement, Smoney, LastPpay, Tpay, vChinese As Double
        Dim TransID, TmpNFulldays, TmpDeptCode, CODE As String
        Dim Tmp個人效率, Tmp集體效率, Tmp效率 As Double


        Dim TmpTable線別 As New DataTable
        Dim TmpNDeptCode As String
        Dim TmpNDays As Integer
        ' Calendar figures for the month are computed once and reused for every cadre; together
        ' they give sdays below.
        Dim Tmp當月天數 As Integer = CMonthDays幹部(YearMonth)
        ' A comma-separated list of day numbers, consumed by C抓取國定假日天數幹部.
        Dim Tmp國定假日 As String = PayrollDataAccess.Get國定假日(YearMonth)
        Dim Tmp平均 As Double = (PayrollDataAccess.GetBasePaid(YearMonth) / (21.75)) / 8
        Dim Tmp星期天 As Integer = CSUNDAY幹部(YearMonth)
        ' Typed output table. Each loop pass appends exactly one row, so Rows(I) always refers to
        ' the row built for TmpTableX.Rows(I).
        Dim Tmp應發調整 As DataSet1.CadresValuebonusDataTable = New DataSet1.CadresValuebonusDataTable
        Dim TmpWorkTime, Tmp幹部薪資基礎資料, Tmp各組在職人數, Tmp對應部門狀態, Tmp對應部門件資, Tmp對應部門產值, Tmp部門件資, Tmp部門期望值, Tmp部門對應課別, Tmp各部門6S As DataTable
        ' Month-wide lookup tables are loaded once before the loop, so the per-cadre calculators
        ' only scan in-memory DataTables. The group mapping in Tmp對應部門狀態 drives every multi-group
        ' (type 3 and 4) figure.
        TmpWorkTime = CWorkers.GetTCinvestmentAndAdays(YearMonth)
        Tmp幹部薪資基礎資料 = Get幹部薪資基礎資料(YearMonth)
        Tmp各組在職人數 = Get各組在職人數(YearMonth)
        Tmp對應部門狀態 = Get對應多組狀態(YearMonth)
        Tmp對應部門件資 = Get對應各組件資ASO(YearMonth)
        Tmp對應部門產值 = Get對應各組產值ASO(YearMonth)
        Tmp部門件資 = Get部門小單和時工(YearMonth) '抓取幹部為小單和時工的部分 產值
        Tmp部門期望值 = Get部門期望值(YearMonth)
        Tmp部門對應課別 = PayrollDataAccess.Get各組對應課別(YearMonth)
        Tmp各部門6S = Get各組6S(YearMonth)


        For I = 0 To TmpTableX.Rows.Count - 1
            Tmp應發調整.Rows.Add(Tmp應發調整.NewRow())
            Tmp應發調整.Rows(I)("DeptCode") = TmpTableX.Rows(I)("DeptCode").ToString.Trim
            Tmp應發調整.Rows(I)("DEPT") = TmpTableX.Rows(I)("DEPT2").ToString.Trim
            ' TmpDeptCode and TransID are read back from the new row, so they hold trimmed values.
            ' TransID, the job type code, is the key for every spec lookup below.
            TmpDeptCode = (Tmp應發調整.Rows(I)("DeptCode"))
            Tmp應發調整.Rows(I)("NAME") = TmpTableX.Rows(I)("NAME").ToString.Trim
            Tmp應發調整.Rows(I)("CODE") = TmpTableX.Rows(I)("CODE").ToString.Trim
            Tmp應發調整.Rows(I)("Job_TypeCode") = TmpTableX.Rows(I)("Job_TypeCode").ToString.Trim
            TransID = (Tmp應發調整.Rows(I)("Job_TypeCode"))
            Tmp應發調整.Rows(I)("JOB_TYPE") = TmpTableX.Rows(I)("TYPE").ToString.Trim
            Tmp應發調整.Rows(I)("Hire_Date1") = (TmpTableX.Rows(I)("PyDate"))
            ' Hire_Date2 and PayDate must convert to Date, because CFbonus幹部 takes them as Date
            ' parameters.
            Tmp應發調整.Rows(I)("Hire_Date2") = PayrollDataAccess.GetHire_Date2Data(TmpTableX.Rows(I)("CODE"), TmpTableX.Rows(I)("PyDate"), YearMonth)
            Tmp應發調整.Rows(I)("PayDate") = PayrollDataAccess.GetPayDate(YearMonth)
            Tmp應發調整.Rows(I)("PayType") = (TmpTableX.Rows(I)("PayType"))
            Tmp應發調整.Rows(I)("Fulldays") = PayrollDataAccess.GetFulldays(TmpTableX.Rows(I)("CODE"), YearMonth)
            ' Adays is the cadre's worktime from the attendance table. It is 0 when the cadre has
            ' no row there or the value is blank.
            Tmp應發調整.Rows(I)("Adays") = CAdays幹部(TmpTableX.Rows(I)("CODE"), TmpWorkTime, ("worktime"))
            ' sdays is the days in the month, minus holidays not on a Sunday, minus Sundays.
            ' Example: a 31-day month with 4 Sundays and two weekday holidays gives 31 - 2 - 4 =
            ' 25. The value is the same for every cadre in the run.
            Tmp應發調整.Rows(I)("sdays") = Tmp當月天數 - C抓取國定假日天數幹部(Tmp國定假日, YearMonth) - Tmp星期天
            ' Arate = Adays / Fulldays at four decimals, or 0 when either is 0; e.g. 24 / 26 =
            ' 0.9231. It can exceed 1, so the bonus calls below cap it with IIf(... > 1, 1, ...).
            Tmp應發調整.Rows(I)("Arate") = Carate幹部(Tmp應發調整.Rows(I)("Adays"), Tmp應發調整.Rows(I)("Fulldays"))
            ' Adds the job's Amountbonus, the month's base pay, a fixed 150 and the job's
            ' HighestOvertime amount. A job code missing from the spec contributes 0 for both spec
            ' fields.
            Tmp應發調整.Rows(I)("Expectations") = C幹部薪資基礎資料幹部(TransID, Tmp幹部薪資基礎資料, ("Amountbonus")) + PayrollDataAccess.GetBasePaid(YearMonth) + 150 + C幹部薪資基礎資料幹部(TransID, Tmp幹部薪資基礎資料, ("HighestOvertime"))
            Tmp應發調整.Rows(I)("SelfEx") = Get自述期望值(TmpTableX.Rows(I)("CODE"), YearMonth)
            ' Base salary prorated by attendance and capped at the full base. With a base of 2175
            ' the daily rate is 100, so 20 days give 2000, while 23 days give 2300, which is cut
            ' to 2175.
            Tmp應發調整.Rows(I)("Bsalary") = Math.Min(((PayrollDataAccess.GetBasePaid(YearMonth) / 21.75) * Tmp應發調整.Rows(I)("Adays")), PayrollDataAccess.GetBasePaid(YearMonth))
            ' The full-attendance bonus needs Arate, both hire dates and the pay date already set
            ' on this row, so it must follow those assignments.
            Tmp應發調整.Rows(I)("Fbonus") = CFbonus幹部(Tmp應發調整.Rows(I)("Arate"), Tmp應發調整.Rows(I)("Hire_Date2"), Tmp應發調整.Rows(I)("PayDate"), Tmp應發調整.Rows(I)("CODE"), Tmp應發調整.Rows(I)("Adays"), PayrollDataAccess.GetFulldays(TmpTableX.Rows(I)("CODE"), YearMonth & "-2"), YearMonth, Tmp應發調整.Rows(I)("Hire_Date1"))
            ' ARatePay and AOvalue use the same CalculateType switch but read the piece-pay and
            ' output-value tables respectively; both tables are keyed by department code.
            Tmp應發調整.Rows(I)("ARatePay") = CARatePay幹部(TmpTableX.Rows(I)("CODE"), TransID, TmpDeptCode, Tmp幹部薪資基礎資料, Tmp對應部門件資, Tmp對應部門狀態)
            Tmp應發調整.Rows(I)("AOvalue") = CAOvalue幹部(TmpTableX.Rows(I)("CODE"), TransID, TmpDeptCode, Tmp幹部薪資基礎資料, Tmp對應部門產值, Tmp對應部門狀態)
            Tmp應發調整.Rows(I)("ASvalue") = CASvalue幹部(TmpTableX.Rows(I)("CODE"), TransID, TmpDeptCode, Tmp幹部薪資基礎資料, Tmp對應部門狀態, Tmp部門期望值)
            ' ARvalue scales the expectation by Fulldays/26 and never exceeds ASvalue. Example:
            ' ASvalue 10000 with 24 full days gives 240000/26 = 9230.7692, while 27 days give
            ' 10384.6154, which is capped to 10000. A zero ASvalue or Fulldays gives 0.
            Tmp應發調整.Rows(I)("ARvalue") = Math.Min(Carate幹部(Tmp應發調整.Rows(I)("ASvalue") * Tmp應發調整.Rows(I)("Fulldays"), 26), CDbl(Tmp應發調整.Rows(I)("ASvalue")))
            ' RateReached = AOvalue divided by the smaller of ASvalue and ARvalue, at four
            ' decimals; e.g. 8400 against 9230.7692 gives 0.91. It is 0 when either side is 0, and
            ' it is not capped here.
            Tmp應發調整.Rows(I)("RateReached") = CarateFour幹部(Tmp應發調整.Rows(I)("AOvalue"), Math.Min(Tmp應發調整.Rows(I)("ASvalue"), Tmp應發調整.Rows(I)("ARvalue")))
            ' The capped attendance rate is passed in, so attendance above 100% never raises the
            ' bonus.
            Tmp應發調整.Rows(I)("SValuebonus") = CSValuebonus幹部(TransID, Tmp幹部薪資基礎資料, Tmp應發調整.Rows(I)("RateReached"), IIf(Tmp應發調整.Rows(I)("Arate") > 1, 1, Tmp應發調整.Rows(I)("Arate")))
            ' NOMembers is given the department name (DEPT2), not the code, because the headcount
            ' table from Get各組在職人數 is keyed by department name.
            Tmp應發調整.Rows(I)("NOMembers") = CNOMembers幹部(TmpTableX.Rows(I)("CODE"), TransID, TmpTableX.Rows(I)("DEPT2"), Tmp幹部薪資基礎資料, Tmp各組在職人數, Tmp對應部門狀態)
            Tmp應發調整.Rows(I)("Smembers") = CSmembers幹部(TmpTableX.Rows(I)("CODE"), TransID, Tmp幹部薪資基礎資料, Tmp對應部門狀態)
            Tmp應發調整.Rows(I)("BDSValue") = CBDSValue幹部(TmpTableX.Rows(I)("CODE"), TransID, TmpDeptCode, Tmp幹部薪資基礎資料, Tmp對應部門狀態, Tmp部門對應課別, Tmp部門期望值)
            ' MembersRate needs NOMembers and Smembers from the two lines above, and the next line
            ' needs MembersRate, so these four assignments must keep this order.
            Tmp應發調整.Rows(I)("MembersRate") = CMembersRate幹部(TransID, Tmp幹部薪資基礎資料, Tmp應發調整.Rows(I)("NOMembers"), Tmp應發調整.Rows(I)("Smembers"))
            Tmp應發調整.Rows(I)("MembersRatebonus") = CMembersRatebonus幹部(TransID, Tmp幹部薪資基礎資料, Tmp應發調整.Rows(I)("MembersRate"), IIf(Tmp應發調整.Rows(I)("Arate") > 1, 1, Tmp應發調整.Rows(I)("Arate")))
            ' RateSValue compares output against BDSValue for CalculateType 2 and 3 only. The next
            ' line turns it into money using the spec amount and capped attendance.
            Tmp應發調整.Rows(I)("RateSValue") = CRateSValue幹部(TransID, Tmp幹部薪資基礎資料, Tmp應發調整.Rows(I)("AOvalue"), Tmp應發調整.Rows(I)("BDSValue"))
            Tmp應發調整.Rows(I)("RateValuebonus") = CRateValuebonus幹部(TransID, Tmp幹部薪資基礎資料, Tmp應發調整.Rows(I)("RateSValue"), IIf(Tmp應發調整.Rows(I)("Arate") > 1, 1, Tmp應發調整.Rows(I)("Arate")))
            Tmp應發調整.Rows(I)("SixSoneQ") = CSixSoneQ幹部(TmpTableX.Rows(I)("CODE"), TransID, TmpDeptCode, Tmp幹部薪資基礎資料, Tmp對應部門狀態, Tmp各部門6S)
            Tmp應發調整.Rows(I)("SixSoneQbonus") = CSixSoneQbonus幹部(TransID, Tmp幹部薪資基礎資料, Tmp應發調整.Rows(I)("SixSoneQ"), IIf(Tmp應發調整.Rows(I)("Arate") > 1, 1, Tmp應發調整.Rows(I)("Arate")))
            ' complement and TPay are stored as 0 here. They still take part in Smoney and in the
            ' insert, so those columns are never null.
            Tmp應發調整.Rows(I)("complement") = 0
            ' Capped overtime uses sdays, Arate and RateReached, so it must run after all three
            ' are set on the row.
            Tmp應發調整.Rows(I)("HighestOvertime") = GetTmp幹部封頂加班費(Tmp應發調整.Rows(I)("CODE"), YearMonth, TransID, Tmp幹部薪資基礎資料, Tmp應發調整.Rows(I)("Adays"), Tmp應發調整.Rows(I)("sdays"), Tmp應發調整.Rows(I)("Arate"), Tmp應發調整.Rows(I)("RateReached"))

            ' Smoney totals the paid components only. ARatePay, AOvalue and the other ratio inputs
            ' are stored alongside it but do not enter the total.
            Tmp應發調整.Rows(I)("Smoney") = Tmp應發調整.Rows(I)("Bsalary") + Tmp應發調整.Rows(I)("Fbonus") + Tmp應發調整.Rows(I)("SValuebonus") + Tmp應發調整.Rows(I)("RateValuebonus") + Tmp應發調整.Rows(I)("SixSoneQbonus") + Tmp應發調整.Rows(I)("complement") + Tmp應發調整.Rows(I)("HighestOvertime") + Tmp應發調整.Rows(I)("MembersRatebonus")
            Tmp應發調整.Rows(I)("LastPpay") = PayrollDataAccess.Get上月應發金額(TmpTableX.Rows(I)("CODE"), YearMonth)
            Tmp應發調整.Rows(I)("TPay") = 0
            Tmp應發調整.Rows(I)("DATE") = YearMonth
            Tmp應發調整.Rows(I)("type") = PayrollDataAccess.GetJobTypeData(TmpTableX.Rows(I)("CODE"), TmpTableX.Rows(I)("type"), YearMonth)
            Tmp應發調整.Rows(I)("PyDate") = (TmpTableX.Rows(I)("PyDate"))
            Tmp應發調整.Rows(I)("TypeCode") = PayrollDataAccess.GetJobTypeCode(TmpTableX.Rows(I)("CODE"), TmpTableX.Rows(I)("TypeCode"), YearMonth)
        Next
        Return Tmp應發調整

    End Function

    ''' <summary>
    ''' Capped overtime pay: the job's HighestOvertime amount plus 50 for each attended day beyond
    ''' the required sdays. The sum is multiplied by an attendance ratio capped at 1 and by
    ''' RateReached capped at 1.
    ''' </summary>
    Public Shared Function GetTmp幹部封頂加班費(ByVal TmpCode As String, ByVal TmpDate As String, ByVal TmpNewType As String, ByVal Tmp幹部薪資基礎資料 As DataTable, ByVal Tmp出勤天數 As Double, ByVal Tmp應出勤天數 As Double, ByVal Tmp出勤率 As Double, ByVal Tmp達成率 As Double) As Double
        Dim Tmp每天的加班薪 As Double = C幹部薪資基礎資料幹部(TmpNewType, Tmp幹部薪資基礎資料, ("HighestOvertime"))
        Dim Tmp封頂加班 As Double
        Dim Tmp特別加班 As Double = CMonthly.GetTmp特別加班(TmpCode, TmpDate)
        Dim Tmp當月天數 As Double = PayrollDataAccess.GetFulldays(TmpCode, TmpDate & "-2")
        Dim Tmptable本月排假資料每人統計 As Double
        ' When special overtime days exist, they are taken out of the attended days for both the
        ' extra-day count and the ratio. The ratio is then recomputed against the Fulldays value
        ' for the "-2" period instead of using Arate.
        If Tmp特別加班 > 0 Then

            ' Example: Adays 26, special overtime 2 and Fulldays 26 give (26 - 2) / 26 = 0.923.
            ' The ratio is floored at 0 here and capped at 1 on the next line.
            Tmp封頂加班 = Math.Max((Tmp出勤天數 - Tmp特別加班) / Tmp當月天數, 0)
            Tmptable本月排假資料每人統計 = ((Tmp每天的加班薪) + (50 * (Math.Max(Tmp出勤天數 - Tmp特別加班 - Tmp應出勤天數, 0)))) * (IIf(Tmp封頂加班 > 1, 1, Tmp封頂加班)) * (IIf(Tmp達成率 > 1, 1, Tmp達成率))
        Else
            ' Example: HighestOvertime 300, Adays 27, sdays 25, Arate 1.04 and RateReached 0.9
            ' give (300 + 50 × 2) × 1 × 0.9 = 360.
            Tmptable本月排假資料每人統計 = ((Tmp每天的加班薪) + (50 * (Math.Max(Tmp出勤天數 - Tmp應出勤天數, 0)))) * (IIf(Tmp出勤率 > 1, 1, Tmp出勤率)) * (IIf(Tmp達成率 > 1, 1, Tmp達成率))
        End If
        Return Tmptable本月排假資料每人統計
    End Function


    ''' <summary>
    ''' Writes each row of TmpTable to CadresValuebonus under period TmpDate. Nothing is written
    ''' when TmpDate is empty, or for a cadre where FindCreated does not return 0, so a repeated run
    ''' for the same month adds no second row for an already recorded code. Rows with an empty CODE
    ''' are never inserted.
    ''' </summary>
    Public Shared Sub InsertCadresValuebonus幹部(ByVal TmpDate As String, ByVal TmpTable As DataTable)
        Dim I As Integer
        Dim SqlString As String
        Dim TmpTalbe As DataTable = New DataTable
        Dim TmpInsert As SqlDataSource
        Dim TmpField As String
        If TmpDate <> "" Then
            TmpTalbe = TmpTable
            For I = 0 To TmpTalbe.Rows.Count - 1
                ' FindCreated is given the code, the target table name and the period; only a
                ' result of 0 leads to an insert.
                If PayrollDataAccess.FindCreated(TmpTalbe.Rows(I)("CODE").ToString(), "CadresValuebonus", TmpDate) = 0 Then
                    SqlString = "INSERT INTO CadresValuebonus(DeptCode,DEPT,NAME,CODE,Job_TypeCode,JOB_TYPE,Hire_Date1,Hire_Date2,PayDate,PayType,Fulldays,Adays,sdays,Arate,Expectations,SelfEx,Bsalary,Fbonus,ARatePay,AOvalue,ASvalue,ARvalue,RateReached,SValuebonus,NOMembers,Smembers,BDSValue,MembersRate,MembersRatebonus,RateSValue,RateValuebonus,SixSoneQ,SixSoneQbonus,complement,HighestOvertime,Smoney,LastPpay,TPay,DATE,CreateTime) values("
                    SqlString = SqlString & "@DeptCode,@DEPT,@NAME,@CODE,@Job_TypeCode,@JOB_TYPE,@Hire_Date1,@Hire_Date2,@PayDate,@PayType,@Fulldays,@Adays,@sdays,@Arate,@Expectations,@SelfEx,@Bsalary,@Fbonus,@ARatePay,@AOvalue,@ASvalue,@ARvalue,@RateReached,@SValuebonus,@NOMembers,@Smembers,@BDSValue,@MembersRate,@MembersRatebonus,@RateSValue,@RateValuebonus,@SixSoneQ,@SixSoneQbonus,@complement,@HighestOvertime,@Smoney,@LastPpay,@TPay,@DATE,@CreateTime)"
                    ' A fresh SqlDataSource is built per row, so its parameter collection holds
                    ' only that row's values.
                    TmpInsert = New SqlDataSource(connstrASO, "")
                    TmpInsert.InsertCommand = SqlString
                    ' Text columns are passed as strings. ToString turns DBNull into an empty
                    ' string, which AddInsertParameter keeps as an empty string.
                    For Each TmpField In New String() {"DeptCode", "DEPT", "NAME", "CODE", "Job_TypeCode", "JOB_TYPE"}
                        AddInsertParameter(TmpInsert, TmpField, TypeCode.String, TmpTalbe.Rows(I)(TmpField).ToString)
                    Next
                    ' Dates are sent as "yyyy-MM-dd 00:00:00" strings. These columns must hold
                    ' Date values, because TransDate幹部 takes a Date.
                    AddInsertParameter(TmpInsert, "Hire_Date1", TypeCode.String, TransDate幹部(TmpTalbe.Rows(I)("Hire_Date1")))
                    AddInsertParameter(TmpInsert, "Hire_Date2", TypeCode.String, TransDate幹部(TmpTalbe.Rows(I)("Hire_Date2")))
                    AddInsertParameter(TmpInsert, "PayDate", TypeCode.String, TransDate幹部(TmpTalbe.Rows(I)("PayDate")))
                    AddInsertParameter(TmpInsert, "PayType", TypeCode.String, TmpTalbe.Rows(I)("PayType").ToString)
                    ' Numeric columns go through FindSpaceTo0幹部, so a blank or DBNull value is
                    ' sent as "0".
                    For Each TmpField In New String() {"Fulldays", "Adays", "sdays", "Arate", "Expectations", "SelfEx", "Bsalary", "Fbonus", "ARatePay", "AOvalue", "ASvalue", "ARvalue", "RateReached", "SValuebonus", "NOMembers", "Smembers", "BDSValue", "MembersRate", "MembersRatebonus", "RateSValue", "RateValuebonus", "SixSoneQ", "SixSoneQbonus", "complement", "HighestOvertime", "Smoney", "LastPpay", "TPay"}
                        AddInsertParameter(TmpInsert, TmpField, TypeCode.Double, FindSpaceTo0幹部(TmpTalbe.Rows(I)(TmpField).ToString))
                    Next
                    AddInsertParameter(TmpInsert, "DATE", TypeCode.String, TmpDate)
                    ' CreateTime drops the time of day, because TransDate幹部 keeps only the date
                    ' part and appends midnight.
                    AddInsertParameter(TmpInsert, "CreateTime", TypeCode.String, TransDate幹部(Now))
                    If TmpTalbe.Rows(I)("CODE").ToString <> "" Then TmpInsert.Insert()
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' Self-stated expectation for one employee: MONEY from the first SelfExpectations row for the
    ''' code, or 0 when there is no row or the value is blank.
    ''' </summary>
    Public Shared Function Get自述期望值(ByVal Code As String, ByVal TmpDate As String) As Integer
        Dim ds As SqlDataSource
        Dim Dv As DataView
        ds = New SqlDataSource(connstrASO, "SELECT " & "MONEY from SelfExpectations where Code = @Code")
        AddSelectParameter(ds, "Code", Code)
        Dv = DirectCast(ds.Select(New DataSourceSelectArguments), DataView)
        If Dv.Count > 0 Then
            ' CInt rounds a fractional amount to the nearest integer with halves going to even, so
            ' 1234.5 becomes 1234.
            Return CInt(IIf(Trim(Dv.Item(0).Item("MONEY").ToString) = "", 0, Trim(Dv.Item(0).Item("MONEY").ToString)))
        Else
            Return 0
        End If
    End Function


    ''' <summary>
    ''' Department expectation values for the period, as distinct (Dept_code, money) pairs.
    ''' CASvalue幹部 and C部門期望值幹部 read them.
    ''' </summary>
    Public Shared Function Get部門期望值(ByVal TmpDate As String) As DataTable
        Dim strSQL As String = "select Dept_code,money from DeptExpectations where date = @TmpDate"
        Dim ds As SqlDataSource = New SqlDataSource(connstrASO, strSQL)
        AddSelectParameter(ds, "TmpDate", TmpDate)
        Dim Dv As DataView = DirectCast(ds.Select(New DataSourceSelectArguments), DataView)
        Return Dv.ToTable("test", True, "Dept_code", "money")
    End Function
    ''' <summary>
    ''' Output value per department code for the period. Each zldept row is matched to version-2
    ''' PieceRateWorkers rows by short name (name2 against dept), and AOvalue is summed per
    ''' department code.
    ''' </summary>
    Public Shared Function Get對應各組產值ASO(ByVal TmpDate As String) As DataTable
        Dim ds As SqlDataSource = New SqlDataSource(connstr, strSqlEmployee所有部門)
        Dim Dv As DataView = DirectCast(ds.Select(New DataSourceSelectArguments), DataView)
        Dim Dv部門 As DataView
        Dim Ds部門 As SqlDataSource
        Dim strSql部門 As String = "select dept,cost2=AOvalue from PieceRateWorkers where date = @TmpDate and version = 2"
        Dim TMPT As DataTable
        Dim I, IndexOf, II, Tmpcount As Integer
        Ds部門 = New SqlDataSource(connstrASO, strSql部門)
        AddSelectParameter(Ds部門, "TmpDate", TmpDate)
        Dv部門 = DirectCast(Ds部門.Select(New DataSourceSelectArguments), DataView)
        TMPT = New DataTable
        TMPT.Columns.Add(New System.Data.DataColumn("Dept_code", GetType(String)))
        TMPT.Columns.Add(New System.Data.DataColumn("money", GetType(Decimal)))
        ' The table starts with one blank row. A new department fills the current last (blank) row
        ' and then appends another blank one, so the result always ends with an empty row, and
        ' lookups must tolerate a blank Dept_code.
        TMPT.Rows.Add(TMPT.NewRow())
        ' Every department is compared with every version-2 row. Example: two rows for the same
        ' department name worth 100 and 50, under code 01, give a single row 01 = 150.
        For I = 0 To (Dv.Count - 1)
            For II = 0 To (Dv部門.Count - 1)
                If Dv(I)("name2").ToString.Trim = Dv部門(II)("dept").ToString.Trim Then
                    ' Check部門COUNT decides whether this code already has a row. If it does,
                    ' Check部門有無 supplies that row's index and the amount is added there.
                    Tmpcount = CWorkers.Check部門COUNT(TMPT, Dv(I)("code").ToString.Trim)
                    If Tmpcount > 0 Then
                        IndexOf = CWorkers.Check部門有無(TMPT, Dv(I)("code").ToString.Trim)
                        TMPT.Rows(IndexOf)("money") = TMPT.Rows(IndexOf)("money") + Dv部門(II)("cost2")
                    Else
                        TMPT.Rows(TMPT.Rows.Count - 1)("Dept_code") = Dv(I)("code")
                        TMPT.Rows(TMPT.Rows.Count - 1)("money") = Dv部門(II)("cost2")
                        TMPT.Rows.Add(TMPT.NewRow())
                    End If
                End If
            Next
        Next

        Return TMPT
    End Function


    ''' <summary>
    ''' Same join and blank-row accumulation as Get對應各組產值ASO, but it sums TCinvestment, giving piece
    ''' pay per department code for CARatePay幹部.
    ''' </summary>
    Public Shared Function Get對應各組件資ASO(ByVal TmpDate As String) As DataTable
        Dim ds As SqlDataSource = New SqlDataSource(connstr, strSqlEmployee所有部門)
        Dim Dv As DataView = DirectCast(ds.Select(New DataSourceSelectArguments), DataView)
        Dim Dv部門 As DataView
        Dim Ds部門 As SqlDataSource
        Dim strSql部門 As String = "select dept,cost2=TCinvestment from PieceRateWorkers where date = @TmpDate and version = 2"
        Dim TMPT As DataTable
        Dim I, IndexOf, II, Tmpcount As Integer
        Ds部門 = New SqlDataSource(connstrASO, strSql部門)
        AddSelectParameter(Ds部門, "TmpDate", TmpDate)
        Dv部門 = DirectCast(Ds部門.Select(New DataSourceSelectArguments), DataView)
        TMPT = New DataTable
        TMPT.Columns.Add(New System.Data.DataColumn("Dept_code", GetType(String)))
        TMPT.Columns.Add(New System.Data.DataColumn("money", GetType(Decimal)))
        TMPT.Rows.Add(TMPT.NewRow())
        For I = 0 To (Dv.Count - 1)
            For II = 0 To (Dv部門.Count - 1)
                If Dv(I)("name2").ToString.Trim = Dv部門(II)("dept").ToString.Trim Then

                    Tmpcount = CWorkers.Check部門COUNT(TMPT, Dv(I)("code").ToString.Trim)
                    If Tmpcount > 0 Then
                        IndexOf = CWorkers.Check部門有無(TMPT, Dv(I)("code").ToString.Trim)
                        TMPT.Rows(IndexOf)("money") = TMPT.Rows(IndexOf)("money") + Dv部門(II)("cost2")
                    Else
                        TMPT.Rows(TMPT.Rows.Count - 1)("Dept_code") = Dv(I)("code")
                        TMPT.Rows(TMPT.Rows.Count - 1)("money") = Dv部門(II)("cost2")
                        TMPT.Rows.Add(TMPT.NewRow())
                    End If
                End If
            Next
        Next

        Return TMPT
    End Function

    ''' <summary>
    ''' 6S score per department code for the period, as distinct pairs; C抓出6S分數幹部 reads it.
    ''' </summary>
    Public Shared Function Get各組6S(ByVal TmpDate As String) As DataTable
        Dim ds As SqlDataSource
        Dim Dv As DataView
        ds = New SqlDataSource(connstrASO, "SELECT Dept_code,SixSoneQ from SixSoneQ where Date = @TmpDate")
        AddSelectParameter(ds, "TmpDate", TmpDate)

        Dv = DirectCast(ds.Select(New DataSourceSelectArguments), DataView)
        Return Dv.ToTable("test", True, "Dept_code", "SixSoneQ")
    End Function

    ''' <summary>
    ''' Cadre-to-group mapping for the period: each row links a cadre Code to one Dept_code and
    ''' Dept_name. A cadre with several rows is treated by the type 3 and 4 calculators as covering
    ''' several groups, and C共管幾個組幹部 counts those rows.
    ''' </summary>
    Public Shared Function Get對應多組狀態(ByVal TmpDate As String) As DataTable
        Dim ds As SqlDataSource
        Dim Dv As DataView
        ds = New SqlDataSource(connstrASO, "select Dept_code,Dept_name,Code from DepartmentReferenceSpec where Date = @TmpDate")
        AddSelectParameter(ds, "TmpDate", TmpDate)
        Dv = DirectCast(ds.Select(New DataSourceSelectArguments), DataView)
        Return Dv.ToTable("test", True, "Dept_code", "Dept_name", "Code")
    End Function
    ''' <summary>
    ''' Headcount per department name from version-1 PieceRateWorkers rows, grouped by dept; the key
    ''' is the name, not the code.
    ''' </summary>
    Public Shared Function Get各組在職人數(ByVal TmpDate As String) As DataTable
        Dim ds As SqlDataSource
        Dim Dv As DataView
        ds = New SqlDataSource(connstrASO, "select dept,count =count(*) from PieceRateWorkers where version = 1 and date = @TmpDate group by dept")
        AddSelectParameter(ds, "TmpDate", TmpDate)
        '人數
        Dv = DirectCast(ds.Select(New DataSourceSelectArguments), DataView)
        Return Dv.ToTable("test", True, "dept", "count")
    End Function

    ''' <summary>
    ''' Returns one column's value from the first row whose code matches, rounded to two decimals
    ''' through Format (1234.567 becomes 1234.57). A blank value or no matching row returns 0.
    ''' </summary>
    Public Shared Function Find應發調整幹部(ByVal code As String, ByVal Tmptable應發調整 As DataTable, ByVal TmpField As String) As Double
        Dim I As Integer
        Dim Tmpsingle As Double = 0
        For I = 0 To Tmptable應發調整.Rows.Count - 1
            If Tmptable應發調整.Rows(I)("code").ToString.Trim = code.Trim Then
                If Tmptable應發調整.Rows(I)(TmpField).ToString <> "" Then
                    Tmpsingle = CDbl(Tmptable應發調整.Rows(I)(TmpField))
                    Find應發調整幹部 = Format(Tmpsingle, "0.00")
                    Exit Function
                Else
                    Find應發調整幹部 = 0
                    Exit Function
                End If
            End If
        Next
        Find應發調整幹部 = Format(Tmpsingle, "0.00")

    End Function

    ''' <summary>
    ''' Spec rows per job code for the period. JOB_CODE is matched against the cadre's Job_TypeCode,
    ''' and CalculateType chooses the formula branch in most calculators.
    ''' </summary>
    Public Shared Function Get幹部薪資基礎資料(ByVal TmpDate As String) As DataTable
        Dim ds As SqlDataSource
        Dim Dv As DataView
        ds = New SqlDataSource(connstrASO, "select JOB_CODE,JOB_TYPE,HighestOvertime,Amountbonus,SValuebonusRate,MembersRatebonus,SixSoneQbonusRate,JOB_TYPE_Ex,CalculateType from CadresValuebonusSpec where Date = @TmpDate")
        AddSelectParameter(ds, "TmpDate", TmpDate)
        Dv = DirectCast(ds.Select(New DataSourceSelectArguments), DataView)
        Return Dv.ToTable("test", True, "JOB_CODE", "JOB_TYPE", "HighestOvertime", "Amountbonus", "SValuebonusRate", "MembersRatebonus", "SixSoneQbonusRate", "JOB_TYPE_Ex", "CalculateType")
    End Function

    ''' <summary>
    ''' Average Smoney of the rows whose JOB_TYPE equals TmpTypeName and whose Arate is at least 1.
    ''' Example: two qualifying rows with 3000 and 3600 give 3300. Returns 0 when no row qualifies.
    ''' </summary>
    Public Shared Function C全部針車組長應發平均幹部(ByVal TmpTypeName As String, ByVal Tmptable2 As DataTable) As Double
        Dim I, Tmpcount As Integer
        Dim Tmpsingle, Tmp總錢 As Double
        For I = 0 To Tmptable2.Rows.Count - 1
            ' And evaluates both operands, so Arate must be numeric on every row, even on rows
            ' whose job type does not match.
            If (Tmptable2.Rows(I)("Arate") >= 1 And Tmptable2.Rows(I)("JOB_TYPE").ToString.Trim = TmpTypeName.Trim) Then
                Tmp總錢 += Tmptable2.Rows(I)("Smoney")
                Tmpcount += 1
            End If
        Next
        Tmp總錢 = CarateFour幹部(Tmp總錢, Tmpcount)
        Return Tmp總錢
    End Function
    ''' <summary>
    ''' Reads absence and lateness through PayrollDataAccess.GetAbsenteeismAndLate: item 0 for Type
    ''' "Absenteeism", item 1 for "Late". Any other Type returns 0.
    ''' </summary>
    Public Shared Function CAbsenteeismAndLate幹部(ByVal Code As String, ByVal TmpDate As String, ByVal Type As String) As Double
        Dim TmpLate As Double
        Dim TmpList As System.Collections.ArrayList
        TmpList = New System.Collections.ArrayList
        TmpLate = 0
        If Type = "Absenteeism" Then
            TmpList = PayrollDataAccess.GetAbsenteeismAndLate(Code, TmpDate)
            CAbsenteeismAndLate幹部 = CDbl(TmpList.Item(0))
            TmpLate = CDbl(TmpList.Item(1))
        ElseIf Type = "Late" Then
            CAbsenteeismAndLate幹部 = CDbl(PayrollDataAccess.GetAbsenteeismAndLate(Code, TmpDate).Item(1))
        End If
    End Function


    ''' <summary>
    ''' Looks up one numeric field by employee code. When several rows share the code, the last one
    ''' wins; blank values read as 0, and a missing code gives 0.
    ''' </summary>
    Public Shared Function CAdays幹部(ByVal Code As String, ByVal TmpTalbe件資和出勤天數 As DataTable, ByVal TmpField As String) As Double
        Dim i As Integer
        CAdays幹部 = 0
        For i = 0 To TmpTalbe件資和出勤天數.Rows.Count - 1
            If TmpTalbe件資和出勤天數.Rows(i)("CODE").ToString.Trim = Code.Trim Then
                CAdays幹部 = CDbl(IIf(TmpTalbe件資和出勤天數.Rows(i)(TmpField).ToString = "", 0, TmpTalbe件資和出勤天數.Rows(i)(TmpField)))
            End If
        Next
    End Function

    ''' <summary>
    ''' Spec lookup by job code: the first matching JOB_CODE decides, and a blank field yields 0. An
    ''' unknown job code yields the Double default 0, which sends the CalculateType-based
    ''' calculators to their fall-through branch.
    ''' </summary>
    Public Shared Function C幹部薪資基礎資料幹部(ByVal Code As String, ByVal TmpTable As DataTable, ByVal TmpField As String) As Double
        Dim I As Integer
        For I = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(I)("JOB_CODE").ToString.Trim = Code.Trim Then
                If TmpTable.Rows(I)(TmpField).ToString <> "" Then
                    C幹部薪資基礎資料幹部 = CDbl(TmpTable.Rows(I)(TmpField))
                    Exit Function
                Else
                    C幹部薪資基礎資料幹部 = 0
                    Exit Function
                End If
            End If
        Next
        Return C幹部薪資基礎資料幹部
    End Function
    ''' <summary>
    ''' Integer lookup by cadre code. The last non-blank match wins, but any blank value met during
    ''' the scan returns 0 at once.
    ''' </summary>
    Public Shared Function C幹部對應多個部門基礎資料幹部(ByVal Code As String, ByVal TmpTable As DataTable, ByVal TmpField As String) As Double
        Dim I As Integer
        For I = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(I)("CODE").ToString.Trim = Code.Trim Then
                If TmpTable.Rows(I)(TmpField).ToString <> "" Then
                    C幹部對應多個部門基礎資料幹部 = CInt(TmpTable.Rows(I)(TmpField))
                Else
                    Return 0
                End If
            End If
        Next
        Return C幹部對應多個部門基礎資料幹部
    End Function
    ''' <summary>
    ''' Section (課別) lookup by department code. The last non-blank match wins, a blank field returns
    ''' "0", and no match returns an empty string.
    ''' </summary>
    Public Shared Function C部門對應的課別幹部(ByVal DeptCode As String, ByVal TmpTable As DataTable, ByVal TmpField As String) As String
        Dim I As Integer
        C部門對應的課別幹部 = ""
        For I = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(I)("Dept_code").ToString.Trim = DeptCode.Trim Then
                If TmpTable.Rows(I)(TmpField).ToString <> "" Then
                    C部門對應的課別幹部 = TmpTable.Rows(I)(TmpField)
                Else
                    Return CStr(0)
                End If
            End If
        Next
        Return C部門對應的課別幹部
    End Function
    ''' <summary>
    ''' Expectation lookup by department code. The last match wins, a blank money value returns 0,
    ''' and no match gives 0.
    ''' </summary>
    Public Shared Function C部門期望值幹部(ByVal DeptCode As String, ByVal TmpTable As DataTable, ByVal TmpField As String) As Double
        Dim I As Integer
        C部門期望值幹部 = 0
        For I = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(I)("Dept_code").ToString.Trim = DeptCode.Trim Then
                If TmpTable.Rows(I)(TmpField).ToString <> "" Then
                    C部門期望值幹部 = CDbl(TmpTable.Rows(I)(TmpField))
                Else
                    C部門期望值幹部 = 0
                    Exit Function
                End If
            End If
        Next
        Return C部門期望值幹部
    End Function

    ''' <summary>
    ''' Full-attendance bonus: 150 when at least 195 days lie between either the second hire date or
    ''' the promotion date and the pay date, otherwise 50. The bonus is kept whole when the special
    ''' full-attendance count is positive and not above the attended days. Otherwise it drops to 0
    ''' if Arate is below 1.
    ''' </summary>
    Public Shared Function CFbonus幹部(ByVal Tmp出勤率 As Double, ByVal Tmp到職日期 As Date, ByVal Tmp計薪日期 As Date, ByVal TmpCode As String, ByVal Tmp出勤天數 As Double, ByVal Tmptable特殊資料全勤 As Double, ByVal TmpYearMonth As String, ByVal Tmp進廠日期 As Date) As Double
        Dim Tmp研修期間天數 As Integer
        ' DateDiff counts calendar days. A hire date after the pay date gives a negative count and
        ' therefore the 50 tier.
        Tmp研修期間天數 = DateDiff(DateInterval.Day, Tmp到職日期, Tmp計薪日期)
        Dim Tmp目前主管期間天數 As Integer
        Dim Tmp升為主管日期 As Date
        Tmp升為主管日期 = Get升為幹部日期(Tmp進廠日期, TmpCode, TmpYearMonth)
        Tmp目前主管期間天數 = DateDiff(DateInterval.Day, Tmp升為主管日期, Tmp計薪日期)

        If Tmp研修期間天數 >= 195 Or Tmp目前主管期間天數 >= 195 Then
            CFbonus幹部 = 150
        Else
            CFbonus幹部 = 50
        End If
        ' Example: 24 attended days with a special count of 22 keep the bonus even at Arate 0.92.
        ' With a special count of 0, the same Arate yields 0, while an Arate of 1 or more keeps
        ' it.
        If Tmptable特殊資料全勤 <= Tmp出勤天數 And Tmptable特殊資料全勤 > 0 Then
            Return CFbonus幹部
        Else
            If Tmp出勤率 < 1 Then
                CFbonus幹部 = 0
            End If
        End If
    End Function

    ''' <summary>
    ''' Promotion date. Among the employee's EmpDiaoZhi transfers into a position listed in
    ''' PayrollDataAccess.strSqlEmployee幹部工種名稱, dated on or before the period's last date, the
    ''' earliest date is taken; a row at that date with a changed position must also exist. If none
    ''' is found, the factory entry date is returned.
    ''' </summary>
    Public Shared Function Get升為幹部日期(ByVal Tmp進廠日期 As Date, ByVal TmpCode As String, ByVal TmpYearMonth As String) As Date
        Dim Ds As SqlDataSource
        Dim Dv As DataView
        Dim strSqlString As String
        strSqlString = "select * from EmpDiaoZhi dz where dz.NewZhiWu <> dz.OldZhiWu and  dz.fdate =(select min(fdate) as FDate from EmpDiaoZhi where  fdate <= @LastDate and newcode = @TmpCode and NewZhiWu in " & PayrollDataAccess.strSqlEmployee幹部工種名稱 & ") and dz.newcode = @TmpCode "
        Ds = New SqlDataSource(connstr, strSqlString)
        AddSelectParameter(Ds, "LastDate", CStr(PayrollDataAccess.TransLastDateNO(TmpYearMonth, 0)))
        AddSelectParameter(Ds, "TmpCode", TmpCode)
        Dv = DirectCast(Ds.Select(New DataSourceSelectArguments), DataView)
        If Dv.Count > 0 Then
            ' FDate is read as text and converted back to Date by the function's return type.
            Return Trim(CStr(Dv.Item(0).Item("FDate"))).ToString
        Else
            Return Tmp進廠日期
        End If

    End Function

    ''' <summary>
    ''' Piece pay credited to a cadre: types 1 and 2 read the cadre's own department code, types 3
    ''' and 4 add up every group mapped to the cadre's code, and any other type returns 0. Example:
    ''' a type 3 cadre mapped to groups worth 1200 and 800 gets 2000.
    ''' </summary>
    Public Shared Function CARatePay幹部(ByVal Code As String, ByVal TYPECODE As String, ByVal Dept As String, ByVal TmpTable幹部薪資基礎資料 As DataTable, ByVal TmpTable件資 As DataTable, ByVal TmpTable對應部門 As DataTable) As Double
        Dim I As Integer
        Dim Tmp計算方式 As Integer
        Dim Tmp件資 As Double

        Tmp計算方式 = CInt(C幹部薪資基礎資料幹部(TYPECODE, TmpTable幹部薪資基礎資料, ("CalculateType")))
        If Tmp計算方式 = 1 Or Tmp計算方式 = 2 Then
            Tmp件資 = CMembers抓取件資幹部(Dept, TmpTable件資)
        ElseIf Tmp計算方式 = 3 Then
            For I = 0 To TmpTable對應部門.Rows.Count - 1
                If TmpTable對應部門.Rows(I)("Code").ToString.Trim = Code.Trim Then
                    Tmp件資 = Tmp件資 + CMembers抓取件資幹部(TmpTable對應部門.Rows(I)("Dept_code").ToString.Trim, TmpTable件資)
                End If
            Next
        ElseIf Tmp計算方式 = 4 Then
            For I = 0 To TmpTable對應部門.Rows.Count - 1
                If TmpTable對應部門.Rows(I)("Code").ToString.Trim = Code.Trim Then
                    Tmp件資 = Tmp件資 + CMembers抓取件資幹部(TmpTable對應部門.Rows(I)("Dept_Code").ToString.Trim, TmpTable件資)
                End If
            Next
        End If
        Return Tmp件資
    End Function

    ''' <summary>
    ''' Money lookup by department code in a table built by the ASO aggregators. The last matching
    ''' non-blank row wins, a blank money value returns 0 immediately, and no match gives 0.
    ''' </summary>
    Public Shared Function CMembers抓取件資幹部(ByVal Dept_Code As String, ByVal TmpTable件資 As DataTable) As Double
        Dim I As Integer
        For I = 0 To TmpTable件資.Rows.Count - 1
            If TmpTable件資.Rows(I)("Dept_code").ToString.Trim = Dept_Code.Trim Then
                If TmpTable件資.Rows(I)("money").ToString <> "" Then
                    CMembers抓取件資幹部 = CDbl(TmpTable件資.Rows(I)("money"))
                Else
                    CMembers抓取件資幹部 = 0
                    Exit Function
                End If
            End If
        Next
        Return CMembers抓取件資幹部
    End Function

    ''' <summary>
    ''' Same branch structure as CARatePay幹部, applied to the output-value table; the result feeds
    ''' RateReached and RateSValue.
    ''' </summary>
    Public Shared Function CAOvalue幹部(ByVal Code As String, ByVal TYPECODE As String, ByVal Dept As String, ByVal TmpTable幹部薪資基礎資料 As DataTable, ByVal TmpTable產值 As DataTable, ByVal TmpTable對應部門 As DataTable) As Double
        Dim I As Integer
        Dim Tmp計算方式 As Integer
        Dim Tmp件資 As Double

        Tmp計算方式 = CInt(C幹部薪資基礎資料幹部(TYPECODE, TmpTable幹部薪資基礎資料, ("CalculateType")))
        If Tmp計算方式 = 1 Or Tmp計算方式 = 2 Then
            Tmp件資 = CMembers抓取件資幹部(Dept, TmpTable產值)
        ElseIf Tmp計算方式 = 3 Then
            For I = 0 To TmpTable對應部門.Rows.Count - 1
                If TmpTable對應部門.Rows(I)("Code").ToString.Trim = Code.Trim Then
                    Tmp件資 = Tmp件資 + CMembers抓取件資幹部(TmpTable對應部門.Rows(I)("Dept_code").ToString.Trim, TmpTable產值)
                End If
            Next
        ElseIf Tmp計算方式 = 4 Then
            For I = 0 To TmpTable對應部門.Rows.Count - 1
                If TmpTable對應部門.Rows(I)("Code").ToString.Trim = Code.Trim Then
                    Tmp件資 = Tmp件資 + CMembers抓取件資幹部(TmpTable對應部門.Rows(I)("Dept_Code").ToString.Trim, TmpTable產值)
                End If
            Next
        End If
        Return Tmp件資
    End Function

    ''' <summary>
    ''' Like CMembers抓取件資幹部, but CInt rounds the amount to a whole number before it is returned as
    ''' Double.
    ''' </summary>
    Public Shared Function C部門產值幹部(ByVal Dept As String, ByVal TmpTable部門產值 As DataTable) As Double
        Dim I As Integer
        For I = 0 To TmpTable部門產值.Rows.Count - 1
            If TmpTable部門產值.Rows(I)("Dept_code").ToString.Trim = Dept.Trim Then
                If TmpTable部門產值.Rows(I)("money").ToString <> "" Then
                    C部門產值幹部 = CInt(TmpTable部門產值.Rows(I)("money"))
                Else
                    C部門產值幹部 = 0
                    Exit Function
                End If
            End If
        Next
        Return C部門產值幹部
    End Function
    ''' <summary>
    ''' Expectation base for a cadre: types 3 and 4 sum the expectations of all mapped groups, and
    ''' other types take the expectation of the cadre's own department code. Any matching row with a
    ''' blank money value makes the whole result 0. Each amount is rounded to an integer, because
    ''' TmpSValue is Integer.
    ''' </summary>
    Public Shared Function CASvalue幹部(ByVal Code As String, ByVal typeCode As String, ByVal Dept As String, ByVal TmpTable幹部薪資基礎資料 As DataTable, ByVal TmpTable對應部門 As DataTable, ByVal Tmp部門期望值 As DataTable) As Double
        Dim Tmp加總的情況 As Integer
        Dim I, II, TmpSValue As Integer
        Tmp加總的情況 = CInt(C幹部薪資基礎資料幹部(typeCode, TmpTable幹部薪資基礎資料, ("CalculateType")))
        If Tmp加總的情況 = 3 Or Tmp加總的情況 = 4 Then
            For I = 0 To TmpTable對應部門.Rows.Count - 1
                If TmpTable對應部門.Rows(I)("Code").ToString.Trim = Code.Trim Then
                    For II = 0 To Tmp部門期望值.Rows.Count - 1
                        If Tmp部門期望值.Rows(II)("dept_code").ToString.Trim = TmpTable對應部門.Rows(I)("dept_code").ToString.Trim Then
                            If Tmp部門期望值.Rows(II)("money").ToString <> "" Then
                                ' Example: mapped groups with expectations 5000 and 4500 give
                                ' 9500.
                                TmpSValue += CInt(Tmp部門期望值.Rows(II)("money"))
                            Else
                                Return 0
                            End If
                        End If
                    Next
                End If
            Next
        Else
            For II = 0 To Tmp部門期望值.Rows.Count - 1
                If Tmp部門期望值.Rows(II)("dept_code").ToString.Trim = Dept.Trim Then
                    If Tmp部門期望值.Rows(II)("money").ToString <> "" Then
                        TmpSValue = CInt(Tmp部門期望值.Rows(II)("money"))
                    Else
                        Return 0
                    End If
                End If
            Next
        End If
        Return TmpSValue
    End Function

    ''' <summary>
    ''' Output-rate bonus = Amountbonus × SValuebonusRate × RateReached × capped Arate, e.g. 600 ×
    ''' 0.5 × 0.91 × 1 = 273. Amountbonus is rounded to an integer first. This formula applies to
    ''' every CalculateType.
    ''' </summary>
    Public Shared Function CSValuebonus幹部(ByVal typeCode As String, ByVal TmpTable As DataTable, ByVal TmpRateReached As Double, ByVal TmpArate As Double) As Double
        Dim tmpAmountbonus As Integer
        Dim Tmp系数 As Double
        Dim X As Double
        tmpAmountbonus = CInt(C幹部薪資基礎資料幹部(typeCode, TmpTable, ("Amountbonus")))
        Tmp系数 = CDbl(C幹部薪資基礎資料幹部(typeCode, TmpTable, ("SValuebonusRate")))
        X = tmpAmountbonus * Tmp系数 * TmpRateReached * TmpArate
        Return X
    End Function

    ''' <summary>
    ''' Actual headcount: types 1 and 2 read the department name passed in, types 3 and 4 sum the
    ''' headcounts of each mapped group, and other types return 0.
    ''' </summary>
    Public Shared Function CNOMembers幹部(ByVal Code As String, ByVal TYPECODE As String, ByVal Dept As String, ByVal TmpTable幹部薪資基礎資料 As DataTable, ByVal TmpTable人數 As DataTable, ByVal TmpTable對應部門 As DataTable) As Integer
        Dim I As Integer
        Dim Tmp計算方式 As Integer
        Dim Tmp人數 As Integer

        Tmp計算方式 = CInt(C幹部薪資基礎資料幹部(TYPECODE, TmpTable幹部薪資基礎資料, ("CalculateType")))
        If Tmp計算方式 = 1 Or Tmp計算方式 = 2 Then
            Tmp人數 = CMembers抓取部門人數幹部(Dept, TmpTable人數)
        ElseIf Tmp計算方式 = 3 Or Tmp計算方式 = 4 Then
            For I = 0 To TmpTable對應部門.Rows.Count - 1
                If TmpTable對應部門.Rows(I)("Code").ToString.Trim = Code.Trim Then
                    ' The mapping's Dept_name is used here rather than Dept_code, because the
                    ' headcount table is keyed by department name.
                    Tmp人數 = Tmp人數 + CMembers抓取部門人數幹部(TmpTable對應部門.Rows(I)("Dept_name").ToString.Trim, TmpTable人數)
                End If
            Next
        Else
            Return 0
        End If
        Return Tmp人數
    End Function

    ''' <summary>
    ''' Headcount lookup by department name. The last non-blank match wins, and a blank count
    ''' returns 0.
    ''' </summary>
    Public Shared Function CMembers抓取部門人數幹部(ByVal Dept As String, ByVal TmpTable人數 As DataTable) As Integer
        Dim I As Integer
        For I = 0 To TmpTable人數.Rows.Count - 1
            If TmpTable人數.Rows(I)("dept").ToString.Trim = Dept.Trim Then
                If TmpTable人數.Rows(I)("count").ToString <> "" Then
                    CMembers抓取部門人數幹部 = CInt(TmpTable人數.Rows(I)("count"))
                Else
                    Return 0
                End If
            End If
        Next
        Return CMembers抓取部門人數幹部
    End Function

    ''' <summary>
    ''' Standard headcount: 30 for type 1, 30 per mapped group for type 4 (three groups give 90),
    ''' and 0 otherwise, so types 2 and 3 get no MembersRate.
    ''' </summary>
    Public Shared Function CSmembers幹部(ByVal Code As String, ByVal typeCode As String, ByVal TmpTable As DataTable, ByVal Tmp對應多組的資料 As DataTable) As Integer
        Dim Tmp類型 As Integer
        Dim Tmp對應課長幾個組 As Integer
        Tmp類型 = C幹部薪資基礎資料幹部(typeCode, TmpTable, ("CalculateType"))
        Tmp對應課長幾個組 = C共管幾個組幹部(Code, Tmp對應多組的資料)
        If Tmp類型 = 1 Then
            CSmembers幹部 = (30)
        ElseIf Tmp類型 = 4 Then
            CSmembers幹部 = (30) * Tmp對應課長幾個組
        Else
            CSmembers幹部 = 0
        End If

    End Function

    ''' <summary>
    ''' Number of groups mapped to the cadre, i.e. the mapping rows with that code; Get對應多組狀態 has
    ''' already removed exact duplicate rows.
    ''' </summary>
    Public Shared Function C共管幾個組幹部(ByVal Code As String, ByVal Tmp對應多組的資料 As DataTable) As Integer
        Dim I, X As Integer
        For I = 0 To Tmp對應多組的資料.Rows.Count - 1
            If Tmp對應多組的資料.Rows(I)("code").ToString.Trim = Code.Trim Then
                X = X + 1
            End If
        Next
        Return X

    End Function

    ''' <summary>
    ''' Section-level expectation base for RateSValue. Types 3 and 4 sum the expectations of all
    ''' mapped groups. Other types look up the section (BD_name) of the cadre's department and sum
    ''' the expectations of every department in that section. Department codes in the literal list
    ''' instead take their own department's expectation. One employee code is forced into 前置課 and
    ''' always uses the section sum.
    ''' </summary>
    Public Shared Function CBDSValue幹部(ByVal Code As String, ByVal TypeCode As String, ByVal DeptCode As String, ByVal Tmp幹部薪資基礎資料 As DataTable, ByVal Tmp對應多組的資料 As DataTable, ByVal Tmp部門對應課別 As DataTable, ByVal Tmp各部門期望值 As DataTable) As Double
        Dim Tmp類型 As Integer
        Dim I As Integer

        Tmp類型 = CInt(C幹部薪資基礎資料幹部(TypeCode, Tmp幹部薪資基礎資料, ("CalculateType")))
        Dim TmpDeptCode, TmpCade As String
        TmpDeptCode = ""
        If Tmp類型 = 3 Or Tmp類型 = 4 Then
            For I = 0 To Tmp對應多組的資料.Rows.Count - 1
                If Tmp對應多組的資料.Rows(I)("Code").ToString.Trim = Code.Trim Then
                    TmpDeptCode = Tmp對應多組的資料.Rows(I)("Dept_code").ToString.Trim
                    CBDSValue幹部 = CBDSValue幹部 + C部門期望值幹部(TmpDeptCode, Tmp各部門期望值, ("money"))
                End If
            Next
        Else
            TmpCade = C部門對應的課別幹部(DeptCode, Tmp部門對應課別, ("BD_name"))
            If Code = "6210193" Then '請假離職個例
                TmpCade = "前置課"
            End If
            '針车、后整，直接抓期望直
            If InStr("6110,6302", DeptCode) > 0 And Code <> "6210193" Then
                CBDSValue幹部 = CBDSValue幹部 + C部門期望值幹部(DeptCode, Tmp各部門期望值, "money")
            Else

                ' Example: if the section holds departments with expectations 3000, 2500 and 4000,
                ' BDSValue becomes 9500.
                For I = 0 To Tmp部門對應課別.Rows.Count - 1
                    If TmpCade.Trim = Tmp部門對應課別.Rows(I)("BD_name").ToString.Trim Then '組長取得課別的期望值
                        TmpDeptCode = Tmp部門對應課別.Rows(I)("Dept_code").ToString.Trim
                        If InStr("6110,6302", DeptCode) = 0 Or Code = "6210193" Then '請假離職、前置、後整的人取期望直的特殊情況
                            CBDSValue幹部 = CBDSValue幹部 + C部門期望值幹部(TmpDeptCode, Tmp各部門期望值, "money")
                        End If
                    End If
                Next
            End If
        End If

        Return CBDSValue幹部
    End Function

    ''' <summary>
    ''' Text lookup by cadre code: the first match decides, and a blank value or no match returns an
    ''' empty string.
    ''' </summary>
    Public Shared Function C幹部類別幹部(ByVal Code As String, ByVal TmpTable As DataTable, ByVal TmpField As String) As String
        Dim I As Integer
        C幹部類別幹部 = ""
        For I = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(I)("Code").ToString.Trim = Code.Trim Then
                If TmpTable.Rows(I)(TmpField).ToString <> "" Then
                    C幹部類別幹部 = CStr(TmpTable.Rows(I)(TmpField))
                    Exit Function
                Else
                    Return ""
                End If
            End If
        Next
        Return C幹部類別幹部
    End Function

    ''' <summary>
    ''' First Dept_code mapped to the cadre, or an empty string when the cadre has no mapping rows.
    ''' </summary>
    Public Shared Function C抓取其中一個組別幹部(ByVal Code As String, ByVal Tmp對應多組的資料 As DataTable) As String
        Dim I As Integer
        C抓取其中一個組別幹部 = ""
        For I = 0 To Tmp對應多組的資料.Rows.Count - 1
            If Tmp對應多組的資料.Rows(I)("CODE").ToString.Trim = Code.Trim Then
                C抓取其中一個組別幹部 = (Tmp對應多組的資料.Rows(I)("DEPT_CODE").ToString.Trim)
                Exit Function
            End If
        Next
        Return C抓取其中一個組別幹部
    End Function

    ''' <summary>
    ''' Headcount ratio NOMembers / Smembers at four decimals for types 1 and 4, else 0; e.g. 27 /
    ''' 30 = 0.9. A zero Smembers also returns 0.
    ''' </summary>
    Public Shared Function CMembersRate幹部(ByVal typeCode As String, ByVal TmpTable As DataTable, ByVal TmpNOMembers As Double, ByVal TmpSmembers As Double) As Double
        Dim Tmp計算方式 As Integer
        Tmp計算方式 = CInt(C幹部薪資基礎資料幹部(typeCode, TmpTable, "CalculateType"))
        If Tmp計算方式 = 1 Or Tmp計算方式 = 4 Then
            CMembersRate幹部 = CarateFour幹部(TmpNOMembers, TmpSmembers)
        Else
            Return 0
        End If
        Return CMembersRate幹部
    End Function

    ''' <summary>
    ''' Headcount bonus for types 1 and 4 = Amountbonus × MembersRatebonus × MembersRate × capped
    ''' Arate, e.g. 600 × 0.3 × 0.9 × 1 = 162. Other types get 0.
    ''' </summary>
    Public Shared Function CMembersRatebonus幹部(ByVal TYPECODE As String, ByVal TmpTable As DataTable, ByVal TmpMembersRate As Double, ByVal TmpArate As Double) As Double
        Dim Tmpbonus, TmpVRate As Double
        Dim Tmp計算方式, Tmpamount As Integer

        Tmp計算方式 = CInt(C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "CalculateType"))
        Tmpamount = CInt(C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "Amountbonus"))
        TmpVRate = C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "MembersRatebonus")
        If Tmp計算方式 = 1 Or Tmp計算方式 = 4 Then
            Tmpbonus = Tmpamount * TmpVRate * TmpMembersRate * TmpArate
        Else
            Tmpbonus = 0.0
        End If
        Return Tmpbonus
    End Function

    ''' <summary>
    ''' Output-to-section-expectation ratio for types 2 and 3 only, at four decimals; e.g. AOvalue
    ''' 8500 over BDSValue 10000 gives 0.85.
    ''' </summary>
    Public Shared Function CRateSValue幹部(ByVal TypeCode As String, ByVal TmpTable As DataTable, ByVal TmpAOvalue As Double, ByVal TmpBDSValue As Double) As Double
        Dim Tmp計算方式 As Integer
        Tmp計算方式 = CInt(C幹部薪資基礎資料幹部(TypeCode, TmpTable, "CalculateType"))
        If Tmp計算方式 = 2 Or Tmp計算方式 = 3 Then
            CRateSValue幹部 = CarateFour幹部(TmpAOvalue, TmpBDSValue)
        Else
            Return 0
        End If
        Return CRateSValue幹部
    End Function

    ''' <summary>
    ''' Rate bonus = Amountbonus × the spec's MembersRatebonus rate × RateSValue × capped Arate. It
    ''' has no type switch of its own; types without a RateSValue get 0 through the zero ratio.
    ''' </summary>
    Public Shared Function CRateValuebonus幹部(ByVal TYPECODE As String, ByVal TmpTable As DataTable, ByVal TmpMembersRate As Double, ByVal TmpArate As Double) As Double
        Dim Tmpbonus, TmpVRate As Double
        Dim Tmpamount As Integer

        Tmpamount = CInt(C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "Amountbonus"))
        TmpVRate = C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "MembersRatebonus")
        Tmpbonus = Tmpamount * TmpVRate * TmpMembersRate * TmpArate
        Return Tmpbonus
    End Function

    ''' <summary>
    ''' 6S bonus = Amountbonus × SixSoneQbonusRate × 6S ratio × capped Arate, e.g. 600 × 0.2 × 0.85
    ''' × 1 = 102.
    ''' </summary>
    Public Shared Function CSixSoneQbonus幹部(ByVal TYPECODE As String, ByVal TmpTable As DataTable, ByVal TmpSixSoneQbonus As Double, ByVal TmpArate As Double) As Double
        Dim Tmpbonus, TmpVRate As Double
        Dim Tmpamount As Integer

        Tmpamount = CInt(C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "Amountbonus"))
        TmpVRate = C幹部薪資基礎資料幹部(TYPECODE, TmpTable, "SixSoneQbonusRate")
        Tmpbonus = Tmpamount * TmpVRate * TmpSixSoneQbonus * TmpArate
        Return Tmpbonus
    End Function


    ''' <summary>
    ''' 6S ratio: for types 3 and 4 the mapped groups' scores are averaged, otherwise the score of
    ''' the cadre's own department is taken; the result is then divided by 100. Example: mapped
    ''' scores 90 and 80 average to 85, giving 0.85.
    ''' </summary>
    Public Shared Function CSixSoneQ幹部(ByVal Code As String, ByVal TypeCode As String, ByVal DeptCode As String, ByVal TmpTable幹部薪資基礎資料 As DataTable, ByVal TmpTable對應部門 As DataTable, ByVal Tmp各部門6S As DataTable) As Double
        Dim I, Cont6S As Integer
        Dim Tmp計算方式 As Integer

        Dim Tmp總和的情況 As Double
        Tmp計算方式 = CInt(C幹部薪資基礎資料幹部(TypeCode, TmpTable幹部薪資基礎資料, ("CalculateType")))
        If Tmp計算方式 = 3 Or Tmp計算方式 = 4 Then
            For I = 0 To TmpTable對應部門.Rows.Count - 1
                If TmpTable對應部門.Rows(I)("Code").ToString.Trim = Code.Trim Then
                    Tmp總和的情況 += CDbl(C抓出6S分數幹部(TmpTable對應部門.Rows(I)("Dept_code"), Tmp各部門6S))
                    Cont6S += 1
                End If
            Next
            ' Carate幹部 returns 0 when the cadre has no mapping rows, so the average never divides
            ' by zero.
            Tmp總和的情況 = Carate幹部(Tmp總和的情況, Cont6S)
        Else
            Tmp總和的情況 += CDbl(C抓出6S分數幹部(DeptCode, Tmp各部門6S))
        End If
        Return CarateFour幹部(Tmp總和的情況, 100)


    End Function

    ''' <summary>
    ''' 6S score lookup by department code, rounded to an integer. The last non-blank match wins, a
    ''' blank score returns 0, and no match gives 0.
    ''' </summary>
    Public Shared Function C抓出6S分數幹部(ByVal Dept As String, ByVal Tmp各部門6S As DataTable) As Double
        Dim I, Tmp單個部門 As Integer
        For I = 0 To Tmp各部門6S.Rows.Count - 1
            If Tmp各部門6S.Rows(I)("Dept_code").ToString.Trim = Dept.Trim Then
                If Tmp各部門6S.Rows(I)("SixSoneQ").ToString <> "" Then
                    Tmp單個部門 = CInt(IIf(Tmp各部門6S.Rows(I)("SixSoneQ").ToString.Trim = "", 0, (Tmp各部門6S.Rows(I)("SixSoneQ"))))
                Else
                    Return 0
                End If
            End If
        Next
        Return Tmp單個部門
    End Function

    ''' <summary>
    ''' Counts the Sundays in the yyyyMM month by building every date from day 1 to 31. Days that do
    ''' not exist in the month fail CDate and are skipped by the empty Catch. Example: a 30-day
    ''' month starting on a Sunday has five Sundays (1, 8, 15, 22, 29).
    ''' </summary>
    Public Shared Function CSUNDAY幹部(ByVal TmpDate As String) As Integer
        Dim I As Integer
        Dim WTmpMonth As Integer
        Dim TmpDtime2 As DateTime
        I = 1
        WTmpMonth = 0
        Do
            Try
                TmpDtime2 = CDate(TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & I)
                If TmpDtime2.DayOfWeek = DayOfWeek.Sunday Then
                    WTmpMonth = WTmpMonth + 1
                End If
            Catch ex As Exception
            End Try
            I = I + 1
        Loop While I <= 31
        Return WTmpMonth
    End Function


    ''' <summary>
    ''' Days in the yyyyMM month, counted the same way; e.g. February of a leap year yields 29,
    ''' because days 30 and 31 throw and are not counted.
    ''' </summary>
    Public Shared Function CMonthDays幹部(ByVal TmpDate As String) As Integer
        Dim I As Integer
        Dim WTmpMonth As Integer
        Dim TmpDtime2 As DateTime
        I = 1
        WTmpMonth = 0
        Do
            Try
                TmpDtime2 = CDate(TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & I)
                WTmpMonth = WTmpMonth + 1
            Catch ex As Exception
            End Try
            I = I + 1
        Loop While I <= 31
        Return WTmpMonth
    End Function

    ''' <summary>
    ''' Ratio rounded to four decimals through Format and converted back to Double, so 23 / 26 =
    ''' 0.884615… becomes 0.8846. Returns 0 when either operand is 0, so callers never divide by
    ''' zero.
    ''' </summary>
    Public Shared Function Carate幹部(ByVal Tmp1 As Double, ByVal Tmp2 As Double) As Double
        If Tmp1 = 0 Then
            Return 0
        ElseIf Tmp2 = 0 Then
            Return 0
        Else
            Return Format(Tmp1 / Tmp2, ("0.0000"))
        End If
    End Function

    ''' <summary>
    ''' Formats a date as yyyy-MM-dd followed by a fixed midnight time, the form used for the date
    ''' columns in the insert.
    ''' </summary>
    Public Shared Function TransDate幹部(ByVal Tmpdate As Date) As String
        TransDate幹部 = Format(Tmpdate, "yyyy-MM-dd") & " 00:00:00"
    End Function
    ''' <summary>
    ''' Turns an empty string into "0" (the Integer is converted to the String return type) and
    ''' passes any other text through unchanged.
    ''' </summary>
    Public Shared Function FindSpaceTo0幹部(ByVal Tmpstring As String) As String
        If Tmpstring = "" Then
            Return 0
        Else
            Return Tmpstring
        End If
    End Function

    ''' <summary>
    ''' Counts the listed holidays that fall on a day other than Sunday, so a holiday on a Sunday is
    ''' not subtracted twice together with the Sundays. Empty items, such as those from a trailing
    ''' comma, are ignored. Example: "1,7," in a month where the 7th is a Sunday gives 1.
    ''' </summary>
    Public Shared Function C抓取國定假日天數幹部(ByVal Tmp國定假日 As String, ByVal TmpDate As String) As Integer
        Dim I As Integer
        Dim TmpArray As String()
        Dim TmpDtime2 As Date
        Dim TmpTotal As Integer
        TmpArray = Split(Tmp國定假日, ",")
        For I = 0 To UBound(TmpArray)
            If TmpArray(I).Trim <> "" Then
                ' Each item is treated as a day of the yyyyMM month, and the joined string is
                ' converted to Date implicitly.
                TmpDtime2 = TmpDate.Substring(0, 4) + "/" + TmpDate.Substring(4, 2) + "/" + TmpArray(I)
                If TmpArray(I).Trim <> "" And TmpDtime2.DayOfWeek <> DayOfWeek.Sunday Then
                    TmpTotal = TmpTotal + 1
                End If
            End If
        Next
        Return TmpTotal
    End Function

    ''' <summary>
    ''' Same rounding and zero rules as Carate幹部.
    ''' </summary>
    Public Shared Function CarateFour幹部(ByVal Tmp1 As Double, ByVal Tmp2 As Double) As Double
        If Tmp1 = 0 Then
            Return 0
        ElseIf Tmp2 = 0 Then
            Return 0
        Else
            Return Format(Tmp1 / Tmp2, ("0.0000"))
        End If
    End Function
    ''' <summary>
    ''' Appends one subtotal row per cadre title (課長 through 代理組長) to the given table and returns
    ''' that same table object, because Tmp部門總覽 refers to TmpView rather than a copy. For each
    ''' title, it numbers the matching detail rows in seq and sums their numeric columns into that
    ''' title's row.
    ''' </summary>
    Public Shared Function Trans部門幹部總和(ByVal TmpView As DataTable, ByVal TmpDate As String) As DataTable
        Dim Tmp部門總覽 As DataTable = TmpView
        Dim Tmp部門對應課別 As DataTable = PayrollDataAccess.Get各組對應課別(TmpDate)
        Dim Tmp幹部 As String() = New String() {"課長", "副課長", "組長", "副組長", "代理組長"}
        Dim Tmp課別 As String() = New String() {"針車課", "前置課", "後整課"}
        Dim I, II, Tmpseq, WTmptotal As Integer
        Tmpseq = 1
        ' The original row count is captured before any subtotal row is added, so later titles
        ' never scan the subtotal rows appended earlier.
        WTmptotal = TmpView.Rows.Count

        For I = 0 To UBound(Tmp幹部)
            Tmp部門總覽.Rows.Add(Tmp部門總覽.NewRow)
            For II = 0 To TmpView.Columns.Count - 1
                ' Every column of the new row is set to 0 first, so the additions below start from
                ' 0 instead of DBNull. DEPT, seq and job_type stay 0 when no detail row has the
                ' title.
                Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)(II) = 0
            Next
            For II = 0 To WTmptotal - 1
                ' Scanning stops at the first detail row with a blank DEPT or members value, so
                ' rows after it are not counted for any title.
                If TmpView.Rows(II)("DEPT").ToString.Trim = "" Or TmpView.Rows(II)("members").ToString.Trim = "" Then
                    Exit For
                End If
                If Tmp幹部(I).Trim = TmpView.Rows(II)("job_type").ToString.Trim Then
                    ' Seq trace: starting at 5 with two matching rows, they get 5 and 6 and the
                    ' subtotal gets 7. Tmpseq ends at 8 after the extra increment below, so the
                    ' next title's rows start at 8.
                    Tmp部門總覽.Rows(II)("seq") = Tmpseq
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("seq") = Tmpseq + 1
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("DEPT") = Tmp幹部(I).Trim & "合計"
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("job_type") = TmpView.Rows(II)("job_type").ToString.Trim
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("members") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("members") + TmpView.Rows(II)("members")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Fulldays") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Fulldays") + TmpView.Rows(II)("Fulldays")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Adays") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Adays") + TmpView.Rows(II)("Adays")
                    ' Arate and RateReached are summed like the money columns, not averaged.
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Arate") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Arate") + TmpView.Rows(II)("Arate")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Bsalary") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Bsalary") + TmpView.Rows(II)("Bsalary")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Fbonus") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Fbonus") + TmpView.Rows(II)("Fbonus")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("ARatePay") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("ARatePay") + TmpView.Rows(II)("ARatePay")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("AOvalue") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("AOvalue") + TmpView.Rows(II)("AOvalue")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("RateReached") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("RateReached") + TmpView.Rows(II)("RateReached")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("SValuebonus") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("SValuebonus") + TmpView.Rows(II)("SValuebonus")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("MembersRatebonus") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("MembersRatebonus") + TmpView.Rows(II)("MembersRatebonus")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("RateValuebonus") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("RateValuebonus") + TmpView.Rows(II)("RateValuebonus")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("SixSoneQbonus") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("SixSoneQbonus") + TmpView.Rows(II)("SixSoneQbonus")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("HighestOvertime") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("HighestOvertime") + TmpView.Rows(II)("HighestOvertime")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Smoney") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Smoney") + TmpView.Rows(II)("Smoney")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("LastPpay") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("LastPpay") + TmpView.Rows(II)("LastPpay")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Fcard") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Fcard") + TmpView.Rows(II)("Fcard")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Fcolthes") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Fcolthes") + TmpView.Rows(II)("Fcolthes")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Meals") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Meals") + TmpView.Rows(II)("Meals")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("cabinet") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("cabinet") + TmpView.Rows(II)("cabinet")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("CouplesRoom") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("CouplesRoom") + TmpView.Rows(II)("CouplesRoom")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Absenteeism") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Absenteeism") + TmpView.Rows(II)("Absenteeism")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Late") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Late") + TmpView.Rows(II)("Late")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("NAttendance") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("NAttendance") + TmpView.Rows(II)("NAttendance")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Fine") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Fine") + TmpView.Rows(II)("Fine")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("SocialSecurity") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("SocialSecurity") + TmpView.Rows(II)("SocialSecurity")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Ginsurance") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Ginsurance") + TmpView.Rows(II)("Ginsurance")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Ucard") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Ucard") + TmpView.Rows(II)("Ucard")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Tax") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Tax") + TmpView.Rows(II)("Tax")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Borrowing") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Borrowing") + TmpView.Rows(II)("Borrowing")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Other") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Other") + TmpView.Rows(II)("Other")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("WTotal") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("WTotal") + TmpView.Rows(II)("WTotal")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Tpay") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("Tpay") + TmpView.Rows(II)("Tpay")
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("EDITH") = Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("EDITH") + TmpView.Rows(II)("EDITH")
                    ' DATE takes the value of the last matching row.
                    Tmp部門總覽.Rows(Tmp部門總覽.Rows.Count - 1)("DATE") = TmpView.Rows(II)("DATE")
                    Tmpseq = Tmpseq + 1
                End If
            Next
            Tmpseq = Tmpseq + 1
        Next


        Return Tmp部門總覽
    End Function

    ''' <summary>
    ''' Per department, sums PTIME+SSubsidies over version-2 PieceRateWorkers rows whose CODE
    ''' belongs to an employee with State below 9. The department comes from the employee record,
    ''' not from the pay row. It uses the same blank-row accumulation as the ASO aggregators, so the
    ''' table ends with an empty row.
    ''' </summary>
    Public Shared Function Get部門小單和時工(ByVal TmpDate As String) As DataTable
        Dim Dv部門 As DataView
        Dim Ds部門 As SqlDataSource
        Dim ds As SqlDataSource = New SqlDataSource(connstr, strSqlEmployee所有在職人員和部門)
        Dim Dv As DataView = DirectCast(ds.Select(New DataSourceSelectArguments), DataView)
        Dim strSql部門 As String = "select CODE,dept,money =PTIME+SSubsidies  from PieceRateWorkers where date = @TmpDate and PTIME+SSubsidies <> 0 and version = 2"
        Dim TMPT As DataTable
        Dim I, IndexOf, II, Tmpcount As Integer
        Ds部門 = New SqlDataSource(connstrASO, strSql部門)
        AddSelectParameter(Ds部門, "TmpDate", TmpDate)
        Dv部門 = DirectCast(Ds部門.Select(New DataSourceSelectArguments), DataView)
        TMPT = New DataTable
        TMPT.Columns.Add(New System.Data.DataColumn("Dept_code", GetType(String)))
        TMPT.Columns.Add(New System.Data.DataColumn("money", GetType(Decimal)))
        TMPT.Rows.Add(TMPT.NewRow())
        For I = 0 To Dv.Count - 1
            For II = 0 To Dv部門.Count - 1
                If Dv(I)("code").ToString.Trim = Dv部門(II)("code").ToString.Trim Then

                    Tmpcount = CWorkers.Check部門COUNT(TMPT, Dv(I)("dept").ToString.Trim)
                    If Tmpcount > 0 Then
                        IndexOf = CWorkers.Check部門有無(TMPT, Dv(I)("dept").ToString.Trim)
                        TMPT.Rows(IndexOf)("money") = TMPT.Rows(IndexOf)("money") + Dv部門(II)("money")
                    Else
                        TMPT.Rows(TMPT.Rows.Count - 1)("Dept_code") = Dv(I)("dept")
                        TMPT.Rows(TMPT.Rows.Count - 1)("money") = Dv部門(II)("money")
                        TMPT.Rows.Add(TMPT.NewRow())
                    End If
                End If
            Next
        Next
        Return TMPT
    End Function
    ''' <summary>
    ''' All saved CadresValuebonus rows for the period, with every column, as written by
    ''' InsertCadresValuebonus幹部.
    ''' </summary>
    Public Shared Function GetCadresTable(ByVal TmpDate As String) As DataTable
        Dim ds As SqlDataSource
        Dim Dv As DataView
        Dim strSql應發調整 As String = "select * from CadresValuebonus where date = @TmpDate"
        ds = New SqlDataSource(connstrASO, strSql應發調整)
        AddSelectParameter(ds, "TmpDate", TmpDate)
        Dv = DirectCast(ds.Select(New DataSourceSelectArguments), DataView)
        Return Dv.ToTable

    End Function
End Class
