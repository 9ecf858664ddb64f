' Commands of the Cadres jobs.
Public Module Cadres
    ' The cadres summary of a stored month, as the page's grid builds it: one row per department and
    ' rank, with the month's deductions (PayCharge) and manual edits (ManualModifyPrice) of its cadres.
    Public Function Summary(ByVal m As String) As DataTable
        Return Query(CCadres.connstrASO,
        "select seq=0, c.DEPT, job_type=c.JOB_TYPE, members=count(*), Fulldays=sum(c.Fulldays), Adays=sum(c.Adays), Arate=sum(c.Arate)," &
        " Bsalary=sum(c.Bsalary), Fbonus=sum(c.Fbonus), ARatePay=sum(c.ARatePay), AOvalue=sum(c.AOvalue), RateReached=sum(c.RateReached)," &
        " SValuebonus=sum(c.SValuebonus), MembersRatebonus=sum(c.MembersRatebonus), RateValuebonus=sum(c.RateValuebonus)," &
        " SixSoneQbonus=sum(c.SixSoneQbonus), HighestOvertime=sum(c.HighestOvertime), Smoney=sum(c.Smoney), LastPpay=sum(c.LastPpay)," &
        " Fcard=isnull(sum(p.Fcard),0), Fcolthes=isnull(sum(p.Fcolthes),0), Meals=isnull(sum(p.Meals),0), cabinet=isnull(sum(p.cabinet),0)," &
        " CouplesRoom=isnull(sum(p.CouplesRoom),0), Absenteeism=isnull(sum(p.Absenteeism),0), Late=isnull(sum(p.Late),0)," &
        " NAttendance=isnull(sum(p.NAttendance),0), Fine=isnull(sum(p.Fine),0), SocialSecurity=isnull(sum(p.SocialSecurity),0)," &
        " Ginsurance=isnull(sum(p.Ginsurance),0), Ucard=isnull(sum(p.Ucard),0), Tax=isnull(sum(p.Tax),0), Borrowing=isnull(sum(p.Borrowing),0)," &
        " Other=isnull(sum(p.Other),0), WTotal=isnull(sum(p.WTotal),0), Tpay=sum(c.TPay), EDITH=isnull(sum(m.EditH),0), c.DATE" &
        " from CadresValuebonus c left join PayCharge p on p.CODE = c.CODE and p.Date = c.DATE" &
        " left join ManualModifyPrice m on m.code = c.CODE and m.date = c.DATE" &
        " where c.DATE = @p0 group by c.DeptCode, c.DEPT, c.Job_TypeCode, c.JOB_TYPE, c.DATE order by c.DeptCode, c.Job_TypeCode", m)
    End Function

    Public Function Run(ByVal command As String, ByVal args() As String) As Boolean
        Select Case command
            Case "K1" ' K1 <month>: the month's cadres' value bonus, stored and read back
                Dim m As String = args(0)
                Dim r As DataTable = PayrollDataAccess.GetBaseCadresData(m, PayrollDataAccess.GetSpeciallyPersonnel(m, "1", "2"))
                Print("roster", r)
                CCadres.InsertCadresValuebonus幹部(m, CCadres.TransTable幹部(r, m))
                Print("CadresValuebonus " & m, CCadres.GetCadresTable(m))
            Case "K2" ' K2 <month>: rank totals appended to the stored month's cadres summary
                Dim m As String = args(0)
                Print("Trans部門幹部總和", CCadres.Trans部門幹部總和(Summary(m), m))
            Case "K3" ' K3 <month> <code> <rank> <group code>: lookups on the stored month
                Dim m As String = args(0), code As String = args(1)
                Dim t As DataTable = CCadres.GetCadresTable(m)
                Dim groups As DataTable = CCadres.Get對應多組狀態(m)
                Print("C全部針車組長應發平均幹部(" & args(2) & ")", CCadres.C全部針車組長應發平均幹部(args(2), t))
                Print("Find應發調整幹部(Smoney)", CCadres.Find應發調整幹部(code, t, "Smoney"))
                Print("CAbsenteeismAndLate幹部(Absenteeism)", CCadres.CAbsenteeismAndLate幹部(code, m, "Absenteeism"))
                Print("CAbsenteeismAndLate幹部(Late)", CCadres.CAbsenteeismAndLate幹部(code, m, "Late"))
                Print("C幹部對應多個部門基礎資料幹部(Dept_code)", CCadres.C幹部對應多個部門基礎資料幹部(code, groups, "Dept_code"))
                Print("C部門產值幹部(" & args(3) & ")", CCadres.C部門產值幹部(args(3), CCadres.Get對應各組產值ASO(m)))
                Print("C幹部類別幹部(JOB_TYPE)", CCadres.C幹部類別幹部(code, t, "JOB_TYPE"))
                Print("C抓取其中一個組別幹部", CCadres.C抓取其中一個組別幹部(code, groups))
            Case Else
                Return False
        End Select
        Return True
    End Function
End Module
