' Jobs M1 to M4 (CMonthly) on tests/data/monthly_*.sql: May 2019 has 31 days, 4 Sundays and a holiday
' on Wednesday 1 May, so 26 working days; base pay (CardCheck) is 1720. April 2019 is a stored month.
Public Class MonthlyTests
    Private Shared Sub StartMonthly()
        StandIn.Start("ASO=monthly_aso.sql", "XyHr=monthly_xyhr.sql")
    End Sub

    <Fact>
    Public Sub M1_stores_one_row_per_monthly_employee_with_base_pay()
        StartMonthly()
        Dim b As DataTable = CMonthly.GetBaseDataMonth("201905")
        Dim t As DataTable = CMonthly.GetOperateDate月薪(Nothing, b, "201905")
        CMonthly.InsertMonthlySalaryOfCadres月薪("201905", CMonthly.TransTable月薪(t, "201905"))

        Dim stored As DataTable = StandIn.Rows("select * from MonthlySalaryOfCadres where DATE='201905' order by CODE")
        ' M007 has no BasePaid row, M009 is a cadre.
        Assert.Equal("M001 M002 M003 M004 M005 M006 M008", String.Join(" ", stored.Rows.Cast(Of DataRow)().Select(Function(r) r("CODE"))))
        ' Office clerk, no rate of his own: 27.5 days of 26, overtime 1.5 days at 1720/21.75 a day,
        ' force bonus 100 (capped), full-attendance bonus 50; last month's pay from April.
        Dim m006 As DataRow = Expect.Row(stored, "CODE", "M006")
        Assert.Equal("1100", m006("DeptCode"))
        Assert.Equal("111", m006("Job_TypeCode"))
        Assert.Equal(New Date(2019, 1, 7), CDate(m006("Hire_Date1")))
        Assert.Equal(26.0, CDbl(m006("Fulldays")))
        Assert.Equal(27.5, CDbl(m006("Adays")))
        Assert.Equal(26.0, CDbl(m006("sdays")))
        Assert.Equal(1.0577, CDbl(m006("Arate")), 6)
        Assert.Equal(1800.0, CDbl(m006("Bpaid")))
        Assert.Equal(1720.0, CDbl(m006("Bsalary")))
        Assert.Equal(50.0, CDbl(m006("Fbonus")))
        Assert.Equal(80.0, CDbl(m006("Dallowance")))
        Assert.Equal(0.0, CDbl(m006("InspectionRate")))
        Assert.Equal(1.5 * 1720 / 21.75, CDbl(m006("OvertimeM")), 6)
        Assert.Equal(100.0, CDbl(m006("ForceBonus")))
        Assert.Equal(1800 + 1.5 * 1720 / 21.75 + 50 + 100, CDbl(m006("Ppay")), 6)
        Assert.Equal(1950.0, CDbl(m006("LastPpay")))
        ' Quality control: rate 0.9 of BASE_Inspection, overtime 300 * 0.9, ManualModifyPrice +50.
        Dim m001 As DataRow = Expect.Row(stored, "CODE", "M001")
        Assert.Equal(270.0, CDbl(m001("OvertimeM")), 6)
        Assert.Equal(0.0, CDbl(m001("ForceBonus")))
        Assert.Equal(2500 + 270 + 100 + 50.0, CDbl(m001("Ppay")), 6)
        Assert.Equal(3970.0, CDbl(m001("LastPpay")))
        ' Sample section: a job change in February gives the second hire date.
        Assert.Equal(New Date(2019, 2, 11), CDate(Expect.Row(stored, "CODE", "M002")("Hire_Date2")))
    End Sub

    <Fact>
    Public Sub M2_stores_a_fixed_amount_row_for_one_person()
        StartMonthly()
        Dim t As DataTable = MakeSalary.GetBaseData獨立新增("M007")
        CMonthly.InsertMonthlySalaryOfCadres月薪獨立新增("201905", CMonthly.TransTable月薪獨立新增(t, 1800, "201905"))

        Dim stored As DataTable = StandIn.Rows("select * from MonthlySalaryOfCadres where DATE='201905'")
        Assert.Equal(1, stored.Rows.Count)
        Assert.Equal("M007", stored.Rows(0)("CODE"))
        Assert.Equal("管理部人事課", stored.Rows(0)("DEPT"))
        Assert.Equal("1100", stored.Rows(0)("DeptCode"))
        Assert.Equal("111", stored.Rows(0)("Job_TypeCode"))
        Assert.Equal(16.0, CDbl(stored.Rows(0)("Fulldays")))
        Assert.Equal(15.0, CDbl(stored.Rows(0)("Adays")))
        Assert.Equal(0.94, CDbl(stored.Rows(0)("Arate")), 6)
        Assert.Equal(0.0, CDbl(stored.Rows(0)("Bpaid")))
        Assert.Equal(1800.0, CDbl(stored.Rows(0)("Ppay")))
    End Sub

    <Fact>
    Public Sub M3_pushes_a_changed_base_pay_into_the_month_and_its_tax()
        StartMonthly()
        CMonthly.SetUpdateMonthlyWork(CMonthly.GetBpaidWorkTable定薪("201904"))

        Dim pay As DataTable = StandIn.Rows("select CODE,Bpaid,Dallowance,Ppay from MonthlySalaryOfCadres where DATE='201904'")
        ' M001: 3600 -> 3800; pay 3800 + 100 + 270; tax (4170 - 3500) * 3% = 20.1 replaces 14.1.
        Assert.Equal(3800.0, CDbl(Expect.Row(pay, "CODE", "M001")("Bpaid")))
        Assert.Equal(2080.0, CDbl(Expect.Row(pay, "CODE", "M001")("Dallowance")))
        Assert.Equal(4170.0, CDbl(Expect.Row(pay, "CODE", "M001")("Ppay")))
        Assert.Equal(2273.6, CDbl(Expect.Row(pay, "CODE", "M003")("Ppay")), 6)
        Dim charge As DataTable = StandIn.Rows("select CODE,Tax,WTotal from PayCharge where Date='201904'")
        Assert.Equal(20.1, CDbl(Expect.Row(charge, "CODE", "M001")("Tax")), 6)
        Assert.Equal(320.1, CDbl(Expect.Row(charge, "CODE", "M001")("WTotal")), 6)
        Assert.Equal(300.0, CDbl(Expect.Row(charge, "CODE", "M003")("WTotal")))
    End Sub

    <Fact>
    Public Sub M4_appends_division_subtotals_to_the_department_summary()
        StartMonthly()
        Dim summary As DataTable = CMonthly.Trans部門月薪總和(Monthly.Summary("201904"), "201904")

        ' 4 departments, then one row for each of the 6 divisions.
        Assert.Equal(10, summary.Rows.Count)
        Assert.Equal("1 2 6 8", String.Join(" ", summary.Rows.Cast(Of DataRow)().Take(4).Select(Function(r) r("seq"))))
        Dim admin As DataRow = Expect.Row(summary, "DEPT", "管理部合計")
        Assert.Equal(3, CInt(admin("seq")))
        Assert.Equal(3, CInt(admin("members")))
        Assert.Equal(5520.0, CDbl(admin("Bpaid")))
        Assert.Equal(6023.6, CDbl(admin("Ppay")), 6)
        Assert.Equal(600.0, CDbl(admin("WTotal")))
        Assert.Equal(1, CInt(admin("Color")))
        Dim quality As DataRow = Expect.Row(summary, "DEPT", "品管部合計")
        Assert.Equal(9, CInt(quality("seq")))
        Assert.Equal(3970.0, CDbl(quality("Ppay")))
        Assert.Equal(14.1, CDbl(quality("Tax")), 6)
    End Sub

    <Fact>
    Public Sub Full_attendance_bonus_needs_full_rate_or_days_off_or_the_special_full_days()
        Dim dayoff As New DataTable()
        dayoff.Columns.Add("code") : dayoff.Columns.Add("Dayoff", GetType(Double)) : dayoff.Columns.Add("date")
        dayoff.Rows.Add("A1", 24, "201905")
        Dim basePaid As New DataTable()
        basePaid.Columns.Add("code") : basePaid.Columns.Add("Fbonus", GetType(Double)) : basePaid.Columns.Add("date")
        basePaid.Rows.Add("A1", 100, "201905")
        basePaid.Rows.Add("A2", 60, "201905")

        Assert.Equal(60.0, CMonthly.CFbonus(1, "A2", 26, "201905", dayoff, basePaid, 0))
        Assert.Equal(0.0, CMonthly.CFbonus(0.99, "A2", 25, "201905", dayoff, basePaid, 0))
        ' Days off of the month at least the days worked.
        Assert.Equal(100.0, CMonthly.CFbonus(0.9231, "A1", 24, "201905", dayoff, basePaid, 0))
        Assert.Equal(0.0, CMonthly.CFbonus(0.9615, "A1", 25, "201905", dayoff, basePaid, 0))
        ' Special full days (FullWorkDay 'yyyyMM-2') reached.
        Assert.Equal(60.0, CMonthly.CFbonus(0.9615, "A2", 25, "201905", dayoff, basePaid, 25))
        Assert.Equal(0.0, CMonthly.CFbonus(0.9615, "A2", 25, "201905", dayoff, basePaid, 26))
    End Sub

    <Fact>
    Public Sub Inspection_rate_comes_from_the_department_own_table()
        Dim scores As New DataTable()
        scores.Columns.Add("Code") : scores.Columns.Add("Score", GetType(Double))
        scores.Rows.Add("A1", 95)
        Dim machine As New DataTable()
        machine.Columns.Add("Code") : machine.Columns.Add("Score", GetType(Double))
        machine.Rows.Add("A1", 0.85)
        Dim sample As New DataTable()
        sample.Columns.Add("CODE") : sample.Columns.Add("ReachedRate", GetType(Double))
        sample.Rows.Add("A1", 0.8)
        Dim none As New DataTable()
        none.Columns.Add("Code") : none.Columns.Add("Score", GetType(Double)) : none.Columns.Add("RateReached", GetType(Double)) : none.Columns.Add("DeptCode")
        Dim rate As Func(Of String, Double) = Function(dept As String) CMonthly.CInspectionRate月薪(0, "A1", dept, "111", 0.9, sample, scores, scores, scores, none, none, none, 0.7, machine)

        Assert.Equal(0.9, rate("7001"), 6)   ' quality control: BASE_Inspection
        Assert.Equal(0.8, rate("5300"), 6)   ' sample: SampleDeptReachedRate as stored
        Assert.Equal(0.95, rate("2600"), 6)  ' security: score in percent
        Assert.Equal(0.95, rate("2301"), 6)  ' kitchen: score in percent
        Assert.Equal(0.95, rate("2700"), 6)  ' green course: score in percent
        Assert.Equal(0.7, rate("6005"), 6)   ' cutting quality: BASE_CropQuality
        Assert.Equal(0.85, rate("6004"), 6)  ' machine repair: score as stored
        Assert.Equal(0.0, rate("1100"))
        ' a manual worker whose department has no piece-rate workers gets no rate, not 0 / 0
        Dim clerk As New DataTable()
        clerk.Columns.Add("DeptCode") : clerk.Rows.Add("1100")
        Assert.Equal(0.0, CMonthly.CInspectionRate月薪(0, "A1", "1100", "06", 0.9, sample, scores, scores, scores, none, clerk, none, 0.7, machine))
    End Sub

    <Fact>
    Public Sub Overtime_follows_the_rate_the_attendance_and_the_caps()
        StartMonthly()
        Dim hourly As Double = 1720 / 21.75 / 8
        ' Sample section: cap 400 from CadresValuebonusSpec, 1 extra day: (400 + 50) * 0.8.
        Assert.Equal(360.0, CMonthly.COvertimeM月薪("M002", "5300", "531", 27, 26, 1.0385, 0.8, hourly, "201905"), 6)
        ' Rate and attendance above 1 count as 1: 300 + 50 * 2.
        Assert.Equal(400.0, CMonthly.COvertimeM月薪("M006", "1100", "111", 28, 26, 1.0769, 1.3, hourly, "201905"), 6)
        ' Attendance below 1 scales it down.
        Assert.Equal(300 * 0.95 * 0.9231, CMonthly.COvertimeM月薪("M003", "2600", "261", 24, 26, 0.9231, 0.95, hourly, "201905"), 6)
        ' Holiday overtime (BASE_NationaH, 1 day): (300 - 50) * 0.88 * (25 - 1) / 25.
        Assert.Equal(211.2, CMonthly.COvertimeM月薪("M004", "2301", "231", 25, 26, 0.9615, 0.88, hourly, "201905"), 6)
        ' No rate: the extra days at the hourly base pay.
        Assert.Equal(1.5 * 8 * hourly, CMonthly.COvertimeM月薪("M006", "1100", "111", 27.5, 26, 1.0577, 0, hourly, "201905"), 6)
    End Sub
End Class
