' Commands of the Workers jobs.
Public Module Workers
    ''' <summary>
    ''' Returns False for a command it doesn't handle so Program tries the next module. A missing
    ''' argument throws an index error.
    ''' </summary>
    Public Function Run(ByVal command As String, ByVal args() As String) As Boolean
        Select Case command
            Case "W1" ' W1 <month>
                Dim m As String = args(0)
                ' W1 runs three passes in a fixed order and stores each one before the next is
                ' built. v2 is derived from v1 and the roster r. GetTmpTableV2 is called only
                ' after both earlier inserts. Reordering these calls changes what each pass is
                ' given.
                Dim r As DataTable = PayrollDataAccess.GetBaseData計薪(m)
                Dim v1 As DataTable = CWorkers.TransTable計薪(r, m)
                CWorkers.InsertPieceRateWorkers計薪(m, v1)
                Dim v2 As DataTable = CWorkers.TransAOvalueTable計薪(v1, m, r)
                CWorkers.InsertPieceRateWorkers計薪(m, v2)
                Dim v3 As DataTable = CWorkers.TransTCinvestmentTable計薪(CWorkers.GetTmpTableV2(m), m)
                CWorkers.InsertPieceRateWorkers計薪(m, v3)
                ' The readback is ordered by Version and then CODE, so the rows of each pass are
                ' printed together.
                Program.Print("PieceRateWorkers " & m, Program.Query(CWorkers.connstrASO, StoredColumns & " where Date=@p0 order by Version, CODE", m))
            Case "W2" ' W2 <month> <code> <amount>
                Dim m As String = args(0)
                ' The code and amount come from the second and third arguments; CDbl follows the
                ' current culture.
                Dim t As DataTable = CWorkers.TransTable計薪獨立新增(MakeSalary.GetBaseData獨立新增(args(1)), CDbl(args(2)), m)
                CWorkers.InsertPieceRateWorkers計薪獨立新增(m, t)
                ' The readback is narrowed to the one code, bound as @p1, and shows every stored
                ' version of it.
                Program.Print("PieceRateWorkers " & m & " " & args(1), Program.Query(CWorkers.connstrASO, StoredColumns & " where Date=@p0 and CODE=@p1 order by Version", m, args(1)))
            Case "W3" ' W3 <month>
                Dim s As DataTable = CWorkers.GetTmpTable計薪(args(0))
                Program.Print("TransTmpTable計薪", CWorkers.TransTmpTable計薪(s, args(0)))
            Case "W4" ' W4 <month>
                Program.Print("Trans部門計件總和", CWorkers.Trans部門計件總和(Summary(args(0)), args(0)))
            Case "W5" ' W5 <month> <code> <job type code>
                Dim m As String = args(0), code As String = args(1)
                Program.Print("GetASvalue", CWorkers.GetASvalue(args(2), m))
                Program.Print("GetSSubsidies", CWorkers.GetSSubsidies(code, m))
                ' The third argument is passed as an empty string.
                Program.Print("GetTCinvestmentAndAdays2", CWorkers.GetTCinvestmentAndAdays2(code, m, ""))
                Program.Print("GetTCinvestmentAndAdays針對放工", CWorkers.GetTCinvestmentAndAdays針對放工(m))
                Program.Print("Get件資所有人員", CWorkers.Get件資所有人員())
                Program.Print("Absenteeism", CWorkers.CAbsenteeismAndLate計薪(code, m, "Absenteeism"))
                Program.Print("Late", CWorkers.CAbsenteeismAndLate計薪(code, m, "Late"))
            Case Else
                Return False
        End Select
        Return True
    End Function

    ''' <summary>
    ''' The text already ends with the from clause, so callers append only a where clause that
    ''' starts with a space.
    ''' </summary>
    Private Const StoredColumns As String = "select Version,CODE,DeptCode,Adays,sdays,Arate,Fbonus,TCinvestment,TCinvestmentSupport,SSubsidies,PTIME,AOvalue,ASvalue,ARvalue," &
        "RateReached,complement,HighestOvertime,Smoney,SEMoney,LastPpay,SERate,Overhead,OTCRate from PieceRateWorkers"

    ' The page's per-department summary of the stored month (final version 3, with its deductions and edits).
    Public Function Summary(ByVal m As String) As DataTable
        ' Only the month is bound, as @p0; the whole statement comes from DeptView.
        Return Program.Query(CWorkers.connstrASO, DeptView, m)
    End Function

    ''' <summary>
    ''' Only Version 3 rows are summed, grouped by department and date. Deduction and edit columns
    ''' wrap each value in isnull before sum, so a missing PayCharge, ManualModifyPrice or
    ''' SysAdjustment row counts as 0. Tpay is Smoney less WTotal row by row: Smoney 30000 with
    ''' WTotal 2500 adds 27500, and with no charge row it adds the full 30000.
    ''' </summary>
    Private Const DeptView As String = "select p.DeptCode,p.DEPT,seq=0,members=count(*),Fulldays=sum(p.Fulldays),Adays=sum(p.Adays),Arate=sum(p.Arate)," &
        "Fbonus=sum(p.Fbonus),TCinvestment=sum(p.TCinvestment),TCinvestmentSupport=sum(p.TCinvestmentSupport),SSubsidies=sum(p.SSubsidies),PTIME=sum(p.PTIME)," &
        "AOvalue=sum(p.AOvalue),RateReached=sum(p.RateReached),complement=sum(p.complement),HighestOvertime=sum(p.HighestOvertime),Smoney=sum(p.Smoney)," &
        "Fcard=sum(isnull(c.Fcard,0)),Fcolthes=sum(isnull(c.Fcolthes,0)),Meals=sum(isnull(c.Meals,0)),cabinet=sum(isnull(c.cabinet,0)),CouplesRoom=sum(isnull(c.CouplesRoom,0))," &
        "Absenteeism=sum(isnull(c.Absenteeism,0)),Late=sum(isnull(c.Late,0)),NAttendance=sum(isnull(c.NAttendance,0)),Fine=sum(isnull(c.Fine,0))," &
        "SocialSecurity=sum(isnull(c.SocialSecurity,0)),Ginsurance=sum(isnull(c.Ginsurance,0)),Ucard=sum(isnull(c.Ucard,0)),Tax=sum(isnull(c.Tax,0))," &
        "Borrowing=sum(isnull(c.Borrowing,0)),Other=sum(isnull(c.Other,0)),WTotal=sum(isnull(c.WTotal,0)),Tpay=sum(p.Smoney-isnull(c.WTotal,0))," &
        "LastPpay=sum(p.LastPpay),EDITsys=sum(isnull(s.SysAdJust,0)),EDITH=sum(isnull(m.EditH,0)),DATE=p.Date,Color=0 " &
        "from PieceRateWorkers p left join PayCharge c on c.CODE=p.CODE and c.Date=p.Date left join ManualModifyPrice m on m.code=p.CODE and m.date=p.Date " &
        "left join SysAdjustment s on s.Code=p.CODE and s.Date=p.Date where p.Version=3 and p.Date=@p0 group by p.DeptCode,p.DEPT,p.Date order by p.DeptCode"
End Module
