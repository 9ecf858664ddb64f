' Cadres' value bonus (CCadres), jobs K1 to K3, on tests/data/cadres_*.sql: May 2019 has 26 required
' days (31, less 4 Sundays and the 1 May holiday) and a base pay of 1740 (80 a day over 21.75 days).
Public Class CadresTests
    Private Const M As String = "201905"

    ' K1 as the example makes it: roster, computed table, insert; returns the stored month.
    Private Shared Function StoreMonth() As DataTable
        StandIn.Start("ASO=cadres_aso.sql", "XyHr=cadres_xyhr.sql")
        Dim r As DataTable = PayrollDataAccess.GetBaseCadresData(M, PayrollDataAccess.GetSpeciallyPersonnel(M, "1", "2"))
        CCadres.InsertCadresValuebonus幹部(M, CCadres.TransTable幹部(r, M))
        Return CCadres.GetCadresTable(M)
    End Function

    ' String columns are enough: the lookups read every value through ToString, CDbl or CInt.
    Private Shared Function Table(ByVal columns As String, ParamArray rows()() As String) As DataTable
        Dim t As New DataTable()
        For Each name As String In columns.Split(","c)
            t.Columns.Add(name)
        Next
        For Each values() As String In rows
            t.Rows.Add(values)
        Next
        Return t
    End Function

    <Fact>
    Public Sub K1_stores_each_cadres_bonus_from_attendance_groups_output_and_6S()
        Dim t As DataTable = StoreMonth()
        ' C06 turned from piece-rate to monthly pay in June, so May leaves them out.
        Assert.Equal({"C01", "C02", "C03", "C04", "C05"}, t.Rows.Cast(Of DataRow)().Select(Function(r) r("CODE").ToString()).OrderBy(Function(c) c).ToArray())
        ' C01, 課長 of type 4 over three groups: 27 of 26 days; output 130000 against 127000 expected;
        ' 7 members against 30 a group; 6S average (90+80+85)/3; overtime 400 + 50 for the day over 26.
        Expect.Fields(Expect.Row(t, "CODE", "C01"), "Adays,Arate,Expectations,SelfEx,Bsalary,Fbonus,ARatePay,AOvalue,ASvalue,RateReached,SValuebonus,NOMembers,Smembers,MembersRatebonus,SixSoneQbonus,HighestOvertime,Smoney,LastPpay",
                     27, 1.0385, 5290, 6000, 1740, 150, 20000, 130000, 127000, 1.0236, 921.24, 7, 90, 46.68, 255, 450, 3562.92, 5100)
        ' C04, 副組長 of type 2: 20 of 25 days, so no attendance bonus and the target prorated to
        ' 45000 * 25 / 26; value rate 40000 against the whole section's 127000.
        Expect.Fields(Expect.Row(t, "CODE", "C04"), "Arate,Bsalary,Fbonus,ARvalue,RateReached,SValuebonus,RateSValue,RateValuebonus,SixSoneQbonus,HighestOvertime,Smoney",
                     0.8, 1600, 0, 43269.2308, 0.9244, 443.712, 0.315, 75.6, 96, 184.88, 2400.192)
        Assert.Equal(New Date(2019, 2, 1), CDate(Expect.Row(t, "CODE", "C04")("Hire_Date2")))
        ' C02 (type 3, value rate 100000 / 97000), C03 (type 1), C05 (hired 1 Jan: bonus 50).
        Expect.Fields(Expect.Row(t, "CODE", "C02"), "Smembers,RateSValue,RateValuebonus,Smoney", 0, 1.0309, 515.45, 3741.125)
        ' C03's self-expectation is blank (NULL): it counts as 0.
        Expect.Fields(Expect.Row(t, "CODE", "C03"), "SelfEx,NOMembers,MembersRatebonus,HighestOvertime,Smoney", 0, 3, 40, 400, 3433.04)
        Expect.Fields(Expect.Row(t, "CODE", "C05"), "Fbonus,HighestOvertime,Smoney", 50, 350, 3136.68)
    End Sub

    <Fact>
    Public Sub K2_appends_one_total_row_per_rank_to_the_summary()
        StoreMonth()
        Dim s As DataTable = CCadres.Trans部門幹部總和(Cadres.Summary(M), M)
        Assert.Equal(10, s.Rows.Count)
        ' The rows come by group (6201 組長, 6202 副組長, 6205 組長, 6300 課長, 6300 副課長); each rank's
        ' members are numbered, then its total row.
        Assert.Equal({5, 8, 6, 1, 3, 2, 4, 7, 9, 0}, s.Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("seq"))).ToArray())
        Assert.Equal({"課長合計", "副課長合計", "組長合計", "副組長合計", "0"}, s.Rows.Cast(Of DataRow)().Skip(5).Select(Function(r) r("DEPT").ToString()).ToArray())
        Expect.Fields(Expect.Row(s, "DEPT", "組長合計"), "members,Adays,Arate,Smoney,SocialSecurity,Tax,WTotal", 2, 57, 2.1923, 6569.72, 200, 10, 210)
        Expect.Fields(Expect.Row(s, "DEPT", "副組長合計"), "Smoney,EDITH", 2400.192, 50)
        Expect.Fields(Expect.Row(s, "DEPT", "課長合計"), "Smoney,LastPpay", 3562.92, 5100)
    End Sub

    <Fact>
    Public Sub K3_lookups_return_the_stored_values()
        Dim t As DataTable = StoreMonth()
        Dim groups As DataTable = CCadres.Get對應多組狀態(M)
        ' 組長 with Arate >= 1: C03 and C05.
        Assert.Equal((3433.04 + 3136.68) / 2, CCadres.C全部針車組長應發平均幹部("組長", t), 4)
        Assert.Equal(3562.92, CCadres.Find應發調整幹部("C01", t, "Smoney"), 4)
        Assert.Equal(0.5, CCadres.CAbsenteeismAndLate幹部("C01", M, "Absenteeism"))
        Assert.Equal(1, CCadres.CAbsenteeismAndLate幹部("C01", M, "Late"))
        Assert.Equal(6205, CCadres.C幹部對應多個部門基礎資料幹部("C01", groups, "Dept_code"))
        Assert.Equal(60000, CCadres.C部門產值幹部("6201", CCadres.Get對應各組產值ASO(M)))
        Assert.Equal("課長", CCadres.C幹部類別幹部("C01", t, "JOB_TYPE"))
        Assert.Equal("6201", CCadres.C抓取其中一個組別幹部("C01", groups))
    End Sub

    <Fact>
    Public Sub A_cadre_over_several_groups_counts_every_group_mapped_to_them()
        Dim spec As DataTable = Table("JOB_CODE,CalculateType", {"K4", "4"}, {"K3", "3"})
        Dim groups As DataTable = Table("Dept_code,Dept_name,Code", {"6201", "A組", "M1"}, {"6202", "B組", "M1"}, {"6203", "C組", "M1"}, {"6201", "A組", "M2"})
        ' Output by group code as Get對應各組產值ASO gives it (6203 has none, a blank row ends it);
        ' head count by group name.
        Dim output As DataTable = Table("Dept_code,money", {"6201", "60000"}, {"6202", "40000"}, {"", ""})
        Dim heads As DataTable = Table("dept,count", {"A組", "3"}, {"B組", "2"}, {"C組", "4"})
        Dim expected As DataTable = Table("Dept_code,money", {"6201", "52000"}, {"6202", "45000"}, {"6203", "30000"})
        Dim sixS As DataTable = Table("Dept_code,SixSoneQ", {"6201", "90"}, {"6202", "80"}, {"6203", "70"})
        Assert.Equal(100000, CCadres.CAOvalue幹部("M1", "K4", "6300", spec, output, groups))
        Assert.Equal(60000, CCadres.CAOvalue幹部("M2", "K3", "6300", spec, output, groups))
        Assert.Equal(9, CCadres.CNOMembers幹部("M1", "K4", "課辦", spec, heads, groups))
        Assert.Equal(127000, CCadres.CASvalue幹部("M1", "K4", "6300", spec, groups, expected))
        Assert.Equal(127000, CCadres.CBDSValue幹部("M1", "K4", "6300", spec, groups, Nothing, expected))
        Assert.Equal(0.8, CCadres.CSixSoneQ幹部("M1", "K4", "6300", spec, groups, sixS))
        ' 30 members a group for type 4; type 3 is measured on value, not head count.
        Assert.Equal(90, CCadres.CSmembers幹部("M1", "K4", spec, groups))
        Assert.Equal(0, CCadres.CSmembers幹部("M2", "K3", spec, groups))
        ' One group with a blank expectation makes the whole target 0.
        expected.Rows(1)("money") = ""
        Assert.Equal(0, CCadres.CASvalue幹部("M1", "K4", "6300", spec, groups, expected))
    End Sub

    <Fact>
    Public Sub The_overtime_pay_is_capped_by_attendance_and_achievement()
        StandIn.Start("ASO=cadres_aso.sql", "XyHr=cadres_xyhr.sql")
        Dim spec As DataTable = CCadres.Get幹部薪資基礎資料(M)
        ' 組長: 300, plus 50 a day over the 26 required; attendance and achievement rates count up to 1.
        Assert.Equal(500, CCadres.GetTmp幹部封頂加班費("C03", M, "62008", spec, 30, 26, 1.1538, 1.5), 4)
        Assert.Equal(300 * 0.9 * 0.8, CCadres.GetTmp幹部封頂加班費("C03", M, "62008", spec, 24, 26, 0.9, 0.8), 4)
        ' C05 worked 2 special (holiday) days: they are taken out of the days over 26, and with
        ' (30 - 2) / 26 above 1 that rate counts as 1.
        Assert.Equal(400, CCadres.GetTmp幹部封頂加班費("C05", M, "62008", spec, 30, 26, 1.1538, 1.2), 4)
        ' With 27 days, (27 - 2) / 26 is below 1 and multiplies in place of the attendance rate.
        Assert.Equal(300 * 25 / 26 * 0.9, CCadres.GetTmp幹部封頂加班費("C05", M, "62008", spec, 27, 25, 27 / 26, 0.9), 4)
    End Sub
End Class
