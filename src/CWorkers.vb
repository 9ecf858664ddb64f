Imports Microsoft.VisualBasic
Imports System.Data
Imports System.Data.SqlClient
Imports System.Web
Imports System.Web.UI.WebControls
Imports System.Web.UI
Imports System.Drawing.Color
''' <summary>
''' Shared-only helpers for a monthly piece-rate payroll. Each worker row passes through Versions 1,
''' 2 and 3 of PieceRateWorkers (TransTable計薪, then TransAOvalueTable計薪, then
''' TransTCinvestmentTable計薪), and each version builds on the columns filled by the one before. Rows
''' are written by InsertPieceRateWorkers計薪 and summarised by GetTmpTable計薪 and Trans部門計件總和. Month
''' keys are strings whose first six characters are year and month, read with Substring(0, 4) and
''' Substring(4, 2).
''' </summary>
Public Class CWorkers
    ''' <summary>
    ''' Connection string for the HR-side tables read here (ZlEmployee, ZlDept, Kq_ResultD,
    ''' GzJ_JjMx). It is read from configuration once, when the class is first used.
    ''' </summary>
    Public Shared connstr As String = System.Configuration.ConfigurationManager.ConnectionStrings("XyHrConnectionString").ConnectionString
    ''' <summary>
    ''' Connection string for the payroll tables this class reads and writes, such as
    ''' PieceRateWorkers, ManualModifyPrice, Expectations, SmallOrderSpec, TCinvestmentSupport,
    ''' SysAdjustment, NationalHolidaysWorking and the TE_PTime tables.
    ''' </summary>
    Public Shared connstrASO As String = System.Configuration.ConfigurationManager.ConnectionStrings("ASOConnectionString2").ConnectionString
    Private Shared connstrTE As String = "Data Source=192.168.1.201;Initial Catalog=TE;Persist Security Info=True;User ID=sa;Password=YOUR_PASSWORD"
    ''' <summary>
    ''' Selects active employees (State &lt; 9) that have a job title, with jxfs = 01, excluding one
    ''' LongName value. Dept2, TYPECODE and Deptcode expose short codes that later lookups match on.
    ''' </summary>
    Public Shared strSql多項在職人員資料件資 As String = "SELECT Q.Code,Q.Name,Dept=ZlDept.LongName," & _
       "TYPE=E_ZhiWu.Name,Q.PyDate,PayType =(CASE jxfs WHEN 01 THEN '計件' ELSE '月薪'END) " & _
   ",Dept2=ZlDept.Name,TYPECODE=E_ZhiWu.CODE,Deptcode=ZlDept.code FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu = E_ZhiWu.Code" & _
   " WHERE State < 9 and E_ZhiWu.Name is not null and ZlDept.LongName <> '台幹' and q.jxfs =01"
    ''' <summary>
    ''' Returns the code, department and ZhiWu of every employee with State &lt; 9. Get部門期望值 matches
    ''' ZhiWu against Expectations codes.
    ''' </summary>
    Public Shared strSqlEmployee所有在職人員和部門 As String = "SELECT Code,Dept,ZhiWu FROM ZlEmployee WHERE State<9"

    Private Shared Function NewSqlDataSource計薪(ByVal TmpConnstr As String, ByVal TmpSql As String, ByVal ParamArray TmpValues() As String) As SqlDataSource
        Dim i As Integer
        Dim SqlDataSource1 As New SqlDataSource(TmpConnstr, TmpSql)
        Dim TmpParameter As Parameter
        For i = 0 To TmpValues.Length - 1
            ' A Nothing argument becomes an empty string, and every parameter is sent as a string.
            TmpParameter = New Parameter("p" & i, TypeCode.String, If(TmpValues(i), ""))
            ' Without this, the parameter default would send an empty string as NULL, and
            ' comparisons such as date = @p0 would then match no rows.
            TmpParameter.ConvertEmptyStringToNull = False
            SqlDataSource1.SelectParameters.Add(TmpParameter)
        Next
        Return SqlDataSource1
    End Function

    Public Shared Function GetTmpTable計薪(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As SqlDataSource
        Dim Tmpview As DataView
        ' Each SELECT joins ManualModifyPrice by date and code to add EditH to Smoney for Tpay. A
        ' second ManualModifyPrice row for the same date and code would repeat the worker and
        ' inflate every sum. The earlier-date joins are LEFT JOINs keyed on the @p0 worker, so
        ' member9 and member8 count only workers present at both dates, and workers missing
        ' earlier add 0 through isnull. Date9 and Date8 are returned empty and are filled in by
        ' TransTmpTable計薪.
        Dim Tmpstr As String = "select count(p1.Code)as members,count(p3.Code)as member9,count(p4.Code)as member8,sum(p1.Adays)as Adays,sum(p1.Arate)as Arate" & _
        ",sum(p1.Fbonus) as Fbonus,sum(p1.TCinvestment)as TCinvestment,(sum(p1.TCinvestmentSupport)+sum(p1.SSubsidies)+sum(p1.PTIME))as Support" & _
        ",sum(p1.AOvalue)as AOvalue,sum(p1.ASvalue)as ASvalue,sum(p1.RateReached)as RateReached,sum(p1.HighestOvertime)as HighestOvertime" & _
        ",sum(p1.Smoney) as smoney10,sum(isnull(m.EditH,0))as EditH10,sum(p1.Smoney+isnull(m.EditH,0))as Tpay10" & _
        ",sum(isnull(p3.RateReached,0))as RateReached9,sum(isnull(p3.HighestOvertime,0))as HighestOvertime9,sum(isnull(p3.smoney,0))as smoney9" & _
        ",sum(isnull(mp.EditH,0))as EditH9,sum(isnull(p3.smoney+isnull(mp.EditH,0),0))as Tpay9" & _
        ",sum(isnull(p4.RateReached,0))as RateReached8,sum(isnull(p4.HighestOvertime,0))as HighestOvertime8,sum(isnull(p4.smoney,0))as smoney8" & _
        ",sum(isnull(MLastp.EditH,0))as EditH8,sum(isnull(p4.smoney+isnull(MLastp.EditH,0),0))as Tpay8" & _
        ",Date10= p1.date,Date9='',Date8='',DeptSort='針車計件合計(針一~九組,埋箱,高車,雙針,DY1/2/3,培訓車位)' from PieceRateWorkers as p1 " & _
        "left join ManualModifyPrice as m on p1.date =m.date and  p1.code =m.code " & _
        "left join PieceRateWorkers as p3 on p3.code=p1.code and p3.date=@p1 and p3.version=2 " & _
        "left join ManualModifyPrice as mp on mp.date=p3.date and mp.code=p3.code " & _
        "left join PieceRateWorkers as p4 on p4.code=p1.code and p4.date=@p2 and p4.version=2 " & _
        "left join ManualModifyPrice as MLastp on MLastp.date=p4.date and MLastp.code=p4.code " & _
        "where p1.Version = 2 and p1.date =@p0 and p1.DeptCode in " & PayrollDataAccess.TmpStr針車部門名稱 & " group by p1.date " & _
         "union select count(p1.Code)as members,count(p3.Code)as member9,count(p4.Code)as member8,sum(p1.Adays)as Adays," & _
        "sum(p1.Arate)as Arate,sum(p1.Fbonus) as Fbonus,sum(p1.TCinvestment)as TCinvestment" & _
        ",(sum(p1.TCinvestmentSupport)+sum(p1.SSubsidies)+sum(p1.PTIME))as Support,sum(p1.AOvalue)as AOvalue," & _
        "sum(p1.ASvalue)as ASvalue,sum(p1.RateReached)as RateReached,sum(p1.HighestOvertime)as HighestOvertime" & _
        ",sum(p1.Smoney) as smoney10,sum(isnull(m.EditH,0))as EditH10,sum(p1.Smoney+isnull(m.EditH,0))as Tpay10" & _
        ",sum(isnull(p3.RateReached,0))as RateReached9,sum(isnull(p3.HighestOvertime,0))as HighestOvertime9,sum(isnull(p3.smoney,0))as smoney9" & _
        ",sum(isnull(mp.EditH,0))as EditH9,sum(isnull(p3.smoney+isnull(mp.EditH,0),0))as Tpay9" & _
        ",sum(isnull(p4.RateReached,0))as RateReached8,sum(isnull(p4.HighestOvertime,0))as HighestOvertime8,sum(isnull(p4.smoney,0))as smoney8" & _
        ",sum(isnull(MLastp.EditH,0))as EditH8,sum(isnull(p4.smoney+isnull(MLastp.EditH,0),0))as Tpay8,Date10= p1.date" & _
        ",Date9='',Date8='',DeptSort='非針車計件合計(前製課/備料組,膠水A/B組,中整組,彎框組)' from PieceRateWorkers as p1 " & _
        "left join ManualModifyPrice as m on p1.date =m.date and  p1.code =m.code " & _
        "left join PieceRateWorkers as p3 on p3.code=p1.code and p3.date=@p1 and p3.version=2 " & _
        "left join ManualModifyPrice as mp on mp.date=p3.date and mp.code=p3.code " & _
        "left join PieceRateWorkers as p4 on p4.code=p1.code and p4.date=@p2 and p4.version=2 " & _
        "left join ManualModifyPrice as MLastp on MLastp.date=p4.date and MLastp.code=p4.code " & _
        "where p1.Version = 2 and p1.date =@p0 and p1.DeptCode in " & PayrollDataAccess.TmpStr非針車部門名稱 & " group by p1.date " & _
        "union select count(p1.Code)as members,count(p3.Code)as member9,count(p4.Code)as member8,sum(p1.Adays)as Adays" & _
        ",sum(p1.Arate)as Arate,sum(p1.Fbonus) as Fbonus,sum(p1.TCinvestment)as TCinvestment,(sum(p1.TCinvestmentSupport)+sum(p1.SSubsidies)+sum(p1.PTIME))as Support" & _
        ",sum(p1.AOvalue)as AOvalue,sum(p1.ASvalue)as ASvalue,sum(p1.RateReached)as RateReached,sum(p1.HighestOvertime)as HighestOvertime" & _
        ",sum(p1.Smoney) as smoney10,sum(isnull(m.EditH,0))as EditH10,sum(p1.Smoney+isnull(m.EditH,0))as Tpay10" & _
        ",sum(isnull(p3.RateReached,0))as RateReached9,sum(isnull(p3.HighestOvertime,0))as HighestOvertime9,sum(isnull(p3.smoney,0))as smoney9" & _
        ",sum(isnull(mp.EditH,0))as EditH9,sum(isnull(p3.smoney+isnull(mp.EditH,0),0))as Tpay9" & _
        ",sum(isnull(p4.RateReached,0))as RateReached8,sum(isnull(p4.HighestOvertime,0))as HighestOvertime8,sum(isnull(p4.smoney,0))as smoney8" & _
        ",sum(isnull(MLastp.EditH,0))as EditH8,sum(isnull(p4.smoney+isnull(MLastp.EditH,0),0))as Tpay8,Date10= p1.date" & _
        ",Date9='',Date8='',DeptSort='團件合計(裁切組,打釘B/C組,包裝組)' from PieceRateWorkers as p1 " & _
        "left join ManualModifyPrice as m on p1.date =m.date and  p1.code =m.code " & _
        "left join PieceRateWorkers as p3 on p3.code=p1.code and p3.date=@p1 and p3.version=2 " & _
        "left join ManualModifyPrice as mp on mp.date=p3.date and mp.code=p3.code " & _
        "left join PieceRateWorkers as p4 on p4.code=p1.code and p4.date=@p2 and p4.version=2 " & _
        "left join ManualModifyPrice as MLastp on MLastp.date=p4.date and MLastp.code=p4.code " & _
        "where p1.Version = 2 and p1.date =@p0 and p1.DeptCode in " & PayrollDataAccess.TmpStr團件部門名稱 & " group by p1.date"

        ' @p0 is the month itself, while @p1 and @p2 are what PayrollDataAccess.TransLastDate
        ' returns for offsets -1 and -2. TransTmpTable計薪 uses the same offsets, so the Date9 and
        ' Date8 labels match the dates that were summed.
        SqlDataSource1 = NewSqlDataSource計薪(connstrASO, Tmpstr, TmpDate, PayrollDataAccess.TransLastDate(TmpDate, -1), PayrollDataAccess.TransLastDate(TmpDate, -2))
        Tmpview = SqlDataSource1.Select(New DataSourceSelectArguments)
        ' ToTable with distinct = True keeps the listed columns in this order and drops identical
        ' rows. The three group rows always differ in DeptSort, so none of them collapse.
        Return Tmpview.ToTable("test", True, "members", "member9", "member8", "Adays", "Arate", "Fbonus", "TCinvestment", "Support", "AOvalue", "ASvalue", "RateReached", "HighestOvertime", "smoney10", "EditH10", "Tpay10", "RateReached9", "HighestOvertime9", "smoney9", "EditH9", "Tpay9", "RateReached8", "HighestOvertime8", "smoney8", "EditH8", "Tpay8", "Date10", "Date9", "Date8", "DeptSort")
    End Function
    ''' <summary>
    ''' Fills the Date9 and Date8 columns of a GetTmpTable計薪 result from each row's Date10, using
    ''' the same TransLastDate offsets as the query. TmpTEnd is pointed at TmpTableX, so the rows
    ''' are edited in place and the caller's own table is returned.
    ''' </summary>
    Public Shared Function TransTmpTable計薪(ByVal TmpTableX As DataTable, ByVal TmpDate As String) As DataTable
        Dim TmpTEnd As New DataTable
        Dim i As Integer
        TmpTEnd = TmpTableX
        For i = 0 To TmpTEnd.Rows.Count - 1
            TmpTEnd.Rows(i)("Date9") = PayrollDataAccess.TransLastDate(TmpTableX.Rows(i)("Date10").ToString.Trim, -1)
            TmpTEnd.Rows(i)("Date8") = PayrollDataAccess.TransLastDate(TmpTableX.Rows(i)("Date10").ToString.Trim, -2)
        Next
        Return TmpTEnd
    End Function
    ''' <summary>
    ''' Builds Version 1 payroll rows, one per row of TmpTableX, in the same order. Month-wide
    ''' lookup tables are loaded once before the loop. Each row's fields are then derived in
    ''' dependency order: attendance (Adays, Arate, Fbonus), piece pay and its supports, AOvalue,
    ''' then ASvalue and ARvalue, RateReached, complement and HighestOvertime, and finally Smoney
    ''' and the ratios built on it. TmpTableX must carry DeptCode, DEPT2, NAME, CODE, Job_TypeCode,
    ''' TYPE, PyDate, PayType, type and TypeCode.
    ''' </summary>
    Public Shared Function TransTable計薪(ByVal TmpTableX As DataTable, ByVal YearMonth As String) As DataTable
        Dim i As Integer
        ' Counts the Sundays in the month once; the count is subtracted from every row's sdays.
        Dim CSUNDAY As Integer = CSUNDAY計薪(YearMonth)
        Dim TmpTNewTable As New DataSet1.PieceRateWorkersDataTable
        Dim TmpTable每個人的缺勤和出勤天數, TmpTable小單補貼規格, TmpTable合算小單補貼, TmpTable工序件資, TmpTable工序高做低補貼, TmpTable每個人期望值, TmpTCinvestmentSupportByPerson As DataTable
        ' C抓取國定假日天數計薪 parses this string as comma-separated day numbers of the month.
        Dim Tmp國定假日 As String = PayrollDataAccess.Get國定假日(YearMonth)
        TmpTable每個人的缺勤和出勤天數 = GetTCinvestmentAndAdays(YearMonth)
        TmpTable工序件資 = GetALL工序件資(YearMonth)
        TmpTable每個人期望值 = Get工種期望值(YearMonth)
        TmpTable工序高做低補貼 = Get工序高做低補貼(YearMonth)
        TmpTable小單補貼規格 = GetALL小單補貼規格(YearMonth)
        ' This must run before TransSmallOrder計薪. It turns each piece amount into Amoney × (1 +
        ' SupportRate), and both CTCinvestmentSupport計薪 and the small-order subsidy work from
        ' these scaled amounts.
        TmpTCinvestmentSupportByPerson = TransTCinvestmentSupport計薪(TmpTable工序件資, TmpTable工序高做低補貼, YearMonth)
        ' Produces one Money value per row of TmpTableX, which CSSubsidies計薪 later finds again by
        ' code.
        TmpTable合算小單補貼 = TransSmallOrder計薪(TmpTable小單補貼規格, TmpTCinvestmentSupportByPerson, TmpTableX, YearMonth)
        For i = 0 To TmpTableX.Rows.Count - 1
            ' The new table starts empty, so row i added here lines up with TmpTableX row i for
            ' the rest of the loop.
            TmpTNewTable.Rows.Add(TmpTNewTable.NewRow)


            '出勤率與缺勤遲到*****************以下系統自動計算
            TmpTNewTable.Rows(i)("Version") = 1
            TmpTNewTable.Rows(i)("DeptCode") = TmpTableX.Rows(i)("DeptCode").ToString.Trim
            TmpTNewTable.Rows(i)("DEPT") = TmpTableX.Rows(i)("DEPT2").ToString.Trim
            TmpTNewTable.Rows(i)("NAME") = TmpTableX.Rows(i)("NAME").ToString.Trim
            TmpTNewTable.Rows(i)("CODE") = TmpTableX.Rows(i)("CODE").ToString.Trim
            TmpTNewTable.Rows(i)("Job_TypeCode") = TmpTableX.Rows(i)("Job_TypeCode").ToString.Trim
            TmpTNewTable.Rows(i)("JOB_TYPE") = TmpTableX.Rows(i)("TYPE").ToString.Trim
            TmpTNewTable.Rows(i)("Hire_Date1") = TmpTableX.Rows(i)("PyDate")
            TmpTNewTable.Rows(i)("Hire_Date2") = PayrollDataAccess.GetHire_Date2Data(TmpTableX.Rows(i)("CODE"), TmpTableX.Rows(i)("PyDate"), YearMonth)
            TmpTNewTable.Rows(i)("PayDate") = PayrollDataAccess.GetPayDate(YearMonth)
            TmpTNewTable.Rows(i)("PayType") = TmpTableX.Rows(i)("PayType")
            TmpTNewTable.Rows(i)("Fulldays") = PayrollDataAccess.GetFulldays(TmpTableX.Rows(i)("CODE"), YearMonth)
            ' Adays is the worker's worktime from GetTCinvestmentAndAdays, a sum of daily
            ' attendance ratios. It is 0 when the code is absent.
            TmpTNewTable.Rows(i)("Adays") = CAdays計薪(TmpTableX.Rows(i)("CODE"), TmpTable每個人的缺勤和出勤天數, "worktime")
            ' sdays is the day-of-month of PayDate, minus holidays that are not Sundays, minus
            ' Sundays. Example: day 30 with one weekday holiday and 4 Sundays gives 30 − 1 − 4 =
            ' 25.
            TmpTNewTable.Rows(i)("sdays") = Microsoft.VisualBasic.Day(TmpTNewTable.Rows(i)("PayDate")) - C抓取國定假日天數計薪(Tmp國定假日, YearMonth) - CSUNDAY
            ' Arate is Adays / Fulldays rounded to four places, or 0 when either value is 0.
            ' Example: 23 / 26 = 0.8846.
            TmpTNewTable.Rows(i)("Arate") = Carate計薪(TmpTNewTable.Rows(i)("Adays"), TmpTNewTable.Rows(i)("Fulldays"))
            ' Fbonus is 50 when Arate ≥ 1. It is also 50 when the second Fulldays lookup (keyed by
            ' YearMonth with "-2" appended) is positive and not above Adays. Otherwise it is 0.
            TmpTNewTable.Rows(i)("Fbonus") = CFbonus(TmpTNewTable.Rows(i)("Arate"), TmpTNewTable.Rows(i)("Adays"), PayrollDataAccess.GetFulldays(TmpTableX.Rows(i)("CODE"), YearMonth & "-2"))
            ' TCinvestment is cost2, the worker's summed Amount × price for the month, rounded to
            ' two places by the query.
            TmpTNewTable.Rows(i)("TCinvestment") = CAdays計薪(TmpTableX.Rows(i)("CODE"), TmpTable每個人的缺勤和出勤天數, "cost2")
            ' The support is the support-scaled piece amount minus TCinvestment, floored at 0 and
            ' rounded to four places.
            TmpTNewTable.Rows(i)("TCinvestmentSupport") = C小數點四位計薪(CTCinvestmentSupport計薪(TmpTableX.Rows(i)("CODE"), TmpTCinvestmentSupportByPerson, TmpTNewTable.Rows(i)("TCinvestment")))
            ' The subsidy is paid only when the department code appears in TmpStr針車部門 or in the
            ' literal appended to it; see CSSubsidies計薪.
            TmpTNewTable.Rows(i)("SSubsidies") = CSSubsidies計薪(TmpTableX.Rows(i)("CODE"), TmpTable合算小單補貼, TmpTNewTable.Rows(i)("Deptcode"), YearMonth)
            TmpTNewTable.Rows(i)("PTIME") = GetPTime(TmpTableX.Rows(i)("CODE"), YearMonth)
            ' AOvalue is the sum of all four output parts, and later versions keep this identity
            ' (TransAOvalueTable計薪 back-solves TCinvestment from it). Example: 2000 + 200 + 50 +
            ' 30 = 2280.
            TmpTNewTable.Rows(i)("AOvalue") = TmpTNewTable.Rows(i)("TCinvestment") + TmpTNewTable.Rows(i)("TCinvestmentSupport") + TmpTNewTable.Rows(i)("SSubsidies") + TmpTNewTable.Rows(i)("PTIME")
            ' ASvalue is the Expectations money for the worker's job code, or 0 when no code
            ' matches.
            TmpTNewTable.Rows(i)("ASvalue") = CASvalue計薪(TmpTNewTable.Rows(i)("Job_TypeCode"), TmpTable每個人期望值)
            ' ARvalue pro-rates ASvalue by Adays over 26 and never exceeds ASvalue. Example:
            ' ASvalue 2600 with Adays 24 gives 2600 × 24 / 26 = 2400. With Adays 27 the result of
            ' 2700 is capped at 2600.
            TmpTNewTable.Rows(i)("ARvalue") = Math.Min(Carate計薪(TmpTNewTable.Rows(i)("ASvalue") * TmpTNewTable.Rows(i)("Adays"), 26), TmpTNewTable.Rows(i)("ASvalue"))
            ' RateReached is AOvalue / ASvalue to four places, or 0 when either value is 0.
            TmpTNewTable.Rows(i)("RateReached") = Carate計薪(TmpTNewTable.Rows(i)("AOvalue"), TmpTNewTable.Rows(i)("ASvalue"))
            ' The fourth argument is the shortfall ASvalue × Arate − AOvalue, and the fifth is the
            ' number of days from hire to PayDate. Ccomplement計薪 pays the shortfall only to
            ' recently hired workers in listed departments.
            TmpTNewTable.Rows(i)("complement") = Ccomplement計薪(TmpTNewTable.Rows(i)("Deptcode"), TmpTNewTable.Rows(i)("JOB_TYPE"), TmpTNewTable.Rows(i)("RateReached"), TmpTNewTable.Rows(i)("ASvalue") * TmpTNewTable.Rows(i)("Arate") - TmpTNewTable.Rows(i)("AOvalue"), CInt(DateDiff(DateInterval.Day, TmpTNewTable.Rows(i)("Hire_Date1"), TmpTNewTable.Rows(i)("PayDate"))), TmpTNewTable.Rows(i)("ASvalue"), TmpTNewTable.Rows(i)("Arate"), TmpTNewTable.Rows(i)("AOvalue"))
            ' Overtime days are Adays − sdays, and CHighestOvertime計薪 clamps a negative difference
            ' to 0.
            TmpTNewTable.Rows(i)("HighestOvertime") = CHighestOvertime計薪((TmpTNewTable.Rows(i)("Adays") - TmpTNewTable.Rows(i)("sdays")), TmpTNewTable.Rows(i)("RateReached"), TmpTNewTable.Rows(i)("Arate"))
            ' Smoney is the larger of two amounts: Fbonus + AOvalue + complement +
            ' HighestOvertime, or the attendance-based floor computed in CSmoney計薪.
            TmpTNewTable.Rows(i)("Smoney") = CSmoney計薪(TmpTableX.Rows(i)("CODE"), TmpTNewTable.Rows(i)("Job_TypeCode"), TmpTNewTable.Rows(i)("Arate"), TmpTNewTable.Rows(i)("Adays"), TmpTNewTable.Rows(i)("Fbonus") + TmpTNewTable.Rows(i)("AOvalue") + TmpTNewTable.Rows(i)("complement") + TmpTNewTable.Rows(i)("HighestOvertime"), CInt(DateDiff(DateInterval.Day, TmpTNewTable.Rows(i)("Hire_Date1"), TmpTNewTable.Rows(i)("PayDate"))), YearMonth)
            TmpTNewTable.Rows(i)("LastPpay") = PayrollDataAccess.Get上月應發金額(TmpTableX.Rows(i)("CODE"), YearMonth)
            ' SEMoney is stored as the two-decimal text of Smoney − ARvalue.
            TmpTNewTable.Rows(i)("SEMoney") = Format(TmpTNewTable.Rows(i)("Smoney") - TmpTNewTable.Rows(i)("ARvalue"), "0.00")
            TmpTNewTable.Rows(i)("SERate") = Carate計薪(TmpTNewTable.Rows(i)("Smoney"), TmpTNewTable.Rows(i)("ARvalue"))
            ' Overhead adds up everything paid on top of TCinvestment, and OTCRate below divides
            ' it by TCinvestment.
            TmpTNewTable.Rows(i)("Overhead") = Format(TmpTNewTable.Rows(i)("Fbonus") + TmpTNewTable.Rows(i)("TCinvestmentSupport") + TmpTNewTable.Rows(i)("SSubsidies") + TmpTNewTable.Rows(i)("PTIME") + TmpTNewTable.Rows(i)("complement") + TmpTNewTable.Rows(i)("HighestOvertime"), "0.00")
            TmpTNewTable.Rows(i)("OTCRate") = Carate計薪(TmpTNewTable.Rows(i)("Overhead"), TmpTNewTable.Rows(i)("TCinvestment"))
            TmpTNewTable.Rows(i)("Date") = YearMonth
            ' type and TypeCode are read again through PayrollDataAccess for the month, with the
            ' row's own value passed in.
            TmpTNewTable.Rows(i)("type") = PayrollDataAccess.GetJobTypeData(TmpTableX.Rows(i)("CODE"), TmpTableX.Rows(i)("type"), YearMonth)
            TmpTNewTable.Rows(i)("PyDate") = TmpTableX.Rows(i)("PyDate")
            TmpTNewTable.Rows(i)("TypeCode") = PayrollDataAccess.GetJobTypeCode(TmpTableX.Rows(i)("CODE"), TmpTableX.Rows(i)("TypeCode"), YearMonth)
        Next

        Return TmpTNewTable
    End Function

    ''' <summary>
    ''' Turns Version 1 rows into Version 2 by redistributing output. For departments listed in
    ''' PayrollDataAccess.TmpStr期望值調整部門, each worker's AOvalue becomes the department's total
    ''' AOvalue shared in proportion to ASvalue × Arate. Rows are changed in place on TmpTableX, and
    ''' that same table is returned. TmpTable員工基本資料 is indexed by i alongside TmpTableX, so its rows
    ''' must be in the same order.
    ''' </summary>
    Public Shared Function TransAOvalueTable計薪(ByVal TmpTableX As DataTable, ByVal YearMonth As String, ByVal TmpTable員工基本資料 As DataTable) As DataTable
        Dim i As Integer
        Dim TmpTNewTable As New DataSet1.PieceRateWorkersDataTable
        Dim TmpTable每個人的缺勤和出勤天數, TmpTable部門期望值, TmpTable各組產值總和 As DataTable
        TmpTable部門期望值 = Get部門期望值(YearMonth)
        ' Builds per-department sums of AOvalue, keyed by the deptcode of the matching 員工基本資料 row.
        TmpTable各組產值總和 = C抓取各組產值計薪(TmpTableX, TmpTable員工基本資料)
        ' Builds per-department sums of ASvalue × Arate; these are the denominators of each
        ' worker's share in CAOvalue計薪.
        TmpTable每個人的缺勤和出勤天數 = C抓取出勤率和期望值計薪(TmpTableX, TmpTable員工基本資料)
        ' Assigning the reference replaces the new typed table, so every write below goes to the
        ' caller's table.
        TmpTNewTable = TmpTableX
        For i = 0 To TmpTableX.Rows.Count - 1
            '保底期望值 和 未達目標
            TmpTNewTable.Rows(i)("Version") = 2
            ' Example: a department's total AOvalue is 10000. A has ASvalue 3000 at Arate 1
            ' (weight 3000) and B has 2000 at Arate 0.5 (weight 1000). A gets 10000 × 3000 / 4000
            ' = 7500 and B gets 2500. Departments that are not listed keep their own AOvalue.
            TmpTNewTable.Rows(i)("AOvalue") = CAOvalue計薪(TmpTable員工基本資料.Rows(i)("Deptcode"), TmpTNewTable.Rows(i)("ASvalue"), TmpTNewTable.Rows(i)("Arate"), TmpTable每個人的缺勤和出勤天數, TmpTable各組產值總和, TmpTNewTable.Rows(i)("AOvalue")) '填入保底期望值
            ' TCinvestment is back-solved so that AOvalue still equals TCinvestment + support +
            ' subsidy + PTIME. The supports stay as they were in Version 1.
            TmpTNewTable.Rows(i)("TCinvestment") = TmpTNewTable.Rows(i)("AOvalue") - TmpTNewTable.Rows(i)("TCinvestmentSupport") - TmpTNewTable.Rows(i)("SSubsidies") - TmpTNewTable.Rows(i)("PTIME")
            ' The rate is measured against the smaller of ASvalue and ARvalue. Example: ARvalue
            ' 2400 with AOvalue 2400 reaches 1 here, where Version 1 gave 2400 / 2600 = 0.9231.
            TmpTNewTable.Rows(i)("RateReached") = Carate計薪(TmpTNewTable.Rows(i)("AOvalue"), Math.Min(TmpTNewTable.Rows(i)("ASvalue"), TmpTNewTable.Rows(i)("ARvalue")))
            ' HighestOvertime, Smoney and the derived ratios are recomputed in the same order as
            ' in Version 1, because each depends on the new AOvalue and RateReached.
            TmpTNewTable.Rows(i)("HighestOvertime") = CHighestOvertime計薪((TmpTNewTable.Rows(i)("Adays") - TmpTNewTable.Rows(i)("sdays")), TmpTNewTable.Rows(i)("RateReached"), TmpTNewTable.Rows(i)("Arate"))
            TmpTNewTable.Rows(i)("Smoney") = CSmoney計薪(TmpTNewTable.Rows(i)("CODE"), TmpTNewTable.Rows(i)("Job_TypeCode"), TmpTNewTable.Rows(i)("Arate"), TmpTNewTable.Rows(i)("Adays"), TmpTNewTable.Rows(i)("Fbonus") + TmpTNewTable.Rows(i)("AOvalue") + TmpTNewTable.Rows(i)("complement") + TmpTNewTable.Rows(i)("HighestOvertime"), CInt(DateDiff(DateInterval.Day, TmpTNewTable.Rows(i)("Hire_Date1"), TmpTNewTable.Rows(i)("PayDate"))), YearMonth)
            TmpTNewTable.Rows(i)("SEMoney") = Format(TmpTNewTable.Rows(i)("Smoney") - TmpTNewTable.Rows(i)("ARvalue"), "0.00")
            TmpTNewTable.Rows(i)("SERate") = Carate計薪(TmpTNewTable.Rows(i)("Smoney"), TmpTNewTable.Rows(i)("ARvalue"))
            TmpTNewTable.Rows(i)("Overhead") = Format(TmpTNewTable.Rows(i)("Fbonus") + TmpTNewTable.Rows(i)("TCinvestmentSupport") + TmpTNewTable.Rows(i)("SSubsidies") + TmpTNewTable.Rows(i)("PTIME") + TmpTNewTable.Rows(i)("complement") + TmpTNewTable.Rows(i)("HighestOvertime"), "0.00")
            TmpTNewTable.Rows(i)("OTCRate") = Carate計薪(TmpTNewTable.Rows(i)("Overhead"), TmpTNewTable.Rows(i)("TCinvestment"))
        Next

        Return TmpTNewTable
    End Function
    ''' <summary>
    ''' Produces Version 3 in place. Where PayrollDataAccess.Get應發調整 holds a nonzero EditH for the
    ''' worker, TCinvestment is back-calculated so the pay formula reproduces Smoney + EditH;
    ''' otherwise TCinvestment is kept. The derived columns are then recomputed, and the final
    ''' Smoney is the Version 2 Smoney plus EditH.
    ''' </summary>
    Public Shared Function TransTCinvestmentTable計薪(ByVal TmpTablex As DataTable, ByVal YearMonth As String) As DataTable
        Dim i As Integer
        Dim TmpTCinvestment As DataTable
        Dim TCinvestmentSmoney As Double
        Dim TmpTable系統應發調整, TmpTable應發調整 As DataTable
        ' Both adjustment tables are loaded once for the month and then searched by code for every
        ' row.
        TmpTable應發調整 = PayrollDataAccess.Get應發調整(YearMonth)
        TmpTable系統應發調整 = Get系統應發調整(YearMonth)
        TmpTCinvestment = TmpTablex
        For i = 0 To TmpTablex.Rows.Count - 1
            TmpTCinvestment.Rows(i)("Version") = 3
            ' The overtime-day argument is Adays − sdays, floored at 0 and converted to the
            ' Integer parameter.
            TmpTCinvestment.Rows(i)("TCinvestment") = C計算應發調整金額計薪(TmpTCinvestment.Rows(i)("code"), TmpTCinvestment.Rows(i)("Fbonus"), TmpTCinvestment.Rows(i)("complement"), IIf((TmpTCinvestment.Rows(i)("Adays") - TmpTCinvestment.Rows(i)("sdays")) < 0, 0, (TmpTCinvestment.Rows(i)("Adays") - TmpTCinvestment.Rows(i)("sdays"))), TmpTCinvestment.Rows(i)("PTIME"), TmpTCinvestment.Rows(i)("SSubsidies"), TmpTCinvestment.Rows(i)("TCinvestmentSupport"), TmpTCinvestment.Rows(i)("TCinvestment"), TmpTCinvestment.Rows(i)("Smoney"), TmpTCinvestment.Rows(i)("ARvalue"), TmpTCinvestment.Rows(i)("HighestOvertime"), TmpTCinvestment.Rows(i)("Arate"), TmpTable應發調整, TmpTable系統應發調整)
            ' Rebuilds AOvalue from the possibly changed TCinvestment with the same four-part sum.
            TmpTCinvestment.Rows(i)("AOvalue") = TmpTCinvestment.Rows(i)("TCinvestment") + TmpTCinvestment.Rows(i)("TCinvestmentSupport") + TmpTCinvestment.Rows(i)("SSubsidies") + TmpTCinvestment.Rows(i)("PTIME")
            TmpTCinvestment.Rows(i)("RateReached") = Carate計薪(TmpTCinvestment.Rows(i)("AOvalue"), Math.Min(TmpTCinvestment.Rows(i)("ASvalue"), TmpTCinvestment.Rows(i)("ARvalue")))
            TmpTCinvestment.Rows(i)("HighestOvertime") = CHighestOvertime計薪((TmpTCinvestment.Rows(i)("Adays") - TmpTCinvestment.Rows(i)("sdays")), TmpTCinvestment.Rows(i)("RateReached"), TmpTCinvestment.Rows(i)("Arate"))
            ' Saves Smoney before it is recomputed; C特別處理差額計算補上計薪 builds the final Smoney from
            ' this saved value.
            TCinvestmentSmoney = TmpTCinvestment.Rows(i)("Smoney")
            TmpTCinvestment.Rows(i)("Smoney") = CSmoney計薪(TmpTCinvestment.Rows(i)("CODE"), TmpTCinvestment.Rows(i)("Job_TypeCode"), TmpTCinvestment.Rows(i)("Arate"), TmpTCinvestment.Rows(i)("Adays"), TmpTCinvestment.Rows(i)("Fbonus") + TmpTCinvestment.Rows(i)("AOvalue") + TmpTCinvestment.Rows(i)("complement") + TmpTCinvestment.Rows(i)("HighestOvertime"), CInt(DateDiff(DateInterval.Day, TmpTCinvestment.Rows(i)("Hire_Date1"), TmpTCinvestment.Rows(i)("PayDate"))), YearMonth)
            '特殊處理 差額補入
            TmpTCinvestment.Rows(i)("Smoney") = C特別處理差額計算補上計薪(TmpTCinvestment.Rows(i)("CODE"), TmpTCinvestment.Rows(i)("Smoney"), TCinvestmentSmoney, TmpTable應發調整, TmpTable系統應發調整)
            ' SEMoney, SERate, Overhead and OTCRate follow the final Smoney, so these lines must
            ' stay after the override above.
            TmpTCinvestment.Rows(i)("SEMoney") = Format(TmpTCinvestment.Rows(i)("Smoney") - TmpTCinvestment.Rows(i)("ARvalue"), "0.00")
            TmpTCinvestment.Rows(i)("SERate") = Carate計薪(TmpTCinvestment.Rows(i)("Smoney"), TmpTCinvestment.Rows(i)("ARvalue"))
            TmpTCinvestment.Rows(i)("Overhead") = Format(TmpTCinvestment.Rows(i)("Fbonus") + TmpTCinvestment.Rows(i)("TCinvestmentSupport") + TmpTCinvestment.Rows(i)("SSubsidies") + TmpTCinvestment.Rows(i)("PTIME") + TmpTCinvestment.Rows(i)("complement") + TmpTCinvestment.Rows(i)("HighestOvertime"), "0.00")
            TmpTCinvestment.Rows(i)("OTCRate") = Carate計薪(TmpTCinvestment.Rows(i)("Overhead"), TmpTCinvestment.Rows(i)("TCinvestment"))
        Next

        Return TmpTCinvestment
    End Function
    ''' <summary>
    ''' Reads all Version 2 rows for month TmpDate. Tmpstr is appended as raw SQL after the WHERE
    ''' clause, so it must begin with a connective such as " and …" or an ORDER BY. A Nothing value
    ''' appends nothing.
    ''' </summary>
    Public Shared Function GetTmpTableV2(ByVal TmpDate As String, Optional ByVal Tmpstr As String = Nothing) As DataTable
        Dim Tmpstr1 As String = "select * from PieceRateWorkers where date=@p0 and version=2" & Tmpstr
        Dim SqlDataSource1 As SqlDataSource
        Dim Tmpview As DataView
        SqlDataSource1 = NewSqlDataSource計薪(connstrASO, Tmpstr1, TmpDate)
        Tmpview = SqlDataSource1.Select(New DataSourceSelectArguments)
        Return Tmpview.ToTable
    End Function
    ''' <summary>
    ''' Writes each row of TmpDataTable into PieceRateWorkers for month TmpDate, taking the Version
    ''' from the row. Nothing happens when TmpDate is empty. A row is written only when CODE is
    ''' non-empty, no row with the same code, date and Version exists (FindCreatedNoDate returns 0),
    ''' and Smoney is nonzero. Re-running therefore skips rows already stored.
    ''' </summary>
    Public Shared Sub InsertPieceRateWorkers計薪(ByVal TmpDate As String, ByVal TmpDataTable As DataTable)
        Dim i As Integer
        Dim Tmpstr As String
        Dim TmpTable As New DataTable
        If TmpDate <> "" Then

            TmpTable = TmpDataTable
            For i = 0 To TmpTable.Rows.Count - 1
                ' VB's And evaluates both sides, so the existence lookup runs even for an empty
                ' CODE. The Version value is placed into the filter unquoted.
                If PayrollDataAccess.FindCreatedNoDate(TmpTable.Rows(i)("CODE").ToString, "PieceRateWorkers", " and date = '" & SqlText計薪(TmpDate) & "' and Version =" & TmpTable.Rows(i)("Version")) = 0 And TmpTable.Rows(i)("CODE").ToString <> "" Then
                    ' The column list and the appended values must stay in the same order. Text
                    ' goes through SqlText計薪, which doubles single quotes, and numbers go through
                    ' FindSpaceTo0計薪, which turns blanks into 0.
                    Tmpstr = "INSERT INTO PieceRateWorkers(Version,DeptCode,DEPT,NAME,CODE,Job_TypeCode,JOB_TYPE,Hire_Date1,Hire_Date2,PayDate,PayType,Fulldays,Adays,sdays,Arate,Fbonus,TCinvestment,TCinvestmentSupport,SSubsidies,PTIME,AOvalue,ASvalue,ARvalue,RateReached,complement,HighestOvertime,Smoney,SEMoney,LastPpay,SERate,Overhead,OTCRate,Tpay,Date,CreateTime) values("
                    Tmpstr = Tmpstr & TmpTable.Rows(i)("Version") & ",'"
                    Tmpstr = Tmpstr & SqlText計薪(TmpTable.Rows(i)("DeptCode")) & "','"
                    Tmpstr = Tmpstr & SqlText計薪(TmpTable.Rows(i)("DEPT")) & "','"
                    Tmpstr = Tmpstr & SqlText計薪(TmpTable.Rows(i)("NAME")) & "','"
                    Tmpstr = Tmpstr & SqlText計薪(TmpTable.Rows(i)("CODE")) & "','"
                    Tmpstr = Tmpstr & SqlText計薪(TmpTable.Rows(i)("Job_TypeCode")) & "','"
                    Tmpstr = Tmpstr & SqlText計薪(TmpTable.Rows(i)("JOB_TYPE")) & "','"
                    ' Dates are written as yyyy-MM-dd 00:00:00, so any time part is dropped.
                    Tmpstr = Tmpstr & TransDate計薪(TmpTable.Rows(i)("Hire_Date1")) & "','"
                    ' Hire_Date2 and PayDate are looked up again from PayrollDataAccess here
                    ' rather than copied from the row.
                    Tmpstr = Tmpstr & TransDate計薪(PayrollDataAccess.GetHire_Date2Data(TmpTable.Rows(i)("CODE").ToString, TmpTable.Rows(i)("Hire_Date1"), TmpDate)) & "','"
                    Tmpstr = Tmpstr & TransDate計薪(PayrollDataAccess.GetPayDate(TmpDate)) & "','"
                    Tmpstr = Tmpstr & SqlText計薪(TmpTable.Rows(i)("PayType")) & "',"
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Fulldays").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Adays").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("sdays").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Arate").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Fbonus").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("TCinvestment").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("TCinvestmentSupport").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("SSubsidies").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("PTIME").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("AOvalue").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("ASvalue").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("ARvalue").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("RateReached").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("complement").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("HighestOvertime").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Smoney").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("SEMoney").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("LastPpay").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("SERate").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Overhead").ToString) & ","
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("OTCRate").ToString) & ","
                    ' A blank Tpay is written as 0, and the table must still have a Tpay column.
                    Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Tpay").ToString) & ",'"
                    Tmpstr = Tmpstr & SqlText計薪(TmpDate) & "','"
                    ' CreateTime is stored as today at midnight, because TransDate計薪 drops the
                    ' time.
                    Tmpstr = Tmpstr & TransDate計薪(Now()) & "') "
                    ' Smoney is compared as a number, so a row whose Smoney is 0 is skipped even
                    ' though its statement has already been built.
                    If TmpTable.Rows(i)("CODE").ToString <> "" And TmpTable.Rows(i)("Smoney") <> 0 Then
                        PayrollDataAccess.SETValuesInsert(Tmpstr)
                    End If
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Back-solves piece pay. Smoney is roughly Fbonus + AOvalue + complement + L × Arate × AOvalue
    ''' / ARvalue, where L = 300 + 50 × overtime days (CHighestOvertime計薪 with RateReached = AOvalue
    ''' / ARvalue below its cap of 1). Taking Smoney + EditH − Fbonus − complement as the target T
    ''' gives AOvalue = T × ARvalue / (ARvalue + L × Arate). Subtracting PTIME, subsidy and support
    ''' then leaves TCinvestment. With no EditH, or an EditH of 0, the original TCinvestment is
    ''' returned.
    ''' </summary>
    Public Shared Function C計算應發調整金額計薪(ByVal code As String, ByVal Tmp全勤 As Double, ByVal Tmp保底 As Double, ByVal Tmp加班天數 As Integer, ByVal Tmp時工 As Double, ByVal Tmp小單 As Double, ByVal Tmp件資補貼 As Double, ByVal Tmp原始件資 As Double, ByVal Tmp原始應發 As Double, ByVal Tmp合理產值 As Double, ByVal Tmp封頂加班費 As Double, ByVal Tmp出勤率 As Double, ByVal Tmptable應發調整 As DataTable, ByVal Tmptable系統應發調整 As DataTable) As Double
        Dim TmpValue As Double
        Dim Tmpvalue應發調整 As Double
        Dim Tmpvalue系統應發調整 As Double = 0
        TmpValue = Tmp原始件資

        Tmpvalue應發調整 = Find應發調整計薪(code, Tmptable應發調整, "EditH")
        If Tmpvalue應發調整 <> 0 Then
            ' Example: Smoney 2200, EditH 150, Fbonus 50, complement 0, ARvalue 2000, Arate 1 and
            ' 0 overtime days give T = 2300. AOvalue is then 2300 × 2000 / 2300 = 2000, and with
            ' supports of 300 in total, TCinvestment becomes 1700. The division is rounded to four
            ' places and returns 0 if either side is 0.
            TmpValue = Carate計薪((Tmp原始應發 + Tmpvalue應發調整 - Tmp全勤 - Tmp保底) * Tmp合理產值, Tmp合理產值 + (300 + 50 * Tmp加班天數) * Tmp出勤率) - Tmp時工 - Tmp小單 - Tmp件資補貼
        End If

        ' Rounds to two decimals through Format and converts the text back to Double.
        Return Format(TmpValue, "0.00")
    End Function
    ''' <summary>
    ''' Adds the code's EditH adjustment to Tmp團件分配後應發, the Smoney saved before the Version 3
    ''' recomputation, and rounds to two places. A code without an adjustment row keeps the saved
    ''' value.
    ''' </summary>
    Public Shared Function C特別處理差額計算補上計薪(ByVal code As String, ByVal Tmp調整後應發 As Double, ByVal Tmp團件分配後應發 As Double, ByVal Tmptable應發調整 As DataTable, ByVal Tmptable系統應發調整 As DataTable) As Double
        Dim TmpValue As Double
        Dim Tmpvalue應發調整 As Double
        Dim Tmpvalue系統應發調整 As Double = 0
        TmpValue = Tmp調整後應發
        Tmpvalue應發調整 = Find應發調整計薪(code, Tmptable應發調整, "EditH")

        TmpValue = Tmp團件分配後應發 + Tmpvalue應發調整 + Tmpvalue系統應發調整
        Return Format(TmpValue, "0.00")
    End Function
    ''' <summary>
    ''' Returns the TmpField value of the first row whose trimmed code matches, rounded to two
    ''' decimals. A blank field on that row, or no matching row, gives 0. Later rows with the same
    ''' code are ignored.
    ''' </summary>
    Public Shared Function Find應發調整計薪(ByVal code As String, ByVal Tmptable應發調整 As DataTable, ByVal TmpField As String) As Double
        Dim i As Integer
        Dim TmpValue As Double = 0
        For i = 0 To Tmptable應發調整.Rows.Count - 1
            If Tmptable應發調整.Rows(i)("code").ToString.Trim = code.Trim Then
                If Tmptable應發調整.Rows(i)(TmpField).ToString <> "" Then
                    TmpValue = Tmptable應發調整.Rows(i)(TmpField)
                    Return Format(TmpValue, "0.00")
                Else
                    Return 0
                End If
            End If
        Next
        Return Format(TmpValue, "0.00")
    End Function
    ''' <summary>
    ''' Returns the Money of the first row matching Code, but only when Money is non-blank and
    ''' Deptcode occurs in TmpStr針車部門 with "6060" appended; otherwise it returns 0. Here InStr &gt;
    ''' 0 accepts a match at any position. An empty Deptcode also passes, because InStr returns 1
    ''' for an empty search string.
    ''' </summary>
    Public Shared Function CSSubsidies計薪(ByVal Code As String, ByVal Tmptable小單補貼金額 As DataTable, ByVal Deptcode As String, ByVal TmpDate As String) As Double
        Dim i As Integer
        Dim TmpValue As Double = 0
        For i = 0 To Tmptable小單補貼金額.Rows.Count - 1
            If Tmptable小單補貼金額.Rows(i)("code").ToString.Trim = Code.Trim Then
                If Tmptable小單補貼金額.Rows(i)("Money").ToString <> "" And InStr(PayrollDataAccess.TmpStr針車部門 & "6060", Deptcode) > 0 Then
                    TmpValue = Tmptable小單補貼金額.Rows(i)("Money")
                    Return Format(TmpValue, "0.00")
                Else
                    Return 0
                End If
            End If
        Next
        Return Format(TmpValue, "0.00")
    End Function
    ''' <summary>
    ''' Builds one subsidy row per row of Tmptable工序件資人員 (in TransTable計薪 this is the employee
    ''' table). It copies DeptCode, Dept, code and name, and computes Money from the spec
    ''' percentages and the support-scaled piece amounts. The result has no key, so lookups scan it
    ''' by code.
    ''' </summary>
    Public Shared Function TransSmallOrder計薪(ByVal TmpTable補貼比率 As DataTable, ByVal Tmptable高做低補貼後金額 As DataTable, ByVal Tmptable工序件資人員 As DataTable, ByVal TmpDate As String) As DataTable
        Dim i As Integer
        Dim TmpTableRETURN, Tmptable高做低補貼後計薪金額 As DataTable
        Tmptable高做低補貼後計薪金額 = Tmptable高做低補貼後金額
        TmpTableRETURN = New DataTable
        TmpTableRETURN.Columns.Add(New DataColumn("DeptCode", Type.GetType("System.String")))
        TmpTableRETURN.Columns.Add(New DataColumn("Dept", Type.GetType("System.String")))
        TmpTableRETURN.Columns.Add(New DataColumn("code", Type.GetType("System.String")))
        TmpTableRETURN.Columns.Add(New DataColumn("name", Type.GetType("System.String")))
        TmpTableRETURN.Columns.Add(New DataColumn("Money", Type.GetType("System.Decimal")))
        TmpTableRETURN.Columns.Add(New DataColumn("Date", Type.GetType("System.String")))
        For i = 0 To Tmptable工序件資人員.Rows.Count - 1
            TmpTableRETURN.Rows.Add(TmpTableRETURN.NewRow)
            TmpTableRETURN.Rows(i)("DeptCode") = Tmptable工序件資人員.Rows(i)("DeptCode")
            TmpTableRETURN.Rows(i)("Dept") = Tmptable工序件資人員.Rows(i)("Dept")
            TmpTableRETURN.Rows(i)("code") = Tmptable工序件資人員.Rows(i)("code")
            TmpTableRETURN.Rows(i)("name") = Tmptable工序件資人員.Rows(i)("name")
            ' Example: a worker with two scaled amounts, 1200 and 500, where only the first has a
            ' spec row with Percent 0.1, gets 1200 × 0.1 = 120.
            TmpTableRETURN.Rows(i)("Money") = CSmallOrderMoney比對兩個TABLE來源計薪(Tmptable工序件資人員.Rows(i)("code"), TmpTable補貼比率, Tmptable高做低補貼後計薪金額, "money")
            TmpTableRETURN.Rows(i)("Date") = TmpDate
        Next
        Return TmpTableRETURN
    End Function
    ''' <summary>
    ''' Sums Amoney × spec factor over every row of TmpTable針車件資人員 whose CODE matches; rows without
    ''' a spec match add 0.
    ''' </summary>
    Public Shared Function CSmallOrderMoney比對兩個TABLE來源計薪(ByVal code As String, ByVal TmpTable補貼比率 As DataTable, ByVal TmpTable針車件資人員 As DataTable, ByVal Tmp欄位 As String) As Double
        Dim i As Integer
        Dim TmpB2SbTime As Double = 0
        For i = 0 To TmpTable針車件資人員.Rows.Count - 1
            If TmpTable針車件資人員.Rows(i)("CODE").ToString.Trim = code.Trim Then
                TmpB2SbTime += TmpTable針車件資人員.Rows(i)("Amoney") * CSmallOrderMoney抓取金額並統計計薪(TmpTable針車件資人員.Rows(i)("ddno"), TmpTable針車件資人員.Rows(i)("cpcode"), TmpTable補貼比率)
            End If
        Next
        Return TmpB2SbTime
    End Function
    ''' <summary>
    ''' Looks up the spec row by position. Column 0 is compared with ddno ignoring case, column 1
    ''' with cpcode exactly, and column 2 is returned. This matches the PI, V_NO, Percent column
    ''' order produced by GetALL小單補貼規格. The first match wins, and no match gives 0.
    ''' </summary>
    Public Shared Function CSmallOrderMoney抓取金額並統計計薪(ByVal Tmpddno As String, ByVal Tmpcpcode As String, ByVal TmpTable As DataTable) As Double
        Dim i As Integer
        Dim TmpValue As Double = 0
        For i = 0 To TmpTable.Rows.Count - 1
            If UCase(TmpTable.Rows(i)(0).ToString.Trim) = UCase(Tmpddno.Trim) And TmpTable.Rows(i)(1).ToString.Trim = Tmpcpcode.Trim Then
                TmpValue = TmpTable.Rows(i)(2)
                Return TmpValue
            End If
        Next
        Return TmpValue
    End Function
    ''' <summary>
    ''' Sums AOvalue per department. Department codes come from row i of TmpTable員工基本資料, so both
    ''' tables must be in the same row order. The result always ends with one blank row, because a
    ''' new department fills the blank row and a fresh one is appended. Example: rows (D1, 3000),
    ''' (D2, 1000), (D1, 2000) give D1 = 5000 and D2 = 1000, followed by the blank row.
    ''' </summary>
    Public Shared Function C抓取各組產值計薪(ByVal TmpTable As DataTable, ByVal TmpTable員工基本資料 As DataTable) As DataTable
        Dim i, j, k As Integer
        Dim TmpTableDept As New DataTable
        TmpTableDept.Columns.Add(New DataColumn("Dept_code", Type.GetType("System.String")))
        TmpTableDept.Columns.Add(New DataColumn("Dept_name", Type.GetType("System.String")))
        TmpTableDept.Columns.Add(New DataColumn("money", Type.GetType("System.Decimal")))
        TmpTableDept.Rows.Add(TmpTableDept.NewRow)
        For i = 0 To TmpTable.Rows.Count - 1
            ' Check部門COUNT decides whether the department already has a row, and Check部門有無 then
            ' finds it. Check部門有無 returns 0 both for row 0 and for no match, so it cannot decide
            ' this on its own.
            j = Check部門COUNT(TmpTableDept, TmpTable員工基本資料.Rows(i)("deptcode").ToString.Trim)
            If j > 0 Then
                k = Check部門有無(TmpTableDept, TmpTable員工基本資料.Rows(i)("deptcode").ToString.Trim)
                TmpTableDept.Rows(k)("money") = TmpTableDept.Rows(k)("money") + TmpTable.Rows(i)("AOvalue")
            Else
                TmpTableDept.Rows(TmpTableDept.Rows.Count - 1)("Dept_code") = TmpTable員工基本資料.Rows(i)("deptcode")
                TmpTableDept.Rows(TmpTableDept.Rows.Count - 1)("Dept_name") = TmpTable員工基本資料.Rows(i)("dept")
                TmpTableDept.Rows(TmpTableDept.Rows.Count - 1)("money") = TmpTable.Rows(i)("AOvalue")
                TmpTableDept.Rows.Add(TmpTableDept.NewRow)
            End If
        Next
        Return TmpTableDept
    End Function
    ''' <summary>
    ''' Uses the same accumulation as C抓取各組產值計薪 but sums ASvalue × Arate, the weights that
    ''' CAOvalue計薪 divides by. This result also ends with a blank row.
    ''' </summary>
    Public Shared Function C抓取出勤率和期望值計薪(ByVal TmpTable As DataTable, ByVal TmpTable員工基本資料 As DataTable) As DataTable
        Dim i, j, k As Integer
        Dim TmpTableDept As New DataTable
        TmpTableDept.Columns.Add(New DataColumn("Dept_code", Type.GetType("System.String")))
        TmpTableDept.Columns.Add(New DataColumn("money", Type.GetType("System.Decimal")))
        TmpTableDept.Rows.Add(TmpTableDept.NewRow)
        For i = 0 To TmpTable.Rows.Count - 1
            j = Check部門COUNT(TmpTableDept, TmpTable員工基本資料.Rows(i)("deptcode").ToString.Trim)
            If j > 0 Then
                k = Check部門有無(TmpTableDept, TmpTable員工基本資料.Rows(i)("deptcode").ToString.Trim)
                TmpTableDept.Rows(k)("money") = TmpTableDept.Rows(k)("money") + TmpTable.Rows(i)("ASvalue") * TmpTable.Rows(i)("Arate")
            Else
                TmpTableDept.Rows(TmpTableDept.Rows.Count - 1)("Dept_code") = TmpTable員工基本資料.Rows(i)("deptcode")
                TmpTableDept.Rows(TmpTableDept.Rows.Count - 1)("money") = TmpTable.Rows(i)("ASvalue") * TmpTable.Rows(i)("Arate")
                TmpTableDept.Rows.Add(TmpTableDept.NewRow)
            End If

        Next
        Return TmpTableDept
    End Function
    ''' <summary>
    ''' Adds up the worker's support-scaled piece amounts and subtracts the base piece pay
    ''' TCinvestment, flooring the result at 0. Example: base rows of 600 and 400, with the first at
    ''' SupportRate 0.2, scale to 720 + 400 = 1120, so TCinvestment 1000 leaves a support of 120. If
    ''' TCinvestment exceeds the scaled sum, the result is 0.
    ''' </summary>
    Public Shared Function CTCinvestmentSupport計薪(ByVal code As String, ByVal Tmptable高做低補貼後金額 As DataTable, ByVal TCinvestment As Double) As Double
        Dim i As Integer
        Dim tmpvalue As Double = 0
        For i = 0 To Tmptable高做低補貼後金額.Rows.Count - 1
            If Tmptable高做低補貼後金額.Rows(i)("CODE").ToString.Trim = code.Trim Then
                tmpvalue += Tmptable高做低補貼後金額.Rows(i)("Amoney")
            End If
        Next
        Return GreaterThanZero計薪(tmpvalue - TCinvestment)
    End Function
    ''' <summary>
    ''' Copies each piece-rate row that has a non-blank Amoney and replaces Amoney with Amoney × (1
    ''' + SupportRate) from the matching TCinvestmentSupport row. Rows with no matching support row
    ''' keep their amount. Rows stay at code, ddno, cpcode and gxcode granularity, so later steps
    ''' can still match them by ddno and cpcode.
    ''' </summary>
    Public Shared Function TransTCinvestmentSupport計薪(ByVal Tmptable工序件資 As DataTable, ByVal Tmptable工序高做低補貼 As DataTable, ByVal TmpDate As String) As DataTable
        Dim i As Integer
        Dim TmpTable As New DataTable
        TmpTable.Columns.Add(New DataColumn("code", Type.GetType("System.String")))
        TmpTable.Columns.Add(New DataColumn("NAME", Type.GetType("System.String")))
        TmpTable.Columns.Add(New DataColumn("dept", Type.GetType("System.String")))
        TmpTable.Columns.Add(New DataColumn("deptname", Type.GetType("System.String")))
        TmpTable.Columns.Add(New DataColumn("ddno", Type.GetType("System.String")))
        TmpTable.Columns.Add(New DataColumn("cpcode", Type.GetType("System.String")))
        TmpTable.Columns.Add(New DataColumn("Amoney", Type.GetType("System.Decimal")))
        For i = 0 To Tmptable工序件資.Rows.Count - 1
            If Tmptable工序件資.Rows(i)("Amoney").ToString <> "" Then
                TmpTable.Rows.Add(TmpTable.NewRow)
                TmpTable.Rows(TmpTable.Rows.Count - 1)("code") = Tmptable工序件資.Rows(i)("code")
                TmpTable.Rows(TmpTable.Rows.Count - 1)("NAME") = Tmptable工序件資.Rows(i)("NAME")
                TmpTable.Rows(TmpTable.Rows.Count - 1)("dept") = Tmptable工序件資.Rows(i)("dept")
                TmpTable.Rows(TmpTable.Rows.Count - 1)("deptname") = Tmptable工序件資.Rows(i)("deptname")
                TmpTable.Rows(TmpTable.Rows.Count - 1)("ddno") = Tmptable工序件資.Rows(i)("ddno")
                TmpTable.Rows(TmpTable.Rows.Count - 1)("cpcode") = Tmptable工序件資.Rows(i)("cpcode")
                TmpTable.Rows(TmpTable.Rows.Count - 1)("Amoney") = CTCinvestmentSupport比對兩個TABLE來源計薪(Tmptable工序件資.Rows(i)("code"), Tmptable工序件資.Rows(i)("ddno"), Tmptable工序件資.Rows(i)("cpcode"), Tmptable工序件資.Rows(i)("gxcode"), Tmptable工序高做低補貼, Tmptable工序件資.Rows(i)("Amoney"), TmpDate)
            End If
        Next
        Return TmpTable
    End Function
    ''' <summary>
    ''' Multiplies the piece amount by the factor from CTCinvestmentSupport抓取金額並統計計薪; unmatched rows
    ''' get the factor 1 and keep their amount.
    ''' </summary>
    Public Shared Function CTCinvestmentSupport比對兩個TABLE來源計薪(ByVal code As String, ByVal ddno As String, ByVal cpcode As String, ByVal gxcode As String, ByVal Tmptable工序高做低補貼 As DataTable, ByVal Tmp工序件資 As Double, ByVal TmpDate As String) As Double
        Dim TmpB2SbTime As Double = Tmp工序件資
        TmpB2SbTime = Tmp工序件資 * CTCinvestmentSupport抓取金額並統計計薪(code, ddno, cpcode, gxcode, Tmptable工序高做低補貼, TmpDate)
        Return TmpB2SbTime
    End Function
    ''' <summary>
    ''' A row matches only when code, PI = ddno, V_NO = cpcode and Process = gxcode all agree after
    ''' trimming and upper-casing. The first match returns SupportRate + 1; otherwise the default of
    ''' 1 is returned.
    ''' </summary>
    Public Shared Function CTCinvestmentSupport抓取金額並統計計薪(ByVal Tmpcode As String, ByVal Tmpddno As String, ByVal Tmpcpcode As String, ByVal Tmpgxcode As String, ByVal Tmptable工序高做低補貼 As DataTable, ByVal TmpDate As String) As Double
        Dim i As Integer
        Dim TmpValue As Double = 1
        For i = 0 To Tmptable工序高做低補貼.Rows.Count - 1
            If Tmptable工序高做低補貼.Rows(i)("code").ToString.Trim = Tmpcode.Trim And Tmptable工序高做低補貼.Rows(i)("PI").ToString.Trim.ToUpper = Tmpddno.Trim.ToString.ToUpper And Tmptable工序高做低補貼.Rows(i)("v_no").ToString.Trim.ToUpper = Tmpcpcode.Trim.ToUpper And Tmptable工序高做低補貼.Rows(i)("Process").ToString.Trim.ToUpper = Tmpgxcode.Trim.ToUpper Then
                TmpValue = Tmptable工序高做低補貼.Rows(i)("SupportRate") + 1
                Return TmpValue
            End If
        Next
        Return TmpValue
    End Function
    ''' <summary>
    ''' Returns the shortfall Tmp保底 only when every check passes. The worker must be 0 to 60 days
    ''' past hire and have Tmp達成率 of at least 0.8 (the string is converted to a number for this
    ''' comparison). The department must be found in TmpStr針車部門, and ASvalue × Arate must exceed
    ''' actual output. Every path goes through GreaterThanZero計薪, so a negative shortfall becomes 0.
    ''' Example: 30 days, rate 0.85, ASvalue 2600, Arate 1 and AOvalue 2210 give 390.
    ''' </summary>
    Public Shared Function Ccomplement計薪(ByVal TmpDEPT As String, ByVal TmpJOB_TYPE As String, ByVal Tmp達成率 As String, ByVal Tmp保底 As Double, ByVal Tmp滿兩個月 As Integer, ByVal Tmp標準產值 As Double, ByVal Tmp出勤率 As Double, ByVal Tmp產值 As Double) As Double
        Dim TmpValue As Double = 0
        If Tmp滿兩個月 > 60 Then '滿兩個月後
            Return GreaterThanZero計薪(TmpValue)
        End If
        If Tmp滿兩個月 < 0 Then '是否上過工
            Return GreaterThanZero計薪(TmpValue)
        End If
        If Tmp達成率 < 0.8 Then '是否滿足非放工群組
            Return GreaterThanZero計薪(TmpValue)
        End If
        ' InStr must return more than 1, so a code found at the very start of the list is not
        ' treated as listed, and neither is an empty code (for which InStr returns 1).
        If InStr(PayrollDataAccess.TmpStr針車部門, TmpDEPT) > 1 Then '是否是針車部門
            If Tmp標準產值 * Tmp出勤率 > Tmp產值 Then
                TmpValue = Tmp保底
                Return GreaterThanZero計薪(TmpValue)
            Else
                Return GreaterThanZero計薪(TmpValue)
            End If
        Else
            Return GreaterThanZero計薪(TmpValue)

        End If

    End Function
    ''' <summary>
    ''' Returns column TmpField of the first row whose trimmed CODE matches, or 0 when the field is
    ''' blank or the code is absent. TransTable計薪 reads both worktime and cost2 through it.
    ''' </summary>
    Public Shared Function CAdays計薪(ByVal Code As String, ByVal TmpTalbe件資和出勤天數 As DataTable, ByVal TmpField As String) As Double
        Dim i As Integer
        Dim value As Double = 0

        For i = 0 To TmpTalbe件資和出勤天數.Rows.Count - 1
            If TmpTalbe件資和出勤天數.Rows(i)("CODE").ToString.Trim = Code.Trim Then
                value = IIf(TmpTalbe件資和出勤天數.Rows(i)(TmpField).ToString = "", 0, TmpTalbe件資和出勤天數.Rows(i)(TmpField))
                Return value
            End If
        Next
        Return value
    End Function
    Public Shared Function CFbonus(ByVal Tmp出勤率 As Double, ByVal Tmp出勤天數 As Double, ByVal Tmptable特殊資料全勤 As Double) As Double
        Dim tmp1 As Double
        ' VB's And binds tighter than Or. The bonus is paid when Arate ≥ 1, or when the special
        ' Fulldays is positive and not above Adays. Example: Arate 0.95 with a special value of 20
        ' and Adays of 22 still pays 50.
        If Tmp出勤率 >= 1 Or Tmptable特殊資料全勤 <= Tmp出勤天數 And Tmptable特殊資料全勤 > 0 Then
            tmp1 = 50
        Else
            Return 0
        End If
        Return tmp1
    End Function
    ''' <summary>
    ''' L = 300 + 50 × overtime days, with negative days counted as 0. L is scaled by RateReached
    ''' and Arate, each capped at 1, and the result never exceeds L. Example: 2 overtime days,
    ''' RateReached 0.9 and Arate 1 give L = 400 and a result of 360. With both rates at or above 1,
    ''' the result is L itself.
    ''' </summary>
    Public Shared Function CHighestOvertime計薪(ByVal Tmp出勤相減 As Double, ByVal Tmp產值達成率 As Double, ByVal Tmp出勤率 As Double) As Double
        Dim L As Double = 50 * IIf(Tmp出勤相減 < 0, 0, Tmp出勤相減) + 300
        Dim Tmp1 As Double = L * IIf(Tmp產值達成率 > 1, 1, Tmp產值達成率) * IIf(Tmp出勤率 > 1, 1, Tmp出勤率)
        Return Format(Math.Min(L, Tmp1), "0.00")
    End Function
    ''' <summary>
    ''' Returns the first element of PayrollDataAccess.GetAbsenteeismAndLate for Type "Absenteeism"
    ''' and the second for Type "Late". Any other Type returns 0.
    ''' </summary>
    Public Shared Function CAbsenteeismAndLate計薪(ByVal Code As String, ByVal TmpDate As String, ByVal Type As String) As Double
        Dim ReturnAbsenteeism As Double
        Dim TmpArrayList As New ArrayList
        Dim Late As Double = 0
        If Type = "Absenteeism" Then
            TmpArrayList = PayrollDataAccess.GetAbsenteeismAndLate(Code, TmpDate)
            ReturnAbsenteeism = TmpArrayList(0)
            Late = TmpArrayList(1)
        ElseIf Type = "Late" Then
            ReturnAbsenteeism = PayrollDataAccess.GetAbsenteeismAndLate(Code, TmpDate)(1)
        End If
        Return ReturnAbsenteeism
    End Function
    ''' <summary>
    ''' Smoney is never below a floor. Workers under 60 days past hire with job code "66" get a
    ''' floor of 1250 × Arate. Everyone else gets the PayrollDataAccess.GetBasePaid amount divided
    ''' by 21.75 per attendance day. Both floors add 50 when Arate ≥ 1. Example: base 2175, Adays 20
    ''' and Arate 0.9 give 100 × 20 = 2000, so an earned 1800 becomes 2000 while an earned 2300
    ''' stays.
    ''' </summary>
    Public Shared Function CSmoney計薪(ByVal Tmp工號 As String, ByVal Tmp工種工號 As String, ByVal Tmp出勤率 As Double, ByVal Tmp出勤天數 As Double, ByVal Tmp應發金額 As Double, ByVal Tmp滿兩個月 As Integer, ByVal TmpDate As String) As Double
        Dim Value As Double = 0
        If Tmp滿兩個月 < 60 And Tmp工種工號 = "66" Then
            Value = Math.Max(Tmp應發金額, 1250 * Tmp出勤率 + IIf(Tmp出勤率 >= 1, 50, 0))
            Return Format(Value, "0.00")
        Else
            Value = Math.Max(Tmp應發金額, (PayrollDataAccess.GetBasePaid(TmpDate) / 21.75) * Tmp出勤天數 + IIf(Tmp出勤率 >= 1, 50, 0))
            Return Format(Value, "0.00")
        End If
    End Function
    ''' <summary>
    ''' Returns the money of the first Expectations row whose CODE equals the job type code,
    ''' ignoring case and surrounding spaces. No match leaves the Double default of 0.
    ''' </summary>
    Public Shared Function CASvalue計薪(ByVal TmpTypeCode As String, ByVal Tmptable每個人期望值 As DataTable) As Double
        Dim i As Integer
        Dim Value As Double
        For i = 0 To Tmptable每個人期望值.Rows.Count - 1
            If Tmptable每個人期望值.Rows(i)("CODE").ToString.Trim.ToUpper = TmpTypeCode.Trim.ToUpper Then
                Value = Tmptable每個人期望值.Rows(i)("money")
                Return Value
            End If
        Next
        Return Value
    End Function
    ''' <summary>
    ''' Returns Tmp實際產值 unchanged unless TmpStr期望值調整部門 lists the department at a position after the
    ''' first character. In that case it returns the department's total output times this worker's
    ''' share, ASvalue × Arate divided by the department's weight sum.
    ''' </summary>
    Public Shared Function CAOvalue計薪(ByVal TmpDeptCode As String, ByVal Tmp工種期望值 As Double, ByVal Tmp出勤率 As Double, ByVal Tmptable各組出勤率和期望值總和 As DataTable, ByVal Tmptable各組產值 As DataTable, ByVal Tmp實際產值 As Double) As Double
        Dim Value As Double = Tmp實際產值
        Dim TmpRateExpect As Double = Tmp工種期望值 * Tmp出勤率 / C比對各組期望值計薪(TmpDeptCode, Tmptable各組出勤率和期望值總和)
        Dim group現場產值 As Double = C該組產值計薪(TmpDeptCode, Tmptable各組產值)

        If InStr(PayrollDataAccess.TmpStr期望值調整部門, TmpDeptCode.ToString.Trim) > 1 Then
            Value = group現場產值 * TmpRateExpect
            Return Value
        Else
            Return Value
        End If
    End Function
    ''' <summary>
    ''' Scans every row and keeps the last match; no match returns 0. The trailing blank row of the
    ''' per-department tables never matches a non-empty code.
    ''' </summary>
    Public Shared Function C比對各組期望值計薪(ByVal TmpDeptCode As String, ByVal Tmptable部門期望值 As DataTable) As Double
        Dim i As Integer
        Dim value As Double
        For i = 0 To Tmptable部門期望值.Rows.Count - 1
            If Tmptable部門期望值.Rows(i)("Dept_code").ToString.Trim = TmpDeptCode.Trim Then
                value = Tmptable部門期望值.Rows(i)("money")
            End If
        Next
        Return value
    End Function
    ''' <summary>
    ''' Uses the same last-match scan, here over the per-department AOvalue totals.
    ''' </summary>
    Public Shared Function C該組產值計薪(ByVal TmpDeptCode As String, ByVal Tmptable各組產值 As DataTable) As Double
        Dim i As Integer
        Dim value As Double
        For i = 0 To Tmptable各組產值.Rows.Count - 1
            If Tmptable各組產值.Rows(i)("Dept_code").ToString.Trim = TmpDeptCode.Trim Then
                value = Tmptable各組產值.Rows(i)("money")
            End If
        Next
        Return value
    End Function
    ''' <summary>
    ''' Counts Sundays by trying each day from 1 to 31. CDate throws for days past the month's end,
    ''' such as day 31 of a 30-day month, and the empty Catch skips those days. TmpDate must start
    ''' with a four-digit year and a two-digit month.
    ''' </summary>
    Public Shared Function CSUNDAY計薪(ByVal TmpDate As String) As Integer
        Dim i As Integer
        Dim TmpUOD As Date
        Dim Tmpvalue As Integer
        For i = 1 To 31
            Try
                TmpUOD = CDate(TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & i)
                If TmpUOD.DayOfWeek = DayOfWeek.Sunday Then
                    Tmpvalue += 1
                End If
            Catch ex As Exception

            End Try
        Next
        Return Tmpvalue
    End Function
    ''' <summary>
    ''' Splits the holiday string on commas and reads each non-blank entry as a day of TmpDate's
    ''' month. Sunday holidays are skipped because CSUNDAY計薪 already subtracts all Sundays. The
    ''' function name serves as the counter and starts at 0. Example: "1,7" where day 7 falls on a
    ''' Sunday counts 1.
    ''' </summary>
    Public Shared Function C抓取國定假日天數計薪(ByVal Tmp國定假日 As String, ByVal TmpDate As String) As Integer
        Dim i As Integer
        Dim arr1() As String
        Dim TmpUOD As Date
        arr1 = Split(Tmp國定假日, ",")
        For i = 0 To UBound(arr1)
            If arr1(i).Trim <> "" Then
                TmpUOD = CDate(TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & arr1(i))
                If arr1(i).Trim <> "" And TmpUOD.DayOfWeek <> DayOfWeek.Sunday Then
                    C抓取國定假日天數計薪 += 1
                End If
            End If
        Next
    End Function
    ''' <summary>
    ''' Rounds to four decimals by formatting and converting the text back to Double.
    ''' </summary>
    Public Shared Function C小數點四位計薪(ByVal Tmp1 As Double) As Double
        Return Format(Tmp1, "0.0000")
    End Function
    ''' <summary>
    ''' Returns the quotient rounded to four decimals. A zero numerator or denominator returns 0
    ''' without dividing, so missing data yields a rate of 0.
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
    ''' Returns the value unchanged if it is positive; zero and negative values become 0.
    ''' </summary>
    Public Shared Function GreaterThanZero計薪(ByVal Tmp1 As Double) As Double
        If Tmp1 > 0 Then
            Return Tmp1
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Formats the date part for SQL text, always writing the time as midnight.
    ''' </summary>
    Public Shared Function TransDate計薪(ByVal Tmpdate As Date) As String
        Return Format(Tmpdate, "yyyy-MM-dd") & " 00:00:00"
    End Function
    ''' <summary>
    ''' Turns blank text into "0", so numeric slots in the INSERT text are never empty.
    ''' </summary>
    Public Shared Function FindSpaceTo0計薪(ByVal Tmpstring As String) As String
        If Tmpstring = "" Then
            Return 0
        Else
            Return Tmpstring
        End If
    End Function
    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a quoted SQL literal.
    ''' </summary>
    Private Shared Function SqlText計薪(ByVal TmpValue As Object) As String
        Return Convert.ToString(TmpValue).Replace("'", "''")
    End Function
    ''' <summary>
    ''' Builds rows for workers added by hand. Attendance, Sundays and holidays are computed as in
    ''' TransTable計薪, but all output and support fields are 0 and every row gets the supplied
    ''' Smoney. Version, PayType and Job_TypeCode are not set here; InsertPieceRateWorkers計薪獨立新增
    ''' supplies Version and PayType itself.
    ''' </summary>
    Public Shared Function TransTable計薪獨立新增(ByVal TmpTableX As DataTable, ByVal Smoney As Double, ByVal YearMonth As String) As DataTable
        Dim i As Integer
        Dim CSUNDAY As Integer = CSUNDAY計薪(YearMonth)
        Dim TmpTNewTable As New DataSet1.PieceRateWorkersDataTable
        Dim TmpTable每個人的缺勤和出勤天數 As DataTable
        Dim Tmp國定假日 As String = PayrollDataAccess.Get國定假日(YearMonth)
        TmpTable每個人的缺勤和出勤天數 = GetTCinvestmentAndAdays(YearMonth)

        For i = 0 To TmpTableX.Rows.Count - 1
            TmpTNewTable.Rows.Add(TmpTNewTable.NewRow)


            '出勤率與缺勤遲到*****************以下系統自動計算
            TmpTNewTable.Rows(i)("DEPT") = PayrollDataAccess.Get當月部門Data(TmpTableX.Rows(i)("CODE"), TmpTableX.Rows(i)("Dept2"), YearMonth)
            TmpTNewTable.Rows(i)("NAME") = TmpTableX.Rows(i)("NAME")
            TmpTNewTable.Rows(i)("CODE") = TmpTableX.Rows(i)("CODE")
            TmpTNewTable.Rows(i)("JOB_TYPE") = PayrollDataAccess.GetJobTypeData(TmpTableX.Rows(i)("CODE"), TmpTableX.Rows(i)("type"), YearMonth)
            TmpTNewTable.Rows(i)("Hire_Date1") = TmpTableX.Rows(i)("PyDate")
            TmpTNewTable.Rows(i)("Hire_Date2") = PayrollDataAccess.GetHire_Date2Data(TmpTableX.Rows(i)("CODE"), TmpTableX.Rows(i)("PyDate"), YearMonth)
            TmpTNewTable.Rows(i)("PayDate") = PayrollDataAccess.GetPayDate(YearMonth)
            TmpTNewTable.Rows(i)("Fulldays") = PayrollDataAccess.GetFulldays(TmpTableX.Rows(i)("CODE"), YearMonth)
            TmpTNewTable.Rows(i)("Adays") = CAdays計薪獨立新增(TmpTableX.Rows(i)("CODE"), TmpTable每個人的缺勤和出勤天數, "worktime")
            TmpTNewTable.Rows(i)("sdays") = Microsoft.VisualBasic.Day(TmpTNewTable.Rows(i)("PayDate")) - C抓取國定假日天數計薪獨立新增(Tmp國定假日, YearMonth) - CSUNDAY
            ' Arate is rounded again to two decimals here, unlike the four decimals kept by
            ' TransTable計薪. Example: 23 / 26 gives 0.88.
            TmpTNewTable.Rows(i)("Arate") = Format(Carate計薪(TmpTNewTable.Rows(i)("Adays"), TmpTNewTable.Rows(i)("Fulldays")), "0.00")
            ' Fbonus depends only on Arate ≥ 1; the special Fulldays rule of CFbonus is not
            ' applied here.
            TmpTNewTable.Rows(i)("Fbonus") = IIf(TmpTNewTable.Rows(i)("Arate") >= 1, 50, 0)
            TmpTNewTable.Rows(i)("TCinvestment") = 0
            TmpTNewTable.Rows(i)("TCinvestmentSupport") = 0
            TmpTNewTable.Rows(i)("SSubsidies") = 0
            TmpTNewTable.Rows(i)("PTIME") = GetPTime(TmpTableX.Rows(i)("CODE"), YearMonth)
            TmpTNewTable.Rows(i)("AOvalue") = 0
            TmpTNewTable.Rows(i)("ASvalue") = 0
            TmpTNewTable.Rows(i)("ARvalue") = 0
            TmpTNewTable.Rows(i)("RateReached") = 0
            TmpTNewTable.Rows(i)("complement") = 0
            TmpTNewTable.Rows(i)("HighestOvertime") = 0
            ' Every row of TmpTableX receives the same Smoney.
            TmpTNewTable.Rows(i)("Smoney") = Smoney
            TmpTNewTable.Rows(i)("LastPpay") = PayrollDataAccess.Get上月應發金額(TmpTableX.Rows(i)("CODE"), YearMonth)
            TmpTNewTable.Rows(i)("SEMoney") = 0
            TmpTNewTable.Rows(i)("SERate") = 0
            TmpTNewTable.Rows(i)("Overhead") = 0
            TmpTNewTable.Rows(i)("OTCRate") = 0
            TmpTNewTable.Rows(i)("Date") = YearMonth
            TmpTNewTable.Rows(i)("type") = PayrollDataAccess.GetJobTypeData(TmpTableX.Rows(i)("CODE"), TmpTableX.Rows(i)("type"), YearMonth)
            TmpTNewTable.Rows(i)("PyDate") = TmpTableX.Rows(i)("PyDate")
            TmpTNewTable.Rows(i)("DeptCode") = TmpTableX.Rows(i)("DeptCode")
        Next

        Return TmpTNewTable
    End Function
    ''' <summary>
    ''' Inserts each row three times, as Versions 1, 2 and 3, skipping any version for which a row
    ''' with that code, date and Version already exists. PayType is written as fixed text, and
    ''' Job_TypeCode is not written. Unlike InsertPieceRateWorkers計薪, there is no Smoney check, so
    ''' rows with Smoney 0 are inserted.
    ''' </summary>
    Public Shared Sub InsertPieceRateWorkers計薪獨立新增(ByVal TmpDate As String, ByVal TmpDataTable As DataTable)
        Dim i, j As Integer
        Dim Tmpstr As String
        Dim TmpTable As New DataTable
        TmpTable = TmpDataTable
        If TmpDate <> "" Then

            For i = 0 To TmpTable.Rows.Count - 1
                ' j supplies both the Version used in the existence check and the Version that is
                ' inserted.
                For j = 1 To 3
                    If PayrollDataAccess.FindCreatedNoDate(TmpTable.Rows(i)("CODE").ToString, "PieceRateWorkers", " and date = '" & SqlText計薪(TmpDate) & "' and Version =" & j) = 0 And TmpTable.Rows(i)("CODE").ToString <> "" Then
                        Tmpstr = "INSERT INTO PieceRateWorkers (Version,DeptCode,DEPT,NAME,CODE,JOB_TYPE,Hire_Date1,Hire_Date2,PayDate,PayType,Fulldays,Adays,sdays,Arate,Fbonus,TCinvestment,TCinvestmentSupport,SSubsidies,PTIME,AOvalue,ASvalue,ARvalue,RateReached,complement,HighestOvertime,Smoney,SEMoney,LastPpay,SERate,Overhead,OTCRate,Tpay,Date,CreateTime) values("
                        Tmpstr = Tmpstr & j & ",'"
                        Tmpstr = Tmpstr & SqlText計薪(TmpTable.Rows(i)("DeptCode")) & "','"
                        Tmpstr = Tmpstr & SqlText計薪(TmpTable.Rows(i)("DEPT")) & "','"
                        Tmpstr = Tmpstr & SqlText計薪(TmpTable.Rows(i)("NAME")) & "','"
                        Tmpstr = Tmpstr & SqlText計薪(TmpTable.Rows(i)("CODE")) & "','"
                        Tmpstr = Tmpstr & SqlText計薪(TmpTable.Rows(i)("JOB_TYPE")) & "','"
                        Tmpstr = Tmpstr & TransDate計薪(TmpTable.Rows(i)("Hire_Date1")) & "','"
                        Tmpstr = Tmpstr & TransDate計薪(PayrollDataAccess.GetHire_Date2Data(TmpTable.Rows(i)("CODE").ToString, TmpTable.Rows(i)("Hire_Date1"), TmpDate)) & "','"
                        Tmpstr = Tmpstr & TransDate計薪(PayrollDataAccess.GetPayDate(TmpDate)) & "','"
                        Tmpstr = Tmpstr & "計薪',"
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Fulldays").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Adays").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("sdays").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Arate").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Fbonus").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("TCinvestment").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("TCinvestmentSupport").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("SSubsidies").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("PTIME").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("AOvalue").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("ASvalue").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("ARvalue").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("RateReached").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("complement").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("HighestOvertime").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Smoney").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("SEMoney").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("LastPpay").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("SERate").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Overhead").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("OTCRate").ToString) & ","
                        Tmpstr = Tmpstr & FindSpaceTo0計薪(TmpTable.Rows(i)("Tpay").ToString) & ",'"
                        Tmpstr = Tmpstr & SqlText計薪(TmpDate) & "','"
                        Tmpstr = Tmpstr & TransDate計薪(Now()) & "')"
                        If TmpTable.Rows(i)("CODE").ToString <> "" Then
                            PayrollDataAccess.SETValuesInsert(Tmpstr)
                        End If
                    End If
                Next
            Next
        End If
    End Sub
    ''' <summary>
    ''' Performs the same lookup as CAdays計薪: the first matching CODE is used, and a blank field or
    ''' no match gives 0.
    ''' </summary>
    Public Shared Function CAdays計薪獨立新增(ByVal Code As String, ByVal TmpTalbe件資和出勤天數 As DataTable, ByVal TmpField As String) As Double
        Dim i As Integer
        Dim value As Double = 0

        For i = 0 To TmpTalbe件資和出勤天數.Rows.Count - 1
            If TmpTalbe件資和出勤天數.Rows(i)("CODE").ToString.Trim = Code.Trim Then
                value = IIf(TmpTalbe件資和出勤天數.Rows(i)(TmpField).ToString = "", 0, TmpTalbe件資和出勤天數.Rows(i)(TmpField))
                Return value
            End If
        Next
        Return value
    End Function
    ''' <summary>
    ''' Counts holidays the same way as C抓取國定假日天數計薪, keeping non-blank entries that are not Sundays.
    ''' </summary>
    Public Shared Function C抓取國定假日天數計薪獨立新增(ByVal Tmp國定假日 As String, ByVal TmpDate As String) As Integer
        Dim i As Integer
        Dim arr1() As String
        Dim TmpUOD As Date
        arr1 = Split(Tmp國定假日, ",")
        For i = 0 To UBound(arr1)
            If arr1(i).Trim <> "" Then
                TmpUOD = CDate(TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/" & arr1(i))
                If arr1(i).Trim <> "" And TmpUOD.DayOfWeek <> DayOfWeek.Sunday Then
                    C抓取國定假日天數計薪獨立新增 += 1
                End If
            End If
        Next
    End Function
    ''' <summary>
    ''' Returns MONEY from the first Expectations row for the job code and month, or 0 when there is
    ''' none. The text is converted to the Integer return type, so fractions are rounded.
    ''' </summary>
    Public Shared Function GetASvalue(ByVal TmpTYPECODE As String, ByVal TmpDate As String) As Integer
        Dim TmpstrSql As String = CWorkers.connstrASO
        Dim SqlDataSource1 As SqlDataSource
        Dim Tmpview As DataView
        SqlDataSource1 = NewSqlDataSource計薪(TmpstrSql, "SELECT * FROM Expectations where code =@p0 and date =@p1", TmpTYPECODE, TmpDate)
        Tmpview = SqlDataSource1.Select(New DataSourceSelectArguments)
        If Tmpview.Count > 0 Then
            Return Trim(Tmpview(0)("MONEY")).ToString
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Returns the Money of the first SmallOrder row for the month and code; a blank or missing
    ''' value gives 0.
    ''' </summary>
    Public Shared Function GetSSubsidies(ByVal Code As String, ByVal TmpDate As String) As Double
        Dim Tmpstr As String
        Dim SqlDataSource1 As SqlDataSource
        Dim Tmpview As DataView
        Tmpstr = "SELECT *  from SmallOrder where  date = @p0"
        SqlDataSource1 = NewSqlDataSource計薪(connstrASO, Tmpstr & " and code =@p1", TmpDate, Code)
        Tmpview = SqlDataSource1.Select(New DataSourceSelectArguments)
        If Tmpview.Count > 0 Then
            Return IIf(Trim(Tmpview(0)("Money").ToString) = "", 0, Trim(Tmpview(0)("Money").ToString))
        Else
            Return 0
        End If
    End Function

    Public Shared Function GetPTime(ByVal Code As String, ByVal TmpDate As String) As Double
        Dim Tmpstr As String
        Dim SqlDataSource1 As SqlDataSource
        Dim Tmpview As DataView
        Tmpstr = "select d.CODE,cost =sum(d.Times)*3 from TE_PTime_M_Table AS m left join TE_PTime_D_Table as d ON d.TE_NO = m.TE_NO" & _
        " where  DATEPART(MM, m.DATE) = " & CInt(TmpDate.Substring(4, 2)) & " AND  DATEPART(yyyy, m.DATE) = " & CInt(TmpDate.Substring(0, 4)) & " and m.state = 2"
        SqlDataSource1 = NewSqlDataSource計薪(connstrASO, Tmpstr & " and d.code =@p0" & " group by CODE", Code)
        Tmpview = SqlDataSource1.Select(New DataSourceSelectArguments)
        If Tmpview.Count > 0 Then
            Return IIf(Trim(Tmpview(0)("cost").ToString) = "", 0, Trim(Tmpview(0)("cost").ToString))
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Returns an ArrayList of exactly two items, cost2 and then worktime, or 0 and 0 when the
    ''' worker has no attendance rows in the month. Per day, worktime takes B1XbTime − B1SbTime,
    ''' adds B2XbTime − B2SbTime when B2XbTime is nonzero, divides by ScqZbsj × 60, and rounds to a
    ''' whole number before summing.
    ''' </summary>
    Public Shared Function GetTCinvestmentAndAdays2(ByVal Code As String, ByVal TmpDate As String, ByVal Type As String) As ArrayList
        Dim Tmpstr As String
        Dim SqlDataSource1 As SqlDataSource
        Dim Tmpview As DataView
        Tmpstr = "SELECT b.code as code,round(h.cost,2) as cost2,worktime = sum(round(((a.B1XbTime-a.B1SbTime + isnull(a.B2XbTime,0) - case ISNULL(a.B2XbTime,0) When 0 THEN 0 WHEN a.B2XbTime THEN a.B2SbTime end ) / (a.ScqZbsj*60)),0)) FROM  Kq_ResultD as a" & _
            " inner join ZlEmployee as b ON a.EmpID = b.ID left join" & _
            " (select a.code as code, cost = IsNull(sum(b.Amount * b.price), 0) from ZlEmployee as a inner join GzJ_JjMx as b on a.id=b.empid inner join ZlJjCp as c on" & _
            " b.CpCode=c.code inner join ZlJjGx as d on b.CpCode=d.JjCp and b.GxCode=d.code where DATEPART(yyyy,B.fdate) =" & CInt(TmpDate.Substring(0, 4)) & " and DATEPART(MM,b.fdate)=" & CInt(TmpDate.Substring(4, 2)) & " group by a.code) as h" & _
            " on h.code = b.code WHERE (a.B1SbTime IS NOT NULL) and DATEPART(yyyy,a.fdate) =" & CInt(TmpDate.Substring(0, 4)) & "  and DATEPART(MM,a.fdate)=" & CInt(TmpDate.Substring(4, 2))
        Dim Tmplist As New ArrayList
        SqlDataSource1 = NewSqlDataSource計薪(connstr, Tmpstr & " and b.code =@p0" & " group by b.code,h.cost", Code)
        Tmpview = SqlDataSource1.Select(New DataSourceSelectArguments)
        If Tmpview.Count > 0 Then
            Tmplist.Add(IIf(Trim(Tmpview(0)("cost2").ToString) = "", 0, Trim(Tmpview(0)("cost2").ToString)))
            Tmplist.Add(Tmpview(0)("worktime"))
        Else
            Tmplist.Add(0)
            Tmplist.Add(0)
        End If
        Return Tmplist
    End Function
    ''' <summary>
    ''' Works like GetTCinvestmentAndAdays for all workers, but worktime is the month's sum of
    ''' ScqZbsj divided by the worker's largest single-day ScqZbsj, rounded to two places. Example:
    ''' 20 days of 8 and 2 days of 4 give 168 / 8 = 21.
    ''' </summary>
    Public Shared Function GetTCinvestmentAndAdays針對放工(ByVal TmpDate As String) As DataTable
        Dim Tmpstr As String
        Dim SqlDataSource1 As SqlDataSource
        Dim Tmpview As DataView
        Tmpstr = "SELECT b.code as code,round(h.cost,2) as cost2,worktime = round(sum(a.ScqZbsj)/(select Max(ScqZbsj) from Kq_ResultD where EmpID =a.EmpID and DATEPART(yyyy,fdate) =" & CInt(TmpDate.Substring(0, 4)) & " and DATEPART(MM,fdate)=" & CInt(TmpDate.Substring(4, 2)) & "),2) FROM  Kq_ResultD as a" & _
           " inner join ZlEmployee as b ON a.EmpID = b.ID left join " & _
           "(select a.code as code, cost = IsNull(sum(b.Amount * b.price), 0) from ZlEmployee as a inner join GzJ_JjMx as b on a.id=b.empid inner join ZlJjCp as c on " & _
           "b.CpCode=c.code inner join ZlJjGx as d on b.CpCode=d.JjCp and b.GxCode=d.code where DATEPART(yyyy,B.fdate) =" & CInt(TmpDate.Substring(0, 4)) & " and DATEPART(MM,b.fdate)=" & CInt(TmpDate.Substring(4, 2)) & " group by a.code) as h " & _
           " on h.code = b.code WHERE (a.ScqZbsj is not null and a.ScqZbsj >0) and DATEPART(yyyy,a.fdate) =" & CInt(TmpDate.Substring(0, 4)) & "  and DATEPART(MM,a.fdate)=" & CInt(TmpDate.Substring(4, 2))
        SqlDataSource1 = New SqlDataSource(connstr, Tmpstr & " group by b.code,h.cost,a.EmpID")
        Tmpview = SqlDataSource1.Select(New DataSourceSelectArguments)
        Return Tmpview.ToTable("test", True, "CODE", "cost2", "worktime")
    End Function

    ''' <summary>
    ''' Returns code, cost2 and worktime per worker for the month. cost2 is the summed Amount ×
    ''' price from GzJ_JjMx joined to ZlJjCp and ZlJjGx, rounded to two places. worktime sums the
    ''' daily ratio ScqZbsj / YcqZbsj over days with ScqZbsj &gt; 0. Workers with attendance but no
    ''' piece records get a null cost2, which CAdays計薪 reads as 0. Grouping also by EmpID means a
    ''' code linked to two employee IDs yields two rows, and CAdays計薪 uses the first.
    ''' </summary>
    Public Shared Function GetTCinvestmentAndAdays(ByVal TmpDate As String) As DataTable
        Dim Tmpstr As String
        Dim SqlDataSource1 As SqlDataSource
        Dim Tmpview As DataView
        Dim Tmp假期值班日期 As String = GetTmp假期值班日期(TmpDate)
        Tmpstr = "SELECT b.code as code,round(h.cost,2) as cost2,worktime = round(sum(ScqZbsj/YcqZbsj),2) FROM  Kq_ResultD as a" & _
           " inner join ZlEmployee as b ON a.EmpID = b.ID left join " & _
           "(select a.code as code, cost = IsNull(sum(b.Amount * b.price), 0) from ZlEmployee as a inner join GzJ_JjMx as b on a.id=b.empid inner join ZlJjCp as c on " & _
           "b.CpCode=c.code inner join ZlJjGx as d on b.CpCode=d.JjCp and b.GxCode=d.code where DATEPART(yyyy,B.fdate) =" & CInt(TmpDate.Substring(0, 4)) & " and DATEPART(MM,b.fdate)=" & CInt(TmpDate.Substring(4, 2)) & " group by a.code) as h " & _
           " on h.code = b.code WHERE (a.ScqZbsj is not null and a.ScqZbsj >0) and DATEPART(yyyy,a.fdate) =" & CInt(TmpDate.Substring(0, 4)) & "  and DATEPART(MM,a.fdate)=" & CInt(TmpDate.Substring(4, 2))

        SqlDataSource1 = New SqlDataSource(connstr, Tmpstr & "group by b.code,h.cost,a.EmpID")
        Tmpview = SqlDataSource1.Select(New DataSourceSelectArguments)
        Return Tmpview.ToTable("test", True, "CODE", "cost2", "worktime")
    End Function
    ''' <summary>
    ''' Returns a comma-separated list of quoted DATE values from NationalHolidaysWorking for the
    ''' month. The list always starts with an empty quoted literal, so it is non-empty even when no
    ''' rows match.
    ''' </summary>
    Public Shared Function GetTmp假期值班日期(ByVal Tmpdate As String) As String
        Dim Tmpstr As String = "''"
        Dim i As Integer
        Dim SqlDataSource1 As SqlDataSource
        Dim TmpTable As DataTable
        SqlDataSource1 = NewSqlDataSource計薪(CWorkers.connstrASO, "select * from  NationalHolidaysWorking " & _
                                           " where datepart(year,date)=@p0 and datepart(month,date)=@p1", Tmpdate.Substring(0, 4), Tmpdate.Substring(4, 2))
        TmpTable = CType(SqlDataSource1.Select(New DataSourceSelectArguments), DataView).ToTable
        If TmpTable.Rows.Count > 0 Then
            For i = 0 To TmpTable.Rows.Count - 1
                Tmpstr += ",'" & TmpTable.Rows(i)("DATE").ToString & "'"
            Next
        End If
        Return Tmpstr
    End Function
    ''' <summary>
    ''' Returns one row per code, ddno, cpcode and gxcode, with Amoney as the summed amount × price
    ''' for the month. Because the WHERE clause tests g.fdate, employees without piece records that
    ''' month drop out despite the LEFT JOIN.
    ''' </summary>
    Public Shared Function GetALL工序件資(ByVal TmpDate As String) As DataTable
        Dim Tmpstr As String
        Dim SqlDataSource1 As SqlDataSource
        Dim Tmpview As DataView
        Tmpstr = "select z.code,z.name,z.dept,deptname=d.name,g.ddno,g.cpcode,g.gxcode,Amoney=" & _
        " sum(g.amount*g.price) from ZlEmployee as z left join GzJ_JjMx as g on z.id = g.empid " & _
        "left join ZlDept as d on d.code = z.dept where year(g.fdate) =" & CInt(TmpDate.Substring(0, 4)) & " and month(g.fdate)=" & CInt(TmpDate.Substring(4, 2))

        SqlDataSource1 = New SqlDataSource(connstr, Tmpstr & "  group by z.code,z.name,z.dept,d.name,g.ddno,g.cpcode,g.gxcode")
        Tmpview = SqlDataSource1.Select(New DataSourceSelectArguments)
        Return Tmpview.ToTable("test", True, "CODE", "NAME", "dept", "deptname", "ddno", "cpcode", "gxcode", "Amoney")
    End Function
    ''' <summary>
    ''' Columns are returned in the order PI, V_NO, Percent because CSmallOrderMoney抓取金額並統計計薪 reads
    ''' them by position.
    ''' </summary>
    Public Shared Function GetALL小單補貼規格(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As SqlDataSource = NewSqlDataSource計薪(connstrASO, "SELECT PI,V_NO,[Percent] FROM SmallOrderSpec where date =@p0", TmpDate)

        Dim Tmpview As DataView = SqlDataSource1.Select(New DataSourceSelectArguments)
        Return Tmpview.ToTable("test", True, "PI", "V_NO", "Percent")
    End Function
    ''' <summary>
    ''' Returns one SupportRate per code, PI, V_NO and Process for the month;
    ''' CTCinvestmentSupport抓取金額並統計計薪 matches these ignoring case.
    ''' </summary>
    Public Shared Function Get工序高做低補貼(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As SqlDataSource = NewSqlDataSource計薪(connstrASO, "SELECT code,PI,V_NO,Process,SupportRate FROM TCinvestmentSupport where date =@p0", TmpDate)

        Dim Tmpview As DataView = SqlDataSource1.Select(New DataSourceSelectArguments)
        Return Tmpview.ToTable("test", True, "code", "PI", "V_NO", "Process", "SupportRate")
    End Function
    ''' <summary>
    ''' Returns active employees (state &lt; 9) with jxfs = 01, together with their department name.
    ''' </summary>
    Public Shared Function Get件資所有人員() As DataTable
        Dim Tmpstr As String
        Dim SqlDataSource1 As SqlDataSource
        Dim Tmpview As DataView
        Tmpstr = "select z.CODE,z.NAME,z.dept,deptname=d.name from ZlEmployee as z left join ZlDept as d on d.code = z.dept where z.jxfs =01"

        SqlDataSource1 = New SqlDataSource(connstr, Tmpstr & " and z.state <9 ")
        Tmpview = SqlDataSource1.Select(New DataSourceSelectArguments)
        Return Tmpview.ToTable("test", True, "CODE", "NAME", "dept", "deptname")
    End Function
    ''' <summary>
    ''' Sums, per department, the Expectations money of every active employee whose ZhiWu equals an
    ''' Expectations code for the month, adding once per matching pair. The result ends with a blank
    ''' row, as in C抓取各組產值計薪.
    ''' </summary>
    Public Shared Function Get部門期望值(ByVal TmpDate As String) As DataTable
        Dim TmpSql1, TmpSql2 As String
        Dim SqlDataSource1, SqlDataSource2 As SqlDataSource
        Dim TmpView1, TmpView2 As DataView
        Dim I, J, K, TmpI As Integer
        Dim TmpTable As DataTable
        TmpSql1 = strSqlEmployee所有在職人員和部門
        SqlDataSource1 = New SqlDataSource(connstr, TmpSql1)
        TmpView1 = SqlDataSource1.Select(New DataSourceSelectArguments)
        TmpSql2 = "select CODE,money from Expectations where date = @p0"
        SqlDataSource2 = NewSqlDataSource計薪(connstrASO, TmpSql2, TmpDate)
        TmpView2 = SqlDataSource2.Select(New DataSourceSelectArguments)
        TmpTable = New DataTable
        TmpTable.Columns.Add(New DataColumn("Dept_code", Type.GetType("System.String")))
        TmpTable.Columns.Add(New DataColumn("money", Type.GetType("System.Decimal")))
        TmpTable.Rows.Add(TmpTable.NewRow)
        For I = 0 To TmpView1.Count - 1
            For J = 0 To TmpView2.Count - 1
                If TmpView1(I)("ZhiWu").ToString.Trim = TmpView2(J)("code").ToString.Trim Then
                    TmpI = Check部門COUNT(TmpTable, TmpView1(I)("dept").ToString.Trim)
                    If TmpI > 0 Then
                        K = Check部門有無(TmpTable, TmpView1(I)("dept").ToString.Trim)
                        ' From the second match on, CInt rounds both the running total and the
                        ' added value to integers before adding; the first value is stored as
                        ' read.
                        TmpTable.Rows(K)("money") = CInt(TmpTable.Rows(K)("money")) + CInt(TmpView2(J)("money"))
                    Else
                        TmpTable.Rows(TmpTable.Rows.Count - 1)("Dept_code") = TmpView1(I)("dept")
                        TmpTable.Rows(TmpTable.Rows.Count - 1)("money") = TmpView2(J)("money")
                        TmpTable.Rows.Add(TmpTable.NewRow)
                    End If
                End If
            Next
        Next
        Return TmpTable
    End Function
    ''' <summary>
    ''' Counts rows whose trimmed Dept_code equals Dept_code; callers pass a code they have already
    ''' trimmed.
    ''' </summary>
    Public Shared Function Check部門COUNT(ByVal TmpTable As DataTable, ByVal Dept_code As String) As Integer
        Dim I, J As Integer
        For I = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(I)("Dept_code").ToString.Trim.Trim = Dept_code Then
                J += 1
            End If
        Next
        Return J
    End Function
    ''' <summary>
    ''' Returns the index of the last matching row, or 0 when nothing matches, so it is only
    ''' meaningful after Check部門COUNT is positive.
    ''' </summary>
    Public Shared Function Check部門有無(ByVal TmpTable As DataTable, ByVal Dept_code As String) As Integer
        Dim I, J As Integer
        For I = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(I)("Dept_code").ToString.Trim.Trim = Dept_code Then
                J = I
            End If
        Next
        Return J
    End Function
    ''' <summary>
    ''' Returns the job-code expectations (CODE, name, money) for the month that CASvalue計薪
    ''' searches.
    ''' </summary>
    Public Shared Function Get工種期望值(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As SqlDataSource = NewSqlDataSource計薪(connstrASO, "SELECT CODE,name,money FROM Expectations where date =@p0", TmpDate)
        Dim Tmpview As DataView = SqlDataSource1.Select(New DataSourceSelectArguments)
        Return Tmpview.ToTable("test", True, "CODE", "name", "money")
    End Function
    ''' <summary>
    ''' Returns the per-worker SysAdJust values for the month, which are loaded for Version 3.
    ''' </summary>
    Public Shared Function Get系統應發調整(ByVal TmpDate As String) As DataTable
        Dim SqlDataSource1 As SqlDataSource = NewSqlDataSource計薪(connstrASO, "SELECT CODE,SysAdJust FROM SysAdjustment where date =@p0", TmpDate)
        Dim Tmpview As DataView = SqlDataSource1.Select(New DataSourceSelectArguments)
        Return Tmpview.ToTable("test", True, "CODE", "SysAdJust")
    End Function

    ''' <summary>
    ''' Appends five summary rows to TmpView itself, one per label in TmpAryDEPT. Each sums the
    ''' detail rows whose DeptCode PayrollDataAccess.C部門對應的課別計薪匯總 maps to that label. It also sets
    ''' seq on detail and summary rows so that sorting by seq places each summary after its details.
    ''' The table must have every column summed below, plus seq and Color.
    ''' </summary>
    Public Shared Function Trans部門計件總和(ByVal TmpView As DataTable, ByVal TmpDate As String) As DataTable
        Dim I, J, aseq As Integer
        Dim arr1() As String
        Dim TmpTable As DataTable = TmpView
        ' The row count is captured before rows are appended, so the inner loop scans only the
        ' original detail rows and never the new summaries.
        Dim TmpViewCount As Integer = TmpView.Rows.Count
        Dim TmpTable對應課別 As DataTable = PayrollDataAccess.Get各組對應課別(TmpDate)
        Dim TmpAryDEPT() As String = {"前置課", "針車一課", "針車二課", "針車課合計", "後整課"}
        arr1 = TmpAryDEPT
        aseq = 1
        For I = 0 To UBound(arr1)
            TmpTable.Rows.Add(TmpTable.NewRow)
            For J = 0 To TmpView.Columns.Count - 1
                ' Zeroes every column of the new summary row so that += starts from 0. A label
                ' with no matching rows keeps this all-zero row.
                TmpTable.Rows(TmpTable.Rows.Count - 1)(J) = 0
            Next
            For J = 0 To TmpViewCount - 1
                If TmpView.Rows(J)("DEPT").ToString.Trim = "" Or TmpView.Rows(J)("members").ToString.Trim = "" Then
                    ' Exit For leaves only the inner loop. Detail rows after the first one with a
                    ' blank DEPT or members are not summed for this label, and the next label
                    ' starts again from the top.
                    Exit For
                End If
                ' Trace of the seq numbering: with aseq at 1 and two matches, row a gets 1 and the
                ' summary 2 (aseq becomes 2), then row b gets 2 and the summary 3 (aseq becomes
                ' 3). The extra step after each label makes the next section start at 4. For
                ' 針車課合計, aseq is stepped back and then restored, so detail rows keep their seq and
                ' the summary takes the current aseq.
                If arr1(I) = PayrollDataAccess.C部門對應的課別計薪匯總(TmpView.Rows(J).Item("DeptCode").ToString.Trim, TmpTable對應課別, arr1(I)) Then
                    If arr1(I) <> "針車課合計" Then
                        TmpTable.Rows(J).Item("seq") = aseq
                    Else
                        aseq -= 1
                    End If
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("seq") = aseq + 1
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("DEPT") = arr1(I)
                    ' Arate and RateReached are summed like the money columns rather than
                    ' averaged.
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("members") += TmpView.Rows(J).Item("members")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Fulldays") += TmpView.Rows(J).Item("Fulldays")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Adays") += TmpView.Rows(J).Item("Adays")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Arate") += TmpView.Rows(J).Item("Arate")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Fbonus") += TmpView.Rows(J).Item("Fbonus")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("TCinvestment") += TmpView.Rows(J).Item("TCinvestment")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("TCinvestmentSupport") += TmpView.Rows(J).Item("TCinvestmentSupport")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("SSubsidies") += TmpView.Rows(J).Item("SSubsidies")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("PTIME") += TmpView.Rows(J).Item("PTIME")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("AOvalue") += TmpView.Rows(J).Item("AOvalue")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("RateReached") += TmpView.Rows(J).Item("RateReached")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("complement") += TmpView.Rows(J).Item("complement")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("HighestOvertime") += TmpView.Rows(J).Item("HighestOvertime")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Smoney") += TmpView.Rows(J).Item("Smoney")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Fcard") += TmpView.Rows(J).Item("Fcard")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Fcolthes") += TmpView.Rows(J).Item("Fcolthes")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Meals") += TmpView.Rows(J).Item("Meals")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("cabinet") += TmpView.Rows(J).Item("cabinet")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("CouplesRoom") += TmpView.Rows(J).Item("CouplesRoom")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Absenteeism") += TmpView.Rows(J).Item("Absenteeism")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Late") += TmpView.Rows(J).Item("Late")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("NAttendance") += TmpView.Rows(J).Item("NAttendance")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Fine") += TmpView.Rows(J).Item("Fine")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("SocialSecurity") += TmpView.Rows(J).Item("SocialSecurity")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Ginsurance") += TmpView.Rows(J).Item("Ginsurance")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Ucard") += TmpView.Rows(J).Item("Ucard")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Tax") += TmpView.Rows(J).Item("Tax")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Borrowing") += TmpView.Rows(J).Item("Borrowing")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Other") += TmpView.Rows(J).Item("Other")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("WTotal") += TmpView.Rows(J).Item("WTotal")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Tpay") += TmpView.Rows(J).Item("Tpay")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("LastPpay") += TmpView.Rows(J).Item("LastPpay")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("EDITsys") += TmpView.Rows(J).Item("EDITsys")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("EDITH") += TmpView.Rows(J).Item("EDITH")
                    ' DATE ends up as the DATE of the last matching detail row. Color is 1 on a
                    ' summary row that received at least one match and stays 0 otherwise.
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("DATE") = TmpView.Rows(J).Item("DATE")
                    TmpTable.Rows(TmpTable.Rows.Count - 1).Item("Color") = 1
                    aseq += 1
                End If
            Next
            aseq += 1
        Next

        Return TmpTable
    End Function
End Class
