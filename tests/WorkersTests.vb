' Piece-rate jobs W1..W5 (CWorkers) on tests/data/workers_*.sql: workers A001, A002 (new, job 66) in 6201,
' B001, B002 in 6306 (expectation-adjusted), C001 in 6303; D001 (6201) has attendance but no piece work.
' May 2019: 31 days, 4 Sundays, 1 holiday, so sdays = 26; base pay 1740 gives 80 a day.
Public Class WorkersTests
    Private Const M As String = "201905"

    ' W1 as the example joins it: the month's three versions into PieceRateWorkers.
    Private Shared Sub RunW1()
        Dim r As DataTable = PayrollDataAccess.GetBaseData計薪(M)
        Dim v1 As DataTable = CWorkers.TransTable計薪(r, M)
        CWorkers.InsertPieceRateWorkers計薪(M, v1)
        Dim v2 As DataTable = CWorkers.TransAOvalueTable計薪(v1, M, r)
        CWorkers.InsertPieceRateWorkers計薪(M, v2)
        CWorkers.InsertPieceRateWorkers計薪(M, CWorkers.TransTCinvestmentTable計薪(CWorkers.GetTmpTableV2(M), M))
    End Sub

    Private Shared Function Stored(ByVal version As Integer, ByVal code As String) As DataRow
        Dim t As DataTable = StandIn.Rows("select * from PieceRateWorkers where Date='" & M & "' and Version=" & version & " and CODE='" & code & "'")
        Assert.Equal(1, t.Rows.Count)
        Return t.Rows(0)
    End Function

    <Fact>
    Public Sub W1_stores_versions_1_to_3_of_each_piece_rate_worker()
        StandIn.Start("ASO=workers_aso.sql", "XyHr=workers_xyhr.sql")
        RunW1()
        ' M001 (jxfs 02) and D001 (no piece work) are not on the piece-rate roster.
        Assert.Equal(15, StandIn.Rows("select CODE from PieceRateWorkers where Date='201905'").Rows.Count)

        ' A001: piece 2600, +10% on PI01 gives support 200, 5% small-order on PI02 gives 30; attendance 26/26.
        Dim a As DataRow = Stored(1, "A001")
        Assert.Equal({26.0, 1.0, 50.0, 2600.0, 200.0, 30.0, 2830.0, 2600.0, 1.0885, 300.0, 3180.0, 580.0, 3050.0},
                     {a("Adays"), a("Arate"), a("Fbonus"), a("TCinvestment"), a("TCinvestmentSupport"), a("SSubsidies"), a("AOvalue"),
                      a("ARvalue"), a("RateReached"), a("HighestOvertime"), a("Smoney"), a("SEMoney"), a("LastPpay")}.Select(Function(v) CDbl(v)))
        Assert.Equal("計件", a("PayType"))
        ' A002: 24 of 26 days but FullWorkDay 201905-2 is 24, so the bonus; hired 41 days ago, so the complement.
        Dim b As DataRow = Stored(1, "A002")
        Assert.Equal({0.9231, 50.0, 0.8462, 200.06, 234.34, 2684.4}, {b("Arate"), b("Fbonus"), b("RateReached"), b("complement"), b("HighestOvertime"), b("Smoney")}.Select(Function(v) CDbl(v)))
        ' C001: a half Sunday shift (26.5 days) and 10 approved hours (PTIME 30); B002 changed job on 2019-03-01.
        Dim c As DataRow = Stored(1, "C001")
        Assert.Equal({26.5, 1.0192, 30.0, 2230.0, 301.99, 2581.99}, {c("Adays"), c("Arate"), c("PTIME"), c("AOvalue"), c("HighestOvertime"), c("Smoney")}.Select(Function(v) CDbl(v)))
        Assert.Equal(New Date(2019, 3, 1), CDate(Stored(1, "B002")("Hire_Date2")))

        ' Version 2: 6306's output 4050 shared 2:1 by expectation x attendance (3000x1, 3000x0.5).
        Assert.Equal({2700.0, 0.9, 270.0, 3020.0}, {"AOvalue", "RateReached", "HighestOvertime", "Smoney"}.Select(Function(f) CDbl(Stored(2, "B001")(f))))
        Assert.Equal({1350.0, 0.9, 135.0, 1485.0}, {"AOvalue", "RateReached", "HighestOvertime", "Smoney"}.Select(Function(f) CDbl(Stored(2, "B002")(f))))
        Assert.Equal(2830.0, CDbl(Stored(2, "A001")("AOvalue")))

        ' Version 3: A001's EditH 100 and B001's EditH -20; the others as in version 2.
        Assert.Equal({2665.86, 2895.86, 1.1138, 3280.0}, {"TCinvestment", "AOvalue", "RateReached", "Smoney"}.Select(Function(f) CDbl(Stored(3, "A001")(f))))
        Assert.Equal({2681.82, 0.8939, 268.17, 3000.0}, {"TCinvestment", "RateReached", "HighestOvertime", "Smoney"}.Select(Function(f) CDbl(Stored(3, "B001")(f))))
        Assert.Equal(2581.99, CDbl(Stored(3, "C001")("Smoney")))
    End Sub

    <Fact>
    Public Sub W2_stores_three_versions_of_a_fixed_amount_row()
        StandIn.Start("ASO=workers_aso.sql", "XyHr=workers_xyhr.sql")
        Dim t As DataTable = CWorkers.TransTable計薪獨立新增(MakeSalary.GetBaseData獨立新增("D001"), 1500, M)
        CWorkers.InsertPieceRateWorkers計薪獨立新增(M, t)
        Dim rows As DataTable = StandIn.Rows("select Version,DeptCode,DEPT,Adays,Arate,Fbonus,Smoney from PieceRateWorkers where CODE='D001' order by Version")
        Assert.Equal({1, 2, 3}, rows.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("Version"))))
        For Each r As DataRow In rows.Rows
            Assert.Equal("針一組", r("DEPT"))
            Assert.Equal("6201", r("DeptCode"))
            Assert.Equal({10.0, 0.38, 0.0, 1500.0}, {r("Adays"), r("Arate"), r("Fbonus"), r("Smoney")}.Select(Function(v) CDbl(v)))
        Next
    End Sub

    <Fact>
    Public Sub W3_sums_the_three_categories_over_three_months()
        StandIn.Start("ASO=workers_aso.sql", "XyHr=workers_xyhr.sql")
        RunW1()
        Dim t As DataTable = CWorkers.TransTmpTable計薪(CWorkers.GetTmpTable計薪(M), M)
        Assert.Equal(3, t.Rows.Count)
        Dim sewing As DataRow = t.Select("DeptSort like '針車計件合計%'")(0)
        Assert.Equal({2.0, 1.0, 1.0, 5030.0, 5883.92, 100.0, 5983.92, 3050.0, 2900.0},
                     {"members", "member9", "member8", "AOvalue", "smoney10", "EditH10", "Tpay10", "Tpay9", "Tpay8"}.Select(Function(f) CDbl(sewing(f))))
        Dim team As DataRow = t.Select("DeptSort like '團件合計%'")(0)
        Assert.Equal({2.0, 1.0, 0.0, 4050.0, 4485.0, 3100.0}, {"members", "member9", "member8", "AOvalue", "Tpay10", "Tpay9"}.Select(Function(f) CDbl(team(f))))
        Dim other As DataRow = t.Select("DeptSort like '非針車計件合計%'")(0)
        Assert.Equal({1.0, 0.0, 1.0, 30.0, 2500.0}, {"members", "member9", "member8", "Support", "Tpay8"}.Select(Function(f) CDbl(other(f))))
        For Each r As DataRow In t.Rows
            Assert.Equal({"201905", "201904", "201903"}, {r("Date10").ToString, r("Date9").ToString, r("Date8").ToString})
        Next
    End Sub

    <Fact>
    Public Sub W4_appends_the_section_totals_to_the_department_summary()
        StandIn.Start("ASO=workers_aso.sql", "XyHr=workers_xyhr.sql")
        RunW1()
        Dim t As DataTable = CWorkers.Trans部門計件總和(Workers.Summary(M), M)
        ' 6201, 6303, 6306, then 前置課, 針車一課, 針車二課 (no department: all 0), 針車課合計, 後整課.
        Assert.Equal({"針一組", "備料組", "打釘B組", "前置課", "針車一課", "0", "針車課合計", "後整課"}, t.Rows.Cast(Of DataRow)().Select(Function(r) r("DEPT").ToString))
        Assert.Equal({3, 1, 7, 2, 4, 0, 6, 8}, t.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("seq"))))
        Assert.Equal({2581.99, 5983.92, 0, 5983.92, 4485.0}, t.Rows.Cast(Of DataRow)().Skip(3).Select(Function(r) CDbl(r("Smoney"))))
        Assert.Equal({2581.99, 5863.92, 0, 5863.92, 4285.0}, t.Rows.Cast(Of DataRow)().Skip(3).Select(Function(r) CDbl(r("Tpay"))))
        Assert.Equal({0.0, 120.0, 0.0, 120.0, 200.0}, t.Rows.Cast(Of DataRow)().Skip(3).Select(Function(r) CDbl(r("WTotal"))))
        Assert.Equal(-20.0, CDbl(t.Rows(7)("EDITH")))
    End Sub

    <Fact>
    Public Sub W5_lookups_return_the_stored_values()
        StandIn.Start("ASO=workers_aso.sql", "XyHr=workers_xyhr.sql")
        Assert.Equal(2600, CWorkers.GetASvalue("66", M))
        Assert.Equal(30.0, CWorkers.GetSSubsidies("A001", M))
        Assert.Equal(0.0, CWorkers.GetSSubsidies("C001", M))
        ' Clocked hours over the shift: C001's half Sunday shift (4 h clocked, 4 h shift) counts a whole day.
        Assert.Equal({2200.0, 27.0}, CWorkers.GetTCinvestmentAndAdays2("C001", M, "").ToArray().Select(Function(v) CDbl(v)))
        Dim off As DataTable = CWorkers.GetTCinvestmentAndAdays針對放工(M)
        Assert.Equal(26.5, CDbl(off.Select("CODE='C001'")(0)("worktime")))
        ' The piece-rate (jxfs 01) employees only: M001 is paid monthly.
        Assert.Equal({"A001", "A002", "B001", "B002", "C001", "D001"}, CWorkers.Get件資所有人員().Rows.Cast(Of DataRow)().Select(Function(r) r("CODE").ToString).OrderBy(Function(c) c))
        Assert.Equal(3.0, CWorkers.CAbsenteeismAndLate計薪("A001", M, "Absenteeism"))
        Assert.Equal(2.0, CWorkers.CAbsenteeismAndLate計薪("A001", M, "Late"))
    End Sub

    <Fact>
    Public Sub Expectation_adjusted_departments_share_their_output_by_expectation_times_attendance()
        Dim v As New DataTable(), basic As New DataTable()
        v.Columns.Add("AOvalue", GetType(Double)) : v.Columns.Add("ASvalue", GetType(Double)) : v.Columns.Add("Arate", GetType(Double))
        basic.Columns.Add("deptcode") : basic.Columns.Add("dept")
        For Each p In {({600.0, 2000.0, 1.0}, "6307"), ({900.0, 2000.0, 0.5}, "6307"), ({900.0, 2000.0, 1.0}, "6201")}
            v.Rows.Add(p.Item1(0), p.Item1(1), p.Item1(2))
            basic.Rows.Add(p.Item2, "")
        Next
        Dim output As DataTable = CWorkers.C抓取各組產值計薪(v, basic)
        Dim expected As DataTable = CWorkers.C抓取出勤率和期望值計薪(v, basic)
        ' 6307's 1500 goes 2000x1 : 2000x0.5; 6201 is not adjusted and keeps its own.
        Assert.Equal(1000.0, CWorkers.CAOvalue計薪("6307", 2000, 1, expected, output, 600), 6)
        Assert.Equal(500.0, CWorkers.CAOvalue計薪("6307", 2000, 0.5, expected, output, 900), 6)
        Assert.Equal(900.0, CWorkers.CAOvalue計薪("6201", 2000, 1, expected, output, 900), 6)
        ' A department's output and expectation x attendance sum in full: 600.4 + 900.4, 2000 x 0.9231 + 2000 x 0.5.
        v.Rows(0)("AOvalue") = 600.4 : v.Rows(1)("AOvalue") = 900.4 : v.Rows(0)("Arate") = 0.9231
        Assert.Equal(1500.8, CDbl(CWorkers.C抓取各組產值計薪(v, basic).Select("Dept_code='6307'")(0)("money")), 6)
        Assert.Equal(2846.2, CDbl(CWorkers.C抓取出勤率和期望值計薪(v, basic).Select("Dept_code='6307'")(0)("money")), 6)
    End Sub

    <Fact>
    Public Sub Version_3_turns_a_manual_adjustment_into_piece_wage_and_adds_it_to_the_pay()
        Dim edits As New DataTable(), sys As New DataTable()
        edits.Columns.Add("code") : edits.Columns.Add("EditH", GetType(Double))
        edits.Rows.Add("X1", 200)
        sys.Columns.Add("CODE") : sys.Columns.Add("SysAdJust", GetType(Double))
        ' (3000 + 200 - 50 - 0) x 2600 / (2600 + (300 + 50 x 2) x 1) = 2730, less PTIME 30, small orders 20, support 100.
        Assert.Equal(2580.0, CWorkers.C計算應發調整金額計薪("X1", 50, 0, 2, 30, 20, 100, 2000, 3000, 2600, 400, 1, edits, sys))
        Assert.Equal(3200.0, CWorkers.C特別處理差額計算補上計薪("X1", 3180, 3000, edits, sys))
        ' Without an adjustment the piece wage and the pay of version 2 stay.
        Assert.Equal(2000.0, CWorkers.C計算應發調整金額計薪("X2", 50, 0, 2, 30, 20, 100, 2000, 3000, 2600, 400, 1, edits, sys))
        Assert.Equal(3000.0, CWorkers.C特別處理差額計算補上計薪("X2", 3180, 3000, edits, sys))
    End Sub
End Class
