' Commands of the checks and shared data-access jobs (V1, V2, P1 to P5).
Public Module Checks
    Public Function Run(ByVal command As String, ByVal args() As String) As Boolean
        Select Case command
            Case "V1" ' V1 <m>
                Print("GET應出勤天數(" & args(0) & ")", Verification.GET應出勤天數(args(0)))
            Case "V2" ' V2 <m>
                Print("GET手工人員資料(" & args(0) & ")", Verification.GET手工人員資料(args(0)))
            Case "P1" ' P1 <ip>
                Print("CheckClientIP(" & args(0) & ")", PayrollDataAccess.CheckClientIP(args(0)))
            Case "P2" ' P2 <m>
                Dim leavers As DataTable = PayrollDataAccess.抓取當月離職人員(args(0))
                Print("抓取當月離職人員(" & args(0) & ")", leavers)
                Print("GetCode離職人員", PayrollDataAccess.GetCode離職人員(leavers, PayrollDataAccess.GetTable人員狀態(args(0))))
            Case "P3" ' P3 <m>
                Print("抓取休假天數(" & args(0) & ")", PayrollDataAccess.抓取休假天數(args(0)))
                ' The page's grid of the month's charges, with its LeaveDate column.
                Dim charges As DataTable = Query(PayrollDataAccess.connstrASO, "SELECT Code, Name, WTotal, LeaveDate FROM PayCharge WHERE Date = @p0 ORDER BY Code", args(0))
                Print("TransADD休假天數", PayrollDataAccess.TransADD休假天數(charges, args(0)))
                ' The page's grid of the month's personal leave records.
                Dim first As Date = PayrollDataAccess.RePlaceDate(args(0))
                Dim leaves As DataTable = Query(PayrollDataAccess.connstr, "SELECT Code = E.Code, name = E.Name, Dept = D.Name, sZhiWu = ZW.Name, q0date = Q.Q0Date, q1date = Q.Q1Date, Qqdays = Q.QqDays FROM Kq_Qqdj Q INNER JOIN ZlEmployee E ON Q.EmpID = E.ID LEFT JOIN ZlDept D ON E.Dept = D.Code LEFT JOIN E_ZhiWu ZW ON E.ZhiWu = ZW.Code WHERE Q.QqType = 'G_shiJ' AND Q.Q0Date >= @p0 AND Q.Q0Date < @p1 ORDER BY E.Code, Q.Q0Date", first, first.AddMonths(1))
                Print("TransADD人員資訊", PayrollDataAccess.TransADD人員資訊(leaves, args(0)))
            Case "P4-INSERT" ' P4-INSERT "<statement>"
                Print("SETValuesInsert", PayrollDataAccess.SETValuesInsert(args(0)))
            Case "P4-INSERT2" ' P4-INSERT2 "<statement>" (catalog TestTable2)
                Print("SETValuesInsertTestTable2", PayrollDataAccess.SETValuesInsertTestTable2(args(0)))
            Case "P4-UPDATE" ' P4-UPDATE "<statement>"
                Print("SETValuesUpdate", PayrollDataAccess.SETValuesUpdate(args(0)))
            Case "P4-DELETE" ' P4-DELETE "<statement>"
                Print("SETValuesDelete", PayrollDataAccess.SETValuesDelete(args(0)))
            Case "P4-FIND" ' P4-FIND <code> <table> <m>
                Print("FindCreated", PayrollDataAccess.FindCreated(args(0), args(1), args(2)))
            Case "P4-FINDNODATE" ' P4-FINDNODATE <code> <table> "<and condition>"
                Print("FindCreatedNoDate", PayrollDataAccess.FindCreatedNoDate(args(0), args(1), args(2)))
            Case "P4-FINDNOCODE" ' P4-FINDNOCODE <table> "<condition>"
                Print("FindCreatedNoCode", PayrollDataAccess.FindCreatedNoCode(args(0), args(1)))
            Case "P4-CODES" ' P4-CODES <table> <m>
                Print("GetTmpCode工號", PayrollDataAccess.GetTmpCode工號(args(0), args(1)))
            Case "P4-ASO" ' P4-ASO "<select>"
                Print("GetTmpTable未處理", PayrollDataAccess.GetTmpTable未處理(args(0)))
            Case "P4-XYHR" ' P4-XYHR "<select>"
                Print("GetTmpTable未處理xyhr", PayrollDataAccess.GetTmpTable未處理xyhr(args(0)))
            Case "P5" ' P5 <rptPath> <m>: the month's manual workers' report handed to the report document
                Dim doc = PayrollDataAccess.GetReportDocument(args(0), Verification.GET手工人員資料(args(1)))
                Print("FileName", doc.FileName)
                Print("DataSource", doc.DataSource)
            Case Else
                Return False
        End Select
        Return True
    End Function
End Module
