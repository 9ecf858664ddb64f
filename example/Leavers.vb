' Commands of the Leavers jobs (S1 to S3): one leaver's final pay for the month and the month before,
' merged into two rows and handed to the report document.
Public Module Leavers
    Public Function Run(ByVal command As String, ByVal args() As String) As Boolean
        Select Case command
            ' The empty case only lets these three commands through; any other command returns
            ' False before args is read.
            Case "S1", "S2", "S3" ' S1|S2|S3 <month> <code> <report file>
            Case Else
                Return False
        End Select
        Dim m As String = args(0)
        ' The month before m, used for the second row of each merged table.
        Dim last As String = PayrollDataAccess.TransLastDate(m, -1)
        ' The code is spliced into SQL text with each single quote doubled: a code A'1 gives " and
        ' Q.Code='A''1'".
        Dim who As String = " and Q.Code='" & args(1).Replace("'", "''") & "'"
        Dim merged As DataTable
        Select Case command
            ' All three branches share one shape: a single base table serves both months, and each
            ' month's pay table then feeds its own deductions, with True marking the current month
            ' and False the month before.
            Case "S1"
                Dim t As DataTable = CSeparationWage.GetBaseData(m, who)
                Dim pay As DataTable = CSeparationWage.TransTable離職計薪(t, True, m)
                Dim payLast As DataTable = CSeparationWage.TransTable離職計薪(t, False, last)
                merged = CSeparationWage.TransTableToMonthPiece(pay, CSeparationWage.TransTable離職扣款("計件", pay, True, m),
                    payLast, CSeparationWage.TransTable離職扣款("計件", payLast, False, last), m)
            Case "S2"
                Dim t As DataTable = CSeparationWage.GetBaseDataMonth(m, who)
                Dim pay As DataTable = CSeparationWage.TransTable離職月薪(t, m)
                Dim payLast As DataTable = CSeparationWage.TransTable離職月薪(t, last)
                merged = CSeparationWage.TransTableToMonth(pay, CSeparationWage.TransTable離職扣款("月薪", pay, True, m),
                    payLast, CSeparationWage.TransTable離職扣款("月薪", payLast, False, last), m)
            Case Else
                Dim t As DataTable = CSeparationWage.GetBaseDataValuebonus(m, who)
                Dim pay As DataTable = CSeparationWage.TransTable離職幹部(t, m)
                Dim payLast As DataTable = CSeparationWage.TransTable離職幹部(t, last)
                merged = CSeparationWage.TransTableToValuebonus(pay, CSeparationWage.TransTable離職扣款("幹部", pay, True, m),
                    payLast, CSeparationWage.TransTable離職扣款("幹部", payLast, False, last), m)
        End Select
        Print(command & " merged", merged)
        Dim report = CSeparationWage.GetReportDocument(args(2), merged)
        ' Prints True only when the report holds this same DataTable instance, since Is compares
        ' references.
        Print("report " & report.FileName & " holds the merged table", report.DataSource Is merged)
        Return True
    End Function
End Module
