Public Class VerificationTests
    <Fact>
    Public Sub V1_GET應出勤天數_reads_the_manual_workers_full_days_of_the_month()
        StandIn.Start("ASO=checks_aso.sql")
        ' 201905: B001's piece-rate row (25) comes first and is passed over for the manual rows (26).
        Assert.Equal("26", Verification.GET應出勤天數("201905"))
        Assert.Equal("24", Verification.GET應出勤天數("201904"))
    End Sub

    <Fact>
    Public Sub V2_GET手工人員資料_gives_each_manual_worker_the_counts_of_his_group()
        StandIn.Start("ASO=checks_aso.sql")
        Dim report As DataTable = Verification.GET手工人員資料("201905")
        ' M003 (品管) and M001's 201904 row are left out.
        Assert.Equal(2, report.Rows.Count)
        ' 針車一組: version-3 piece-rate rows B001 0.9 and B002 1.15 (B001's version 2 row is left out).
        Assert.Equal(New Object() {"針車一組", "M001", "李小華", "0.95", "0.9", "2.05", "2", "120", "201905"}, report.Rows(0).ItemArray)
        Assert.Equal(New Object() {"針車二組", "M002", "張三", "1", "0.85", "0.8", "1", "80", "201905"}, report.Rows(1).ItemArray)
    End Sub
End Class
