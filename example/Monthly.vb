' Commands of the Monthly jobs (M1 to M4).
Public Module Monthly

    ' The stored month as a page's grid reads it.
    Private Sub PrintStored(ByVal month As String)
        ' Printed after the insert or update, so it shows what the month now holds, ordered by
        ' CODE.
        Print("MonthlySalaryOfCadres " & month, Query(PayrollDataAccess.connstrASO, "select CODE,DeptCode,Job_TypeCode,Fulldays,Adays,sdays,Arate,Bpaid,Bsalary,Fbonus,Dallowance,InspectionRate,OvertimeM,ForceBonus,Ppay,LastPpay from MonthlySalaryOfCadres where DATE=@p0 order by CODE", month))
    End Sub

    ' The page's per-department summary of the stored month, with its deductions (PayCharge).
    Public Function Summary(ByVal m As String) As DataTable
        ' Rows are grouped by DEPT and DATE only, so DEPTCODE is taken as max(DeptCode) and also
        ' drives the ordering. Arate and InspectionRate are averaged while every other figure is
        ' summed: rates of 80 and 100 give 90. Through the left join, a department with no
        ' PayCharge rows gets 0 deductions rather than NULL. seq and Color are constant 0 columns.
        Return Query(PayrollDataAccess.connstrASO, "select seq=0,DEPTCODE=max(m.DeptCode),m.DEPT,members=count(*),Fulldays=sum(m.Fulldays),Adays=sum(m.Adays),Arate=avg(m.Arate)," &
            "Bpaid=sum(m.Bpaid),Bsalary=sum(m.Bsalary),Fbonus=sum(m.Fbonus),Dallowance=sum(m.Dallowance),Obonus=sum(m.Obonus),InspectionRate=avg(m.InspectionRate)," &
            "OvertimeM=sum(m.OvertimeM),ForceBonus=sum(m.ForceBonus),Bonus=sum(m.Bonus),Ppay=sum(m.Ppay),Fcard=isnull(sum(c.Fcard),0),Fcolthes=isnull(sum(c.Fcolthes),0)," &
            "Meals=isnull(sum(c.Meals),0),cabinet=isnull(sum(c.cabinet),0),CouplesRoom=isnull(sum(c.CouplesRoom),0),Absenteeism=isnull(sum(c.Absenteeism),0)," &
            "Late=isnull(sum(c.Late),0),NAttendance=isnull(sum(c.NAttendance),0),Fine=isnull(sum(c.Fine),0),SocialSecurity=isnull(sum(c.SocialSecurity),0)," &
            "Ginsurance=isnull(sum(c.Ginsurance),0),Ucard=isnull(sum(c.Ucard),0),Tax=isnull(sum(c.Tax),0),Borrowing=isnull(sum(c.Borrowing),0),Other=isnull(sum(c.Other),0)," &
            "WTotal=isnull(sum(c.WTotal),0),Tpay=sum(m.Tpay),LastPpay=sum(m.LastPpay),m.DATE,Color=0 " &
            "from MonthlySalaryOfCadres m left join PayCharge c on c.CODE=m.CODE and c.Date=m.DATE where m.DATE=@p0 group by m.DEPT,m.DATE order by DEPTCODE", m)
    End Function

    Public Function Run(ByVal command As String, ByVal args() As String) As Boolean
        Select Case command
            Case "M1" ' M1 <month>
                Dim b As DataTable = CMonthly.GetBaseDataMonth(args(0))
                ' Nothing is passed as the first argument; the base table and the month are the
                ' only inputs supplied.
                Dim t As DataTable = CMonthly.GetOperateDate月薪(Nothing, b, args(0))
                Dim p As DataTable = CMonthly.TransTable月薪(t, args(0))
                ' In M1 and M2 the stored month is printed only after the insert, so the readback
                ' includes the new rows.
                CMonthly.InsertMonthlySalaryOfCadres月薪(args(0), p)
                Print("TransTable月薪", p)
                PrintStored(args(0))
            Case "M2" ' M2 <month> <code> <amount>
                ' M2 takes the employee code as the second argument and the amount as the third,
                ' parsed with CDbl.
                Dim t As DataTable = MakeSalary.GetBaseData獨立新增(args(1))
                Dim p As DataTable = CMonthly.TransTable月薪獨立新增(t, CDbl(args(2)), args(0))
                CMonthly.InsertMonthlySalaryOfCadres月薪獨立新增(args(0), p)
                Print("TransTable月薪獨立新增", p)
                PrintStored(args(0))
            Case "M3" ' M3 <month>
                Dim t As DataTable = CMonthly.GetBpaidWorkTable定薪(args(0))
                ' The update runs before the table is printed, and the PayCharge Tax and WTotal
                ' readback follows the stored rows.
                CMonthly.SetUpdateMonthlyWork(t)
                Print("GetBpaidWorkTable定薪", t)
                PrintStored(args(0))
                Print("PayCharge " & args(0), Query(PayrollDataAccess.connstrASO, "select CODE,Tax,WTotal from PayCharge where Date=@p0 order by CODE", args(0)))
            Case "M4" ' M4 <month>
                ' M4 hands Trans部門月薪總和 the department summary read fresh from the stored month.
                Print("Trans部門月薪總和", CMonthly.Trans部門月薪總和(Summary(args(0)), args(0)))
            Case Else
                Return False
        End Select
        Return True
    End Function
End Module
