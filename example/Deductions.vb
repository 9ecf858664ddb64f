' Commands of the Deductions jobs.
Public Module Deductions

    ''' <summary>
    ''' Returns False for a command it doesn't handle, so Program's chain of Run calls moves on to
    ''' the next module. Each case reads its arguments by position, and a command given too few
    ''' arguments throws an index error before anything is written.
    ''' </summary>
    Public Function Run(ByVal command As String, ByVal args() As String) As Boolean
        Select Case command
            Case "D1" ' month, pay table (PieceRateWorkers|MonthlySalaryOfCadres|CadresValuebonus), flag 1..4
                Dim m As String = args(0)
                ' The table name passes through PayTableName before it is concatenated into the
                ' statement, while the month is bound as @p0. Only PieceRateWorkers gets a version
                ' filter: "D1 202401 PieceRateWorkers 2" reads the month's rows with version=3,
                ' and the other two tables give all of the month's rows.
                Dim payTable As DataTable = Query(PayrollDataAccess.connstrASO, "select * from " & PayTableName(args(1)) & " where date=@p0" & If(args(1) = "PieceRateWorkers", " and version=3", ""), m)
                ' The flag is parsed with CInt, so a non-numeric third argument throws before any
                ' deduction is built or stored.
                Dim t As DataTable = MakeSalary.TransTableV3扣款(payTable, m, CInt(args(2)), "自動")
                Print("TransTableV3扣款", t)
                ' The table is printed before it is inserted, and the month's PayCharge rows are
                ' read back afterwards, so both the input and what was stored appear.
                MakeSalary.InsertPayChargeForAll扣款(t, m)
                Print("PayCharge", Query(PayrollDataAccess.connstrASO, "select * from PayCharge where date=@p0 order by CODE", m))
            Case "D2" ' month
                Dim t As DataTable = MakeSalary.GetSpecialCharge名單(args(0))
                Print("GetSpecialCharge名單", t)
                MakeSalary.InsertSpecialCharge特殊扣款(t, args(0))
                ' This read has no date filter, so it prints every month's SpecialCharge rows, not
                ' only the month just inserted.
                Print("SpecialCharge", Query(PayrollDataAccess.connstrASO, "select * from SpecialCharge order by Date, code"))
            Case "D3" ' month
                Dim t As DataTable = MakeSalary.GetCadresMoney調整後(args(0))
                Print("GetCadresMoney調整後", t)
                MakeSalary.UpdateTaxForCardes稅金(t, args(0))
                Print("PayCharge", Query(PayrollDataAccess.connstrASO, "select CODE, Tax, WTotal, Date from PayCharge where date=@p0 order by CODE", args(0)))
            Case "D4" ' month, table
                ' The month comes first and the table second. The follow-up count of rows per Date
                ' for the same table shows whether the deleted month still appears.
                MakeSalary.Delete質料(PayTableName(args(1)), args(0))
                Print(args(1), Query(PayrollDataAccess.connstrASO, "select Date, count(*) as n from " & PayTableName(args(1)) & " group by Date order by Date"))
            Case "D5" ' month, employee code, department name
                Dim m As String = args(0)
                ' D5 only reads and prints; none of these four calls is followed by an insert or
                ' update.
                Print("Find日期", MakeSalary.Find日期(m, MakeSalary.Get特殊扣款(m), "WTotal"))
                Print("C部門對應的課別", MakeSalary.C部門對應的課別(args(2), PayrollDataAccess.Get各組對應課別(m)))
                Print("CNWORKTIME扣款", MakeSalary.CNWORKTIME扣款(args(1), MakeSalary.GetAdaysWagePaper(m), MakeSalary.CWorkDays扣款(m)))
                Print("GetBaseDataPayCharge", MakeSalary.GetBaseDataPayCharge(m))
            Case "A1" ' month, rate, cadres' rate
                Dim m As String = args(0)
                ' Of the cadres, only the 組長 of the sewing departments: the function adjusts no others.
                Dim view As DataTable = Query(PayrollDataAccess.connstrASO, "select DeptCode, DEPT, CODE, NAME, Job_type=JOB_TYPE, Arate, Smoney, lastPpay=LastPpay from PieceRateWorkers where date=@p0 and version=2 " &
                                              "union all select DeptCode, DEPT, CODE, NAME, JOB_TYPE, Arate, Smoney, LastPpay from CadresValuebonus where DATE=@p0 and JOB_TYPE like @p1 and DeptCode in " & PayrollDataAccess.TmpStr針車部門名稱 & " order by CODE", m, "%組長%")
                ' Added to a table that is already filled, these columns hold DBNull in every row
                ' until the call below sets them; all except State are typed Double.
                view.Columns.Add("State")
                For Each name As String In {"Adjust", "SysAdJust", "HandRate", "ASmoney", "FullDayAverage", "StandardAverage"}
                    view.Columns.Add(name, GetType(Double))
                Next
                ' Both rates are parsed with CDbl, which follows the current culture's decimal
                ' separator.
                Dim t As DataTable = AdjustmentService.TransADD微調資訊系統微調(view, m, CDbl(args(1)), CDbl(args(2)))
                Print("TransADD微調資訊系統微調", t)
                AdjustmentService.InsertAdjustmentPPay系統微調(t, m)
                Print("CWorkers.Get系統應發調整", CWorkers.Get系統應發調整(m))
            Case Else
                Return False
        End Select
        Return True
    End Function

    ' The pay and deduction tables a page names.
    Private Function PayTableName(ByVal name As String) As String
        ' The only table names a command may concatenate into SQL. Contains compares exactly, so
        ' "paycharge" is rejected.
        Dim names() As String = {"PieceRateWorkers", "MonthlySalaryOfCadres", "CadresValuebonus", "PayCharge", "SpecialCharge", "SysAdjustment"}
        ' The message lists the accepted names, joined as
        ' "PieceRateWorkers|MonthlySalaryOfCadres|...".
        If Not names.Contains(name) Then Throw New ArgumentException("table: " & String.Join("|", names))
        Return name
    End Function
End Module
