Public Class PayrollDataAccessTests
    <Fact>
    Public Sub P1_CheckClientIP_admits_a_registered_address_only()
        ' Only the address registered in checks_aso.sql is admitted; a neighbour in the same
        ' subnet is refused too, so sharing a prefix alone never admits an address.
        StandIn.Start("ASO=checks_aso.sql")
        Assert.True(PayrollDataAccess.CheckClientIP("192.168.5.5"))
        Assert.False(PayrollDataAccess.CheckClientIP("192.168.5.6"))
        Assert.False(PayrollDataAccess.CheckClientIP("10.0.0.9"))
    End Sub

    <Fact>
    Public Sub GetBasePaid_takes_the_newest_base_pay_in_force_for_the_month()
        StandIn.Start()
        ' Base pay rows sit in CardCheck with the amount in CardOnOff and, in Note, the yyyyMM
        ' month from which it applies.
        StandIn.Execute("ASOConnectionString2", "INSERT INTO CardCheck (Type, CardOnOff, Note) VALUES (@p0, @p1, @p2)", "基本薪資", 1500, "201801")
        StandIn.Execute("ASOConnectionString2", "INSERT INTO CardCheck (Type, CardOnOff, Note) VALUES (@p0, @p1, @p2)", "基本薪資", 1720, "201903")
        StandIn.Execute("ASOConnectionString2", "INSERT INTO CardCheck (Type, CardOnOff, Note) VALUES (@p0, @p1, @p2)", "基本薪資", 1900, "202001")
        ' For 201905 the 201801 and 201903 rows are in force and 201903 is the newer, giving 1720;
        ' the 202001 row starts after the month and is ignored.
        Assert.Equal(1720, PayrollDataAccess.GetBasePaid("201905"))
    End Sub

    <Fact>
    Public Sub Reads_the_HR_and_the_ASO_database()
        StandIn.Start()
        ' Leave rows below link to this employee through EmpID = ID and come back keyed by Code
        ' A001.
        StandIn.Execute("XyHrConnectionString", "INSERT INTO ZlEmployee (ID, Code, Name, Dept, State) VALUES (1, 'A001', @p0, '6201', 1)", "王小明")
        StandIn.Execute("XyHrConnectionString", "INSERT INTO Kq_Qqdj (EmpID, QqType, Q0Date, Q1Date, QqDays) VALUES (1, 'G_shiJ', @p0, @p1, 1.5)", New Date(2019, 5, 6), New Date(2019, 5, 7))
        StandIn.Execute("XyHrConnectionString", "INSERT INTO Kq_Qqdj (EmpID, QqType, Q0Date, Q1Date, QqDays) VALUES (1, 'G_shiJ', @p0, @p1, 2)", New Date(2019, 5, 20), New Date(2019, 5, 21))
        ' Starts in June, so it is outside 201905 and must not be added.
        StandIn.Execute("XyHrConnectionString", "INSERT INTO Kq_Qqdj (EmpID, QqType, Q0Date, Q1Date, QqDays) VALUES (1, 'G_shiJ', @p0, @p1, 3)", New Date(2019, 6, 3), New Date(2019, 6, 5))
        StandIn.Execute("ASOConnectionString2", "INSERT INTO ManualModifyPrice (code, EditH, date) VALUES ('A001', 120.5, '201905')")
        ' A002's edit is dated 201904, so only A001's 201905 row may come back.
        StandIn.Execute("ASOConnectionString2", "INSERT INTO ManualModifyPrice (code, EditH, date) VALUES ('A002', 80, '201904')")

        Dim leave As DataTable = PayrollDataAccess.抓取休假天數("201905")
        Assert.Equal(1, leave.Rows.Count)
        Assert.Equal("A001", leave.Rows(0)("CODE"))
        ' The two May leaves, 1.5 + 2, are summed into A001's single row as 3.5.
        Assert.Equal(3.5, CDbl(leave.Rows(0)("Day")))

        Dim edits As DataTable = PayrollDataAccess.Get應發調整("201905")
        Assert.Equal(1, edits.Rows.Count)
        Assert.Equal(120.5, CDbl(edits.Rows(0)("EditH")))
    End Sub

    <Fact>
    Public Sub P2_leavers_of_the_month_are_listed_and_quoted_when_they_are_still_gone()
        ' checks_xyhr.sql supplies employees L001 to L005 with their leaving dates and states.
        StandIn.Start("XyHr=checks_xyhr.sql")
        ' Leaving dates from the first of the month to the end of the next (pay) month; L004 (04-30)
        ' and L005 (07-01) fall outside.
        Dim leavers As DataTable = PayrollDataAccess.抓取當月離職人員("201905")
        Assert.Equal(New String() {"L001", "L002", "L003"}, leavers.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Code"))).ToArray())
        ' L003 is back at work (state 1), so only L001 and L002 are quoted.
        Assert.Equal("'L001','L002'", PayrollDataAccess.GetCode離職人員(leavers, PayrollDataAccess.GetTable人員狀態("201905")))
        ' A month with no leavers still yields a pair of quotes, not an empty string.
        Assert.Equal("''", PayrollDataAccess.GetCode離職人員(PayrollDataAccess.抓取當月離職人員("201801"), PayrollDataAccess.GetTable人員狀態("201801")))
    End Sub

    <Fact>
    Public Sub P3_leave_days_and_pay_are_added_to_the_pages_tables()
        ' Both catalogs are needed: leave comes from HR, pay and charges from ASO.
        StandIn.Start("ASO=checks_aso.sql", "XyHr=checks_xyhr.sql")
        ' Personal leave only; M001's leave of 05-30 to 06-02 counts in May (its start) and in June (it covers the 1st).
        Dim leave As DataTable = PayrollDataAccess.抓取休假天數("201905")
        ' Rows are ordered by code with the days summed per code.
        Assert.Equal({"B001:3.5", "B002:1", "M001:5"}, leave.Rows.Cast(Of DataRow)().Select(Function(r) r("CODE") & ":" & CDbl(r("Day"))).ToArray())

        ' PayCharge rows of the month are the input whose LeaveDate column TransADD休假天數 fills in.
        Dim charges As DataTable = StandIn.Rows("SELECT Code, Name, WTotal, LeaveDate FROM PayCharge WHERE Date = '201905' ORDER BY Code")
        Dim withLeave As DataTable = PayrollDataAccess.TransADD休假天數(charges, "201905")
        ' The leave days are those of the next month, 201906.
        Assert.Equal({"B001:3", "K001:0", "M001:4", "M003:0"}, withLeave.Rows.Cast(Of DataRow)().Select(Function(r) r("Code") & ":" & r("LeaveDate")).ToArray())

        ' K002, a cadre on leave, has his bonus but no charges yet.
        StandIn.Execute("ASOConnectionString2", "INSERT INTO CadresValuebonus (DeptCode, DEPT, NAME, CODE, Smoney, DATE) VALUES ('6201', '針車一組', '吳組長', 'K002', 5500, '201905')")
        ' ID 9 is what the leave row below uses as EmpID to reach K002.
        StandIn.Execute("XyHrConnectionString", "INSERT INTO ZlEmployee (ID, Code, Name, Dept, ZhiWu, State, jxfs, PyDate) VALUES (9, 'K002', '吳組長', '6201', '62001', 1, '02', '2016-01-01')")
        StandIn.Execute("XyHrConnectionString", "INSERT INTO Kq_Qqdj (EmpID, QqType, Q0Date, Q1Date, QqDays) VALUES (9, 'G_shiJ', '2019-05-09', '2019-05-09', 1)")
        ' Column aliases match what TransADD人員資訊 reads; only personal leave (G_shiJ) starting in
        ' May is taken.
        Dim leaves As DataTable = StandIn.Rows("SELECT Code = E.Code, name = E.Name, Dept = D.Name, sZhiWu = ZW.Name, q0date = Q.Q0Date, q1date = Q.Q1Date, Qqdays = Q.QqDays FROM Kq_Qqdj Q INNER JOIN ZlEmployee E ON Q.EmpID = E.ID LEFT JOIN ZlDept D ON E.Dept = D.Code LEFT JOIN E_ZhiWu ZW ON E.ZhiWu = ZW.Code WHERE Q.QqType = 'G_shiJ' AND Q.Q0Date >= '2019-05-01' AND Q.Q0Date < '2019-06-01' ORDER BY E.Code, Q.Q0Date", "XyHrConnectionString")
        ' Each leave row gains smoney: the month's pay less charges, or for K002, who has no
        ' charges, the 5500 of his CadresValuebonus row.
        Dim withPay As DataTable = PayrollDataAccess.TransADD人員資訊(leaves, "201905")
        ' B002 has no pay less charges in the month, so his leave is dropped.
        Assert.Equal({"B001:1.5:4700", "B001:2:4700", "K002:1:5500", "M001:1:2800", "M001:4:2800"}, withPay.Rows.Cast(Of DataRow)().Select(Function(r) r("code") & ":" & r("qqdays") & ":" & CDbl(r("smoney"))).ToArray())
    End Sub

    <Fact>
    Public Sub Get人員工資_is_the_months_pay_less_its_charges()
        StandIn.Start("ASO=checks_aso.sql")
        ' B001 5000-300 (version 3 only), M001 3000-200, M003 3500-150, K001 6000-400; B002, B003 and M002
        ' have no charges and are left out.
        Dim pay As DataTable = PayrollDataAccess.Get人員工資("201905")
        ' Sorted before comparing, since the returned row order is not relied on.
        Assert.Equal({"B001:4700", "K001:5600", "M001:2800", "M003:3350"}, pay.Rows.Cast(Of DataRow)().Select(Function(r) r("CODE") & ":" & CDbl(r("smoney"))).OrderBy(Function(s) s).ToArray())
    End Sub

    <Fact>
    Public Sub P4_runs_the_given_statements_counts_rows_and_reads_queries()
        StandIn.Start("ASO=checks_aso.sql", "XyHr=checks_xyhr.sql", "TestTable2=checks_testtable2.sql")
        ' Statement helpers report their outcome as the strings "True" or "False", not as
        ' Booleans.
        Assert.Equal("True", PayrollDataAccess.SETValuesInsert("INSERT INTO ManualModifyPrice (code, name, EditH, date) VALUES ('B001', '陳大文', 150, '201905')"))
        Assert.Equal("True", PayrollDataAccess.SETValuesUpdate("UPDATE ManualModifyPrice SET EditH = 200 WHERE code = 'B001' AND date = '201905'"))
        ' A failing statement, here on a missing table, gives "False" rather than an exception.
        Assert.Equal("False", PayrollDataAccess.SETValuesInsert("INSERT INTO NoSuchTable (code) VALUES ('B001')"))
        ' Removes B002's row, leaving only the B001 row just inserted and updated to 200.
        Assert.Equal("True", PayrollDataAccess.SETValuesDelete("DELETE FROM ManualModifyPrice WHERE code = 'B002' AND date = '201905'"))
        Dim edits As DataTable = PayrollDataAccess.GetTmpTable未處理("SELECT code, EditH FROM ManualModifyPrice")
        Assert.Equal({"B001:200"}, edits.Rows.Cast(Of DataRow)().Select(Function(r) r("code") & ":" & CDbl(r("EditH"))).ToArray())

        ' Writes to the TestTable2 catalog, whose PayCheck already holds one row from
        ' checks_testtable2.sql, hence the count of 2.
        Assert.Equal("True", PayrollDataAccess.SETValuesInsertTestTable2("INSERT INTO PayCheck (code, name, Smoney, date) VALUES ('M001', '李小華', 2800, '201905')"))
        Assert.Equal(2, StandIn.Rows("SELECT * FROM PayCheck", "TestTable2ConnectionString").Rows.Count)

        ' B001 has a version 2 and a version 3 row in 201905, and a version 3 row in 201904.
        Assert.Equal(2, PayrollDataAccess.FindCreated("B001", "PieceRateWorkers", "201905"))
        ' The extra condition is appended as raw text, so it starts with " and"; B001's version 3
        ' rows of 201904 and 201905 make 2.
        Assert.Equal(2, PayrollDataAccess.FindCreatedNoDate("B001", "PieceRateWorkers", " and Version=3"))
        ' Here the caller gives the whole condition; three workers have a version 3 row in 201905.
        Assert.Equal(3, PayrollDataAccess.FindCreatedNoCode("PieceRateWorkers", "Date='201905' and Version=3"))
        Assert.Equal(0, PayrollDataAccess.FindCreated("B009", "PieceRateWorkers", "201905"))
        ' B001 has two rows in 201905 but appears once, so codes are listed distinct.
        Assert.Equal({"B001", "B002", "B003"}, PayrollDataAccess.GetTmpCode工號("PieceRateWorkers", "201905").Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("code"))).OrderBy(Function(s) s).ToArray())

        ' Runs on the HR catalog; L003, back at state 1, is not among the state 9 rows.
        Dim gone As DataTable = PayrollDataAccess.GetTmpTable未處理xyhr("SELECT Code FROM ZlEmployee WHERE State = 9 ORDER BY Code")
        Assert.Equal({"L001", "L002", "L004", "L005"}, gone.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("Code"))).ToArray())
    End Sub
End Class
