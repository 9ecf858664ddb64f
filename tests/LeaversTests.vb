' Leavers' final pay (S1 to S3): one leaver a kind in tests/data/leavers_*.sql, paid for 201905 and 201904.
' L001 piece-rate (10 and 22 days, pieces 1200 and 3000), L002 monthly (12 of 24 and 26 of 26 days,
' base pay 2400 and 2300), L003 cadre (13 of 26 and 25 of 25 days, special full days 12 in 201905).
Public Class LeaversTests
    ''' <summary>
    ''' Each leaver is paid for this month and for the month before, and the merged tables hold this
    ''' month in row 0 and last month in row 1.
    ''' </summary>
    Private Const Month As String = "201905"
    Private Const Last As String = "201904"

    Private Shared Function Who(ByVal code As String) As String
        ' The code is placed in quotes and appended to the base-data queries, which must alias the
        ' joined table as Q.
        Return " and Q.Code='" & code & "'"
    End Function

    Private Shared Function Value(ByVal table As DataTable, ByVal row As Integer, ByVal column As String) As Double
        Return CDbl(table.Rows(row)(column))
    End Function

    ''' <summary>
    ''' Writes the report to a fresh temporary file. The assertion checks that the document is bound
    ''' to that file, and the data source is returned so callers can check that it is the merged
    ''' table itself.
    ''' </summary>
    Private Shared Function Report(ByVal merged As DataTable) As DataTable
        Dim path As String = IO.Path.GetTempFileName()
        Dim doc = CSeparationWage.GetReportDocument(path, merged)
        Assert.Equal(path, doc.FileName)
        Return doc.DataSource
    End Function

    <Fact>
    Public Sub S1_piece_rate_leaver_gets_pieces_or_base_pay_less_deductions()
        StandIn.Start("ASO=leavers_aso.sql", "XyHr=leavers_xyhr.sql")
        Dim t As DataTable = CSeparationWage.GetBaseData(Month, Who("L001"))
        ' The flag True pays 201905 as the current month, while False with Last pays April as the
        ' previous month.
        Dim pay As DataTable = CSeparationWage.TransTable離職計薪(t, True, Month)
        Dim payLast As DataTable = CSeparationWage.TransTable離職計薪(t, False, Last)
        Dim merged As DataTable = CSeparationWage.TransTableToMonthPiece(pay, CSeparationWage.TransTable離職扣款("計件", pay, True, Month),
            payLast, CSeparationWage.TransTable離職扣款("計件", payLast, False, Last), Month)

        Assert.Same(merged, Report(merged))
        Assert.Equal(2, merged.Rows.Count)
        ' pieces 1200 beat 10 days of base pay (10 * 1720 / 21.75), plus the piece-rate full-attendance 50
        Assert.Equal(1250, Value(merged, 0, "smoney"))
        ' card 35 + clothes 20 + meals 10*2 + locker 10*0.5 + 2 lates 15 + fine 10 + social security 80 + loan 100
        Assert.Equal(285, Value(merged, 0, "WTotal"))
        ' Tpay is smoney less WTotal: 1250 − 285 = 965.
        Assert.Equal(965, Value(merged, 0, "Tpay"))
        Assert.Equal(3050, Value(merged, 1, "smoney"))
        ' meals 22*2 + hostel 15 + 4 lates 50 + social security 80 + group insurance 2 + staff card 30
        Assert.Equal(221, Value(merged, 1, "WTotal"))
        ' 3050 − 221 = 2829.
        Assert.Equal(2829, Value(merged, 1, "Tpay"))
        ' Before merging, this month's Smoney is 1246.15, which is not the 1250 that the merged
        ' table shows.
        Assert.Equal(1246.15, Value(pay, 0, "Smoney"), 2)
    End Sub

    <Fact>
    Public Sub S2_monthly_leaver_gets_base_and_allowance_less_deductions()
        StandIn.Start("ASO=leavers_aso.sql", "XyHr=leavers_xyhr.sql")
        Dim t As DataTable = CSeparationWage.GetBaseDataMonth(Month, Who("L002"))
        Dim pay As DataTable = CSeparationWage.TransTable離職月薪(t, Month)
        Dim payLast As DataTable = CSeparationWage.TransTable離職月薪(t, Last)
        Dim merged As DataTable = CSeparationWage.TransTableToMonth(pay, CSeparationWage.TransTable離職扣款("月薪", pay, True, Month),
            payLast, CSeparationWage.TransTable離職扣款("月薪", payLast, False, Last), Month)

        Assert.Same(merged, Report(merged))
        ' this month's full-attendance 120 + base 1800 + allowance 600
        Assert.Equal(2520, Value(merged, 0, "smoney"))
        ' half the month missed: half the base pay 2400 is taken back
        Assert.Equal(1200, Value(merged, 0, "NAttendance"))
        ' meals 24 + locker 6 + couples' room 40 + 1 late 12 + absence 1200 + social security 90
        Assert.Equal(1372, Value(merged, 0, "WTotal"))
        ' 2520 − 1372 = 1148.
        Assert.Equal(1148, Value(merged, 0, "Tpay"))
        ' April's pay 2300 and April's own full-attendance 100
        Assert.Equal(2400, Value(merged, 1, "smoney"))
        Assert.Equal(62, Value(merged, 1, "WTotal"))
        ' 2338 is April's 2400 less its 62 of deductions.
        Assert.Equal(2338, Value(merged, 1, "Tpay"))
        ' no base pay stored for June: May's 1800, not the legal minimum 1720
        Assert.Equal(1800, CSeparationWage.CBsalary("L002", New DataTable(), "201906"))
    End Sub

    <Fact>
    Public Sub S3_cadre_leaver_gets_base_and_bonuses_less_deductions()
        StandIn.Start("ASO=leavers_aso.sql", "XyHr=leavers_xyhr.sql")
        Dim t As DataTable = CSeparationWage.GetBaseDataValuebonus(Month, Who("L003"))
        Dim pay As DataTable = CSeparationWage.TransTable離職幹部(t, Month)
        Dim payLast As DataTable = CSeparationWage.TransTable離職幹部(t, Last)
        Dim merged As DataTable = CSeparationWage.TransTableToValuebonus(pay, CSeparationWage.TransTable離職扣款("幹部", pay, True, Month),
            payLast, CSeparationWage.TransTable離職扣款("幹部", payLast, False, Last), Month)

        Assert.Same(merged, Report(merged))
        ' 13 of 26 days; group output 24000 of 30000 (0.8); 3 of 30 members; 6S 90; bonus base 1000
        Assert.Equal(150, Value(merged, 0, "Fbonus"))
        Assert.Equal(160, Value(merged, 0, "Svaluebonus"))
        Assert.Equal(15, Value(merged, 0, "MembersRatebonus"))
        Assert.Equal(135, Value(merged, 0, "SixSoneQbonus"))
        Assert.Equal(80, Value(merged, 0, "HighestOvertime"))
        ' The monthly base 1720 / 21.75 per day for 13 days, plus the five bonuses above.
        Assert.Equal(1720 / 21.75 * 13 + 150 + 160 + 15 + 135 + 80, Value(merged, 0, "Smoney"), 2)
        ' meals 26 + locker 6.5 + 3 lates 0.6 * 150
        Assert.Equal(122.5, Value(merged, 0, "Wtotal"))
        Assert.Equal(1870, Value(merged, 1, "Smoney"))
        Assert.Equal(62, Value(merged, 1, "Wtotal"))
        Assert.Equal(1720 / 21.75 * 13 + 150 + 160 + 15 + 135 + 80 - 122.5, Value(merged, 0, "Tpay"), 2)
        ' 1870 − 62 = 1808.
        Assert.Equal(1808, Value(merged, 1, "Tpay"))
    End Sub

    <Fact>
    Public Sub This_month_is_paid_on_its_full_days_and_charged_by_days_last_month_on_21_75_days_and_the_hostel()
        StandIn.Start("ASO=leavers_aso.sql", "XyHr=leavers_xyhr.sql")
        Dim t As DataTable = CSeparationWage.GetBaseData(Month, Who("L001"))
        ' 15 of 16 days, pieces 1200 + overtime 300 * 0.4 * 0.9375 = 1312.5
        Assert.Equal(1720 / 16 * 15, Value(CSeparationWage.TransTable離職計薪(t, True, Month, "16", "15"), 0, "Smoney"), 2)
        Assert.Equal(1312.5, Value(CSeparationWage.TransTable離職計薪(t, False, Month, "16", "15"), 0, "Smoney"), 2)

        Dim april As DataTable = CSeparationWage.TransTable離職計薪(t, False, Last)
        Dim asThisMonth As DataTable = CSeparationWage.TransTable離職扣款("計件", april, True, Last)
        ' The same April pay is charged twice, once as this month and once as last month. The
        ' locker charge (11 against 15) and group insurance (0 against 2) depend only on that
        ' flag.
        Dim asLastMonth As DataTable = CSeparationWage.TransTable離職扣款("計件", april, False, Last)
        Assert.Equal(11, Value(asThisMonth, 0, "cabinet"))
        Assert.Equal(15, Value(asLastMonth, 0, "cabinet"))
        Assert.Equal(0, Value(asThisMonth, 0, "Ginsurance"))
        Assert.Equal(2, Value(asLastMonth, 0, "Ginsurance"))
    End Sub

    <Fact>
    Public Sub Full_days_entered_by_hand_replace_the_stored_ones()
        StandIn.Start("ASO=leavers_aso.sql", "XyHr=leavers_xyhr.sql")
        Dim t As DataTable = CSeparationWage.GetBaseDataMonth(Month, Who("L002"))
        Dim stored As DataTable = CSeparationWage.TransTable離職月薪(t, Month)
        ' Entering "12" as full days makes the 12 days worked count as full attendance. Fbonus
        ' becomes 120, Ppay becomes 2400 + 120 = 2520, and no absence is charged.
        Dim byHand As DataTable = CSeparationWage.TransTable離職月薪(t, Month, "12")
        Assert.Equal(24, Value(stored, 0, "Fulldays"))
        Assert.Equal(0, Value(stored, 0, "Fbonus"))
        Assert.Equal(2400, Value(stored, 0, "Ppay"))
        Assert.Equal(12, Value(byHand, 0, "Fulldays"))
        Assert.Equal(120, Value(byHand, 0, "Fbonus"))
        Assert.Equal(2520, Value(byHand, 0, "Ppay"))
        Assert.Equal(0, Value(CSeparationWage.TransTable離職扣款("月薪", byHand, True, Month), 0, "NAttendance"))

        ' For a piece-rate leaver, entering "10" full days against 10 worked gives Arate 1 and the
        ' piece-rate full-attendance bonus of 50.
        Dim piece As DataTable = CSeparationWage.TransTable離職計薪(CSeparationWage.GetBaseData(Month, Who("L001")), True, Month, "10")
        Assert.Equal(1, Value(piece, 0, "Arate"))
        Assert.Equal(50, Value(piece, 0, "Fbonus"))
    End Sub
End Class
