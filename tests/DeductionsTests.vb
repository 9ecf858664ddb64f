''' <summary>
''' Tests the payroll deduction jobs D1 to D5, the A1 adjustment job, and the tax and lateness
''' helpers against the databases that StandIn loads from SQL scripts. Each database test calls
''' Start first and then runs in the same order: read an input table with StandIn.Rows, pass it
''' through a MakeSalary or AdjustmentService transform, store the result with the matching Insert
''' or Update call, and read the stored rows back by SQL. Expect.Row picks a row through
''' DataTable.Select and Single, so exactly one row must match. Expect.Fields compares numbers
''' within 0.00001. The last two tests build their tables in memory and never call Start.
''' </summary>
Public Class DeductionsTests
    Private Shared Sub Start()
        ' Loads the ASO and XyHr databases from the two scripts; every expected figure below
        ' depends on the rows those scripts hold.
        StandIn.Start("ASO=deductions_aso.sql", "XyHr=deductions_xyhr.sql")
    End Sub

    ''' <summary>
    ''' The 20 PayCharge columns, in the order in which the D1 test passes its 20 values to
    ''' Expect.Fields; adding or moving a name shifts every value after it.
    ''' </summary>
    Private Const Deductions As String = "Fulldays,Adays,sdays,Arate,Fcard,Fcolthes,Meals,cabinet,CouplesRoom,Absenteeism,Late,NAttendance,Fine,SocialSecurity,Ginsurance,Ucard,Tax,Borrowing,Other,WTotal"

    <Fact>
    Public Sub D1_stores_the_piece_rate_deductions_of_the_month()
        Start()
        ' Only version 3 of the piece-rate rows for 201905 is read, and flag 1 passed to
        ' TransTableV3扣款 marks the input as piece-rate.
        Dim payTable As DataTable = StandIn.Rows("select * from PieceRateWorkers where date='201905' and version=3")
        MakeSalary.InsertPayChargeForAll扣款(MakeSalary.TransTableV3扣款(payTable, "201905", 1, "自動"), "201905")

        Dim stored As DataTable = StandIn.Rows("select * from PayCharge where date='201905'")
        ' The WTotal values can be checked by hand. For A001, 35 + 45 + 60 + 30 + 20 + 250 + 2 +
        ' 21 = 463. For A002 the charges add up to 417, and the 152 carried in from SpecialCharge
        ' makes 569.
        Assert.Equal(3, stored.Rows.Count)
        ' May 2019: 31 days less 4 Sundays and 1 May; 3 late marks = 0.6 x 50; tax (4200 - 3500) x 3%.
        Expect.Fields(Expect.Row(stored, "CODE", "A001"), Deductions, 26, 26, 26, 1, 35, 45, 60, 0, 0, 0, 30, 0, 20, 250, 2, 0, 21, 0, 0, 463)
        ' 20 of 26 days: meals 2 a day; 4 h absent at 3400 / 20 / 8.5 x 3; WTotal adds the 152 carried in SpecialCharge.
        Expect.Fields(Expect.Row(stored, "CODE", "A002"), Deductions, 26, 20, 26, 0.77, 0, 0, 40, 100, 0, 240, 5, 0, 0, 0, 2, 30, 0, 0, 0, 569)
        Assert.Equal("成型組", Expect.Row(stored, "CODE", "A002")("DEPT"))
        Assert.Equal("成型組", Expect.Row(stored, "CODE", "A003")("DEPT"))   ' moved there on 10 May
        ' Hire_Date2 comes back as a Date, so it is compared with a Date and not with text.
        Assert.Equal(New Date(2019, 4, 10), Expect.Row(stored, "CODE", "A002")("Hire_Date2"))
    End Sub

    <Fact>
    Public Sub D1_meals_are_30_days_when_the_days_less_leave_reach_the_second_full_days_outside_a_spring_festival_month()
        Start()
        ' FullWorkDay rows whose Date ends in '-2' hold the second full-day count; A002's 20 days
        ' reach the 18 entered here, so meals are charged for 30 days at 2 each, giving 60.
        StandIn.Execute("ASOConnectionString2", "INSERT INTO FullWorkDay (NAME, code, FullDay, Date) VALUES ('李二', 'A002', 18, '201905-2')")
        Dim payTable As DataTable = StandIn.Rows("select * from PieceRateWorkers where date='201905' and version=3")
        ' A002: 20 days worked of 26, 18 needed in the second count.
        Expect.Fields(Expect.Row(MakeSalary.TransTableV3扣款(payTable, "201905", 1, "自動"), "CODE", "A002"), "Meals", 60)
        ' A 春節 holiday dated in May turns May into a spring-festival month, so meals drop back to
        ' 20 days × 2 = 40.
        StandIn.Execute("ASOConnectionString2", "INSERT INTO NationalHolidays (date, ONTE) VALUES ('2019-05-06', '春節')")
        Expect.Fields(Expect.Row(MakeSalary.TransTableV3扣款(payTable, "201905", 1, "自動"), "CODE", "A002"), "Meals", 40)
    End Sub

    <Fact>
    Public Sub D1_inserts_once_then_updates_the_same_rows()
        Start()
        ' The name contains an apostrophe and is passed as parameter @p0; the assertion below
        ' checks that it reaches PayCharge unchanged.
        StandIn.Execute("ASOConnectionString2", "UPDATE MonthlySalaryOfCadres SET NAME = @p0 WHERE CODE = 'B001'", "張'三")
        Dim payTable As DataTable = StandIn.Rows("select * from MonthlySalaryOfCadres where date='201905'")
        ' Flag 2 marks the input as monthly cadre pay from MonthlySalaryOfCadres.
        MakeSalary.InsertPayChargeForAll扣款(MakeSalary.TransTableV3扣款(payTable, "201905", 2, "自動"), "201905")
        Dim first As DataTable = StandIn.Rows("select * from PayCharge where date='201905'")
        Assert.Equal("張'三", Expect.Row(first, "CODE", "B001")("NAME"))
        ' 24 of 26 days: 8% of the 3000 base pay; 2 late marks = 0.3 x Fbonus 200; tax (3900 - 240 - 3500) x 3%.
        Expect.Fields(Expect.Row(first, "CODE", "B001"), "Arate,Meals,CouplesRoom,Late,NAttendance,SocialSecurity,Tax,WTotal", 0.92, 48, 200, 60, 240, 300, 4.8, 854.8)
        Expect.Fields(Expect.Row(first, "CODE", "B002"), "Arate,NAttendance,Tax,WTotal", 0, 2500, 0, 2782)

        ' Adding a clothes charge and running D1 again checks the update path: the row count and
        ' SEQ stay the same, and only the changed figures move.
        StandIn.Execute("ASOConnectionString2", "INSERT INTO FactoryClothes (code, MONEY, date) VALUES ('B001', 50, '201905')")
        MakeSalary.InsertPayChargeForAll扣款(MakeSalary.TransTableV3扣款(payTable, "201905", 2, "自動"), "201905")
        Dim second As DataTable = StandIn.Rows("select * from PayCharge where date='201905'")
        Assert.Equal(2, second.Rows.Count)
        Assert.Equal(Expect.Row(first, "CODE", "B001")("SEQ"), Expect.Row(second, "CODE", "B001")("SEQ"))
        ' WTotal rises by exactly the new 50 (854.8 → 904.8), and Tax stays at 4.8, so the clothes
        ' charge has no effect on tax.
        Expect.Fields(Expect.Row(second, "CODE", "B001"), "Fcolthes,Tax,WTotal", 50, 4.8, 904.8)
        Expect.Fields(Expect.Row(second, "CODE", "B002"), "WTotal", 2782)
        ' The April row loaded by the script must survive the May run.
        Assert.Equal(1, StandIn.Rows("select * from PayCharge where date='201904'").Rows.Count)
    End Sub

    <Fact>
    Public Sub D1_flag_4_taxes_the_cadres_pay_with_and_without_a_manual_edit()
        Start()
        Dim payTable As DataTable = StandIn.Rows("select * from CadresValuebonus where date='201905'")
        ' Flag 4 reads cadre pay from CadresValuebonus; C001 has a manual edit and C003 has none.
        MakeSalary.InsertPayChargeForAll扣款(MakeSalary.TransTableV3扣款(payTable, "201905", 4, "自動"), "201905")

        Dim stored As DataTable = StandIn.Rows("select * from PayCharge where date='201905'")
        ' C001: 6000 - 1500 edited, (4500 - 3500) x 3%; C003 has no edit: (4100 - 3500) x 3%.
        Expect.Fields(Expect.Row(stored, "CODE", "C001"), "Tax", 30)
        Expect.Fields(Expect.Row(stored, "CODE", "C003"), "Tax", 18)
    End Sub

    <Fact>
    Public Sub D2_carries_social_security_of_people_without_pay_into_next_month()
        Start()
        StandIn.Execute("ASOConnectionString2", "UPDATE SocialSecurity SET name = @p0 WHERE code = 'S001'", "林'五")
        ' A008 is paid in the final version 3 only: D1 charges him there.
        StandIn.Execute("ASOConnectionString2", "INSERT INTO PieceRateWorkers (Version, CODE, Smoney, Date) VALUES (3, 'A008', 3000, '201905')")
        StandIn.Execute("ASOConnectionString2", "INSERT INTO SocialSecurity (name, code, Charge, date) VALUES ('孫八', 'A008', 260, '201905')")
        ' GetSpecialCharge名單 chooses the people to carry for 201905, and InsertSpecialCharge特殊扣款
        ' writes their charges under the next month, 201906.
        MakeSalary.InsertSpecialCharge特殊扣款(MakeSalary.GetSpecialCharge名單("201905"), "201905")

        Dim carried As DataTable = StandIn.Rows("select * from SpecialCharge where Date='201906'")
        Assert.Equal(2, carried.Rows.Count)
        Expect.Fields(Expect.Row(carried, "CODE", "S001"), "SocialSecurity,Ginsurance,WTotal", 300, 2, 302)
        Assert.Equal("林'五", Expect.Row(carried, "CODE", "S001")("name"))
        Expect.Fields(Expect.Row(carried, "CODE", "B002"), "SocialSecurity,Ginsurance,WTotal", 280, 2, 282)
        ' The May SpecialCharge row that the script loaded is left as it was.
        Assert.Equal(1, StandIn.Rows("select * from SpecialCharge where Date='201905'").Rows.Count)
    End Sub

    <Fact>
    Public Sub D3_recomputes_a_cadre_tax_and_total_after_a_manual_edit()
        Start()
        ' The stored Tax of 50 is part of WTotal: 60 + 150 + 350 + 2 + 500 + 50 = 1112.
        StandIn.Execute("ASOConnectionString2", "INSERT INTO PayCharge (CODE, Fcard, Fcolthes, Meals, cabinet, CouplesRoom, Absenteeism, Late, NAttendance, Fine, SocialSecurity, Ginsurance, Ucard, Tax, Borrowing, Other, WTotal, Date) " &
                "VALUES ('C001', 0, 0, 60, 0, 0, 0, 150, 0, 0, 350, 2, 0, 50, 500, 0, 1112, '201905')")
        ' The tax is recomputed from the edited cadre pay. WTotal is then rebuilt with the new tax
        ' in place of the old one: 1112 − 50 + 30 = 1092.
        MakeSalary.UpdateTaxForCardes稅金(MakeSalary.GetCadresMoney調整後("201905"), "201905")

        ' 6000 - 1500 edited: tax (4500 - 3500) x 3%.
        Expect.Fields(StandIn.Rows("select * from PayCharge where date='201905'").Rows(0), "Tax,WTotal", 30, 1092)
    End Sub

    <Fact>
    Public Sub D4_deletes_one_month_only()
        Start()
        StandIn.Execute("ASOConnectionString2", "INSERT INTO PayCharge (CODE, WTotal, Date) VALUES ('A001', 463, '201905')")
        MakeSalary.Delete質料("PayCharge", "201905")

        Dim left As DataTable = StandIn.Rows("select Date from PayCharge")
        ' Only the April row loaded by the script remains, so Delete質料 removes the inserted 201905
        ' row and no other month.
        Assert.Equal({"201904"}, left.Rows.Cast(Of DataRow)().Select(Function(r) r("Date").ToString()).ToArray())
    End Sub

    <Fact>
    Public Sub D5_lookups_return_the_stored_values()
        Start()
        ' Find日期 returns the stored value as text, here A002's 152 of special charges.
        Assert.Equal("152", MakeSalary.Find日期("201905", MakeSalary.Get特殊扣款("201905"), "WTotal"))
        Assert.Equal("針車課", MakeSalary.C部門對應的課別("針車一組", PayrollDataAccess.Get各組對應課別("201905")))
        Dim worktime As DataTable = MakeSalary.GetAdaysWagePaper("201905")
        ' The result depends on the third argument. With the month's working days it gives 2, and
        ' with 1 it gives 1.
        Assert.Equal(2, MakeSalary.CNWORKTIME扣款("A001", worktime, MakeSalary.CWorkDays扣款("201905")))
        Assert.Equal(1, MakeSalary.CNWORKTIME扣款("A001", worktime, 1))
        Dim roster As DataTable = MakeSalary.GetBaseDataPayCharge("201905")
        ' The roster has one row for each of the 7 people in the scripts, and PayType tells
        ' piece-rate (計件) from monthly (月薪).
        Assert.Equal(7, roster.Rows.Count)
        Assert.Equal("計件", Expect.Row(roster, "CODE", "A002")("PayType"))
        Assert.Equal("月薪", Expect.Row(roster, "CODE", "C001")("PayType"))
    End Sub

    <Fact>
    Public Sub A1_fills_the_adjustments_and_stores_them_for_CWorkers()
        Start()
        StandIn.Execute("ASOConnectionString2", "INSERT INTO CadresValuebonus (DeptCode, DEPT, NAME, CODE, JOB_TYPE, Arate, Smoney, LastPpay, DATE) VALUES ('6201', '針車一組', '吳十', 'C005', '代理組長', 1, 5000, 4900, '201905')")
        StandIn.Execute("ASOConnectionString2", "INSERT INTO CadresValuebonusSpec (JOB_CODE, JOB_TYPE, JOB_TYPE_Ex, CalculateType, Date) VALUES ('62010', '代理組長', 5600, 1, '201905')")
        ' As the page: of the cadres, the 組長 of the sewing departments only (C003, 課長, is left out).
        Dim view As DataTable = StandIn.Rows("select DeptCode, DEPT, CODE, NAME, Job_type=JOB_TYPE, Arate, Smoney, lastPpay=LastPpay from PieceRateWorkers where date='201905' and version=2 " &
                                             "union all select DeptCode, DEPT, CODE, NAME, JOB_TYPE, Arate, Smoney, LastPpay from CadresValuebonus where DATE='201905' and JOB_TYPE like '%組長%' and DeptCode in " & PayrollDataAccess.TmpStr針車部門名稱)
        ' TransADD微調資訊系統微調 writes into these columns, so they must exist before the call.
        view.Columns.Add("State")
        For Each name As String In {"Adjust", "SysAdJust", "HandRate", "ASmoney", "FullDayAverage", "StandardAverage"}
            view.Columns.Add(name, GetType(Double))
        Next
        ' The rates 1.1 and 1.2 come back as HandRate 110 and 120. The test shows 110 for a
        ' piece-rate row and 120 for cadre rows.
        Dim t As DataTable = AdjustmentService.TransADD微調資訊系統微調(view, "201905", 1.1, 1.2)
        AdjustmentService.InsertAdjustmentPPay系統微調(t, "201905")

        ' 車工 of 針車一組 at full attendance: paid 3500, expected 4400 on average; (4400 - 3500) x 110%.
        Expect.Fields(Expect.Row(t, "CODE", "A001"), "HandRate,FullDayAverage,StandardAverage,SysAdJust,ASmoney", 110, 3500, 4400, 990, 4990)
        Assert.Equal("非針車", Expect.Row(t, "CODE", "A002")("State"))
        Expect.Fields(Expect.Row(t, "CODE", "A002"), "SysAdJust,ASmoney", 0, 3400)
        ' 組長: (6500 from CadresValuebonusSpec - 6000) x 120%.
        Expect.Fields(Expect.Row(t, "CODE", "C001"), "HandRate,FullDayAverage,StandardAverage,SysAdJust,ASmoney", 120, 6000, 6500, 600, 6600)
        ' 代理組長: against the average of the 代理組長, (5600 - 5000) x 120%.
        Expect.Fields(Expect.Row(t, "CODE", "C005"), "FullDayAverage,StandardAverage,SysAdJust", 5000, 5600, 720)
        ' Reading back gives 5 rows for 201905, and April's stored adjustment of 50 is left
        ' untouched.
        Dim stored As DataTable = CWorkers.Get系統應發調整("201905")
        Assert.Equal(5, stored.Rows.Count)
        Expect.Fields(Expect.Row(stored, "CODE", "A001"), "SysAdJust", 990)
        Expect.Fields(Expect.Row(stored, "CODE", "A003"), "SysAdJust", 990)
        Expect.Fields(CWorkers.Get系統應發調整("201904").Rows(0), "SysAdJust", 50)
        Expect.Fields(Expect.Row(stored, "CODE", "C001"), "SysAdJust", 600)
    End Sub

    <Fact>
    Public Sub Tax_brackets_over_3500_capped_at_50()
        ' At 3500 or less there is no tax. For example, 4000 gives (4000 − 3500) × 3% = 15.
        Assert.Equal(0.0, MakeSalary.CTAX扣款(3500))
        Assert.Equal(3.0, MakeSalary.CTAX扣款(3600), 6)
        Assert.Equal(45.0, MakeSalary.CTAX扣款(5000), 6)
        Assert.Equal(15.0, MakeSalary.CTAX扣款(4000), 6)
        ' 5050 already reaches the cap of 50, and 9000 stays at it.
        Assert.Equal(50.0, MakeSalary.CTAX扣款(5050), 6)
        Assert.Equal(50.0, MakeSalary.CTAX扣款(9000), 6)
        ' a leaver's tax, from the row's Ppay, keeps 5000 (1500 over) in the first bracket
        Dim leaver As New DataTable()
        leaver.Columns.Add("Ppay", GetType(Double)) : leaver.Rows.Add(5000)
        ' CSeparationWage has its own CTAX扣款 that reads Ppay from the first row and gives the same
        ' 45 as MakeSalary's for 5000.
        Assert.Equal(45.0, CSeparationWage.CTAX扣款(leaver), 6)
    End Sub

    <Fact>
    Public Sub Lateness_steps_of_a_base_by_pay_type()
        Dim marks As New DataTable()
        marks.Columns.Add("CODE")
        marks.Columns.Add("ChiDaoCs", GetType(Integer))
        Dim fullBonus As New DataTable()
        fullBonus.Columns.Add("Code")
        fullBonus.Columns.Add("Fbonus", GetType(Double))
        fullBonus.Columns.Add("date")
        fullBonus.Rows.Add("X", 200, "201905")
        Dim people As New DataTable()
        people.Columns.Add("PayType")
        people.Columns.Add("Job_TypeCode")
        people.Columns.Add("Hire_Date2", GetType(Date))
        people.Rows.Add("計件", "6011", New Date(2019, 1, 1))
        people.Rows.Add("月薪", "62008", New Date(2018, 11, 17))   ' 195 days before 31 May
        people.Rows.Add("月薪", "62008", New Date(2018, 11, 18))
        people.Rows.Add("月薪", "7001", New Date(2019, 1, 1))
        ' These are the lateness bases for the four people rows, in order. The 62008 worker hired
        ' 195 days before 31 May is charged on 150, and the one hired a day later on 50. The 7001
        ' worker's 200 matches the Fbonus stored for X.
        Dim bases() As Double = {50, 150, 50, 200}
        ' Each value is the share of the base charged for 0 to 5 late marks. Five marks cost the
        ' same as four; for example, 3 marks on 200 cost 0.6 × 200 = 120.
        Dim steps() As Double = {0, 0.1, 0.3, 0.6, 1, 1}
        For count As Integer = 0 To 5
            marks.Rows.Clear()
            marks.Rows.Add("X", count)
            For i As Integer = 0 To people.Rows.Count - 1
                ' The row index i tells CLate扣款 which person in people is charged; 31 May is the
                ' date from which the hire-date cut-off is measured.
                Assert.Equal(bases(i) * steps(count), MakeSalary.CLate扣款("X", fullBonus, marks, people, i, New Date(2019, 5, 31), "201905"), 6)
            Next
        Next
    End Sub
End Class
