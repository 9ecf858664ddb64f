' Works out system pay adjustments for one payroll date and stores them in SysAdjustment.
' TransADD微調資訊系統微調 tags each employee row as 針車 or 非針車 using PayrollDataAccess.TmpStr針車部門名稱. It
' then looks up a paid average and a target average from tables loaded by the 抓取 functions and
' Get幹部薪資基礎資料, and fills HandRate, FullDayAverage, StandardAverage, SysAdJust and ASmoney.
' InsertAdjustmentPPay系統微調 reads those same columns, so it expects a table already filled this
' way. All SQL is built as text, with SqlText doubling single quotes in quoted values.
Imports Microsoft.VisualBasic
Imports System.Web
Imports System.Web.UI
Imports System.Web.UI.WebControls
Imports System.Data.OleDb
Imports System.Data
Imports System.Web.Mail
Imports System.Net.Mail
Imports System.Math
Imports System.Globalization.CultureInfo

Public Class AdjustmentService
    ''' <summary>
    ''' Read once when the class is first used; every SqlDataSource query in this class runs on it.
    ''' </summary>
    Public Shared connstrASO As String = System.Configuration.ConfigurationManager.ConnectionStrings("ASOConnectionString2").ConnectionString

    Public Shared Sub InsertAdjustmentPPay系統微調(ByVal TmpTable2 As DataTable, ByVal Tmpdate As String)
        ' Without a date nothing is deleted or inserted.
        If Tmpdate = "" Then Exit Sub
        ' Clearing the date first makes a rerun replace that date's rows instead of adding to
        ' them.
        PayrollDataAccess.SETValuesDelete("Delete from SysAdjustment where date ='" & SqlText(Tmpdate) & "'")
        For i As Integer = 0 To TmpTable2.Rows.Count - 1
            ' A row is written only when FindCreated returns 0 for its code, this table and the
            ' date.
            If PayrollDataAccess.FindCreated(TmpTable2.Rows(i).Item("CODE").ToString, "SysAdjustment", Tmpdate) = 0 Then
                Dim strSQL As String = "INSERT INTO SysAdjustment(Dept,Code,Name,Job_type,Arate,State,Smoney,lastPpay,Adjust,SysAdJust,HandRate,ASmoney,FullDayAverage,StandardAverage,Date) values('"
                strSQL = strSQL & SqlText(TmpTable2.Rows(i).Item("DEPT")) & "','"
                strSQL = strSQL & SqlText(TmpTable2.Rows(i).Item("Code")) & "','"
                strSQL = strSQL & SqlText(TmpTable2.Rows(i).Item("Name")) & "','"
                strSQL = strSQL & SqlText(TmpTable2.Rows(i).Item("Job_type")) & "',"
                ' Numeric columns go in unquoted and unescaped, so each must hold a value whose
                ' text, in the current culture, is a valid number literal.
                strSQL = strSQL & TmpTable2.Rows(i).Item("Arate") & ",'"
                strSQL = strSQL & SqlText(TmpTable2.Rows(i).Item("State")) & "',"
                strSQL = strSQL & TmpTable2.Rows(i).Item("Smoney") & ","
                strSQL = strSQL & TmpTable2.Rows(i).Item("lastPpay") & ","
                strSQL = strSQL & TmpTable2.Rows(i).Item("Adjust") & ","
                strSQL = strSQL & TmpTable2.Rows(i).Item("SysAdJust") & ","
                strSQL = strSQL & TmpTable2.Rows(i).Item("HandRate") & ","
                strSQL = strSQL & TmpTable2.Rows(i).Item("ASmoney") & ","
                strSQL = strSQL & TmpTable2.Rows(i).Item("FullDayAverage") & ","
                strSQL = strSQL & TmpTable2.Rows(i).Item("StandardAverage") & ",'"
                strSQL &= SqlText(Tmpdate) & "')"
                ' Rows with an empty CODE produce no insert.
                If TmpTable2.Rows(i).Item("CODE").ToString <> "" Then PayrollDataAccess.SETValuesInsert(strSQL)
            End If
        Next
    End Sub

    Public Shared Function TransADD微調資訊系統微調(ByVal TmpView As DataTable, ByVal TmpDate As String, ByVal Tmp微調 As Double, ByVal Tmp幹部微調 As Double) As DataTable
        Dim i As Integer
        Dim TmpTable1 As New DataTable
        ' Each lookup table is loaded once per call and then scanned for every row.
        Dim Dt計薪應發 As DataTable = 抓取計薪應發平均(TmpDate)
        Dim Dt計薪期望值 As DataTable = 抓取計薪期望值平均(TmpDate)
        Dim Dt幹部應發 As DataTable = 抓取幹部應發平均(TmpDate) ' 抓全月幹部
        Dim Dt幹部基礎 As DataTable = Get幹部薪資基礎資料(TmpDate)
        ' TmpTable1 is the same object as TmpView, so the caller's table is changed in place and
        ' also returned.
        TmpTable1 = TmpView
        For i = 0 To TmpView.Rows.Count - 1
            ' InStr is a substring test on the list text. An empty DeptCode also counts as 針車,
            ' since InStr returns 1 for an empty search string.
            TmpTable1.Rows(i).Item("State") = IIf(InStr(PayrollDataAccess.TmpStr針車部門名稱, TmpView.Rows(i).Item("DeptCode").ToString.Trim) > 0, "針車", "非針車")
            TmpTable1.Rows(i).Item("Adjust") = 0
            ' 針車 team leaders. HandRate is 100 times the cadre factor, and a factor of 0 means 1;
            ' for example, 0.8 gives 80.
            If InStr(PayrollDataAccess.TmpStr針車部門名稱, TmpTable1.Rows(i).Item("DeptCode").ToString.Trim) > 0 And _
            InStr(TmpTable1.Rows(i).Item("job_type"), "組長") > 0 Then
                TmpTable1.Rows(i).Item("HandRate") = 100 * IIf(Tmp幹部微調 = 0, 1, Tmp幹部微調)
                ' 代理組長 also contains 組長, so acting leaders are a subset of this branch.
                If InStr(TmpTable1.Rows(i).Item("job_type"), "代理組長") > 0 Then
                    TmpTable1.Rows(i).Item("FullDayAverage") = (Find平均系統微調(TmpTable1.Rows(i).Item("Job_type"), Dt幹部應發) + Find平均系統微調(TmpTable1.Rows(i).Item("Job_type"), Dt幹部應發)) / 2 ' 同職稱應發平均數
                    ' The target comes from the JOB_TYPE_Ex column of the cadre spec row whose
                    ' JOB_TYPE matches.
                    TmpTable1.Rows(i).Item("StandardAverage") = C幹部薪資基礎資料系統微調(TmpTable1.Rows(i).Item("job_type"), Dt幹部基礎, "JOB_TYPE_Ex")
                    TmpTable1.Rows(i).Item("name") = TmpTable1.Rows(i).Item("name")
                    ' The shortfall is clamped at 0 before Arate scales it. For example, Standard
                    ' 30000, FullDay 28000, HandRate 80 and Arate 1 give 2000×80/100 = 1600; a
                    ' FullDay above Standard gives 0.
                    TmpTable1.Rows(i).Item("SysAdJust") = Math.Max((TmpTable1.Rows(i).Item("StandardAverage") - TmpTable1.Rows(i).Item("FullDayAverage")) * TmpTable1.Rows(i).Item("HandRate") / 100, 0) * TmpTable1.Rows(i).Item("Arate")
                    ' The adjusted pay is the base smoney plus the adjustment.
                    TmpTable1.Rows(i).Item("ASmoney") = TmpTable1.Rows(i).Item("smoney") + TmpTable1.Rows(i).Item("SysAdJust")
                Else
                    TmpTable1.Rows(i).Item("FullDayAverage") = Find平均系統微調(TmpTable1.Rows(i).Item("Job_type"), Dt幹部應發) ' 現工現料應發平均數 
                    TmpTable1.Rows(i).Item("StandardAverage") = C幹部薪資基礎資料系統微調(TmpTable1.Rows(i).Item("job_type"), Dt幹部基礎, "JOB_TYPE_Ex")
                    TmpTable1.Rows(i).Item("name") = TmpTable1.Rows(i).Item("name")
                    TmpTable1.Rows(i).Item("SysAdJust") = Math.Max((TmpTable1.Rows(i).Item("StandardAverage") - TmpTable1.Rows(i).Item("FullDayAverage")) * TmpTable1.Rows(i).Item("HandRate") / 100, 0) * TmpTable1.Rows(i).Item("Arate")
                    TmpTable1.Rows(i).Item("ASmoney") = TmpTable1.Rows(i).Item("smoney") + TmpTable1.Rows(i).Item("SysAdJust")
                End If
            ElseIf InStr(TmpTable1.Rows(i).Item("job_type").ToString.Trim, "組長") = 0 And InStr(TmpTable1.Rows(i).Item("job_type").ToString.Trim, "課長") = 0 Then '非幹部跟組長
                ' Same factor rule as for leaders, but using the general factor Tmp微調.
                TmpTable1.Rows(i).Item("HandRate") = 100 * IIf(Tmp微調 = 0, 1, Tmp微調)
                ' 針車 rows look up by job type and others by department. Find平均系統微調 also matches a
                ' table name found inside the key, so a Dept text containing 打釘 can hit the 打釘
                ' row.
                TmpTable1.Rows(i).Item("FullDayAverage") = Find平均系統微調(IIf(TmpTable1.Rows(i).Item("State") = "針車", TmpTable1.Rows(i).Item("Job_type"), TmpTable1.Rows(i).Item("Dept")), Dt計薪應發) '打釘的時候會抓到dept
                ' The same key against the expected-value table, so the paid and target averages
                ' describe the same group.
                TmpTable1.Rows(i).Item("StandardAverage") = Find平均系統微調(IIf(TmpTable1.Rows(i).Item("State") = "針車", TmpTable1.Rows(i).Item("Job_type"), TmpTable1.Rows(i).Item("Dept")), Dt計薪期望值)
                TmpTable1.Rows(i).Item("SysAdJust") = Math.Max((TmpTable1.Rows(i).Item("StandardAverage") - TmpTable1.Rows(i).Item("FullDayAverage")) * TmpTable1.Rows(i).Item("HandRate") / 100, 0) * TmpTable1.Rows(i).Item("Arate")
                TmpTable1.Rows(i).Item("ASmoney") = TmpTable1.Rows(i).Item("smoney") + TmpTable1.Rows(i).Item("SysAdJust")
            End If
        Next
        Return TmpTable1
    End Function

    ''' <summary>
    ''' ToTable with distinct set to True drops duplicate spec rows for the date.
    ''' </summary>
    Public Shared Function Get幹部薪資基礎資料(ByVal TmpDate As String) As DataTable
        Dim Dt幹部基礎 As DataTable
        Dim Sqldstmp As New SqlDataSource(connstrASO, "SELECT JOB_CODE,JOB_TYPE,HighestOvertime,Amountbonus,SValuebonusRate,MembersRatebonus,SixSoneQbonusRate,JOB_TYPE_Ex,CalculateType from CadresValuebonusSpec where Date = '" & SqlText(TmpDate) & "'")
        Dim dv As DataView = Sqldstmp.Select(New DataSourceSelectArguments)
        Dt幹部基礎 = dv.ToTable("test", True, "JOB_CODE", "JOB_TYPE", "HighestOvertime", "Amountbonus", "SValuebonusRate", "MembersRatebonus", "SixSoneQbonusRate", "JOB_TYPE_Ex", "CalculateType")
        Return Dt幹部基礎
    End Function

    ''' <summary>
    ''' Returns TmpField from the first row whose trimmed JOB_TYPE equals the argument. A blank or
    ''' null field gives 0, and no matching row also gives 0.
    ''' </summary>
    Public Shared Function C幹部薪資基礎資料系統微調(ByVal JOB_TYPE As String, ByVal TmpTable As DataTable, ByVal TmpField As String) As Double  '幹部基礎資料
        Dim i As Integer
        Dim Tmp基礎平均數 As Double
        For i = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(i).Item("JOB_TYPE").ToString.Trim = JOB_TYPE.Trim Then
                If TmpTable.Rows(i).Item(TmpField).ToString <> "" Then
                    Tmp基礎平均數 = TmpTable.Rows(i).Item(TmpField)
                    Return Tmp基礎平均數
                Else
                    Return 0
                End If
            End If
        Next
        Return Tmp基礎平均數
    End Function

    ''' <summary>
    ''' Scans rows in table order and the first match wins. A row matches when its name equals the
    ''' code or occurs inside it, so an empty name matches any non-empty code.
    ''' </summary>
    Public Shared Function Find平均系統微調(ByVal code As String, ByVal TmpTable As DataTable) As Double
        Dim i As Integer
        Dim Tmp平均值 As Double = 0
        For i = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(i).Item("name").ToString.Trim = code.Trim Or InStr(code.Trim, TmpTable.Rows(i).Item("name").ToString.Trim) > 0 Then
                If TmpTable.Rows(i).Item("money").ToString <> "" Then
                    Tmp平均值 = TmpTable.Rows(i).Item("money")
                    ' Format rounds to two decimals as text, which is converted back to Double on
                    ' return; for example, 1234.567 becomes 1234.57.
                    Return Format(Tmp平均值, "0.00")
                Else
                    Return 0
                End If
            End If
        Next
        Return Format(Tmp平均值, "0.00")
    End Function

    Public Shared Function 抓取幹部應發平均(ByVal TmpDate As String) As DataTable
        ' Averages smoney per job type over rows with arate of at least 1 in 針車 departments. The
        ' department list is spliced in raw, so it must already be a parenthesised SQL value list.
        Dim Sqldstmp8 As New SqlDataSource(connstrASO, "select name=job_type, money=sum(smoney)/count(job_type) from CadresValuebonus where arate >=1 and date = '" & SqlText(TmpDate) & "' and DeptCode in " & PayrollDataAccess.TmpStr針車部門名稱 & " group by job_type")
        Dim dv8 As DataView = Sqldstmp8.Select(New DataSourceSelectArguments)
        Dim Tmptable8 As DataTable = dv8.ToTable("test", True, "name", "money")
        Return Tmptable8
    End Function

    Public Shared Function 抓取計薪應發平均(ByVal TmpDate As String) As DataTable
        ' Unions three groups of version 2 rows with arate of at least 1: non-打釘 departments by
        ' Dept, 針車 departments by job type, and all 打釘 departments as one row named 打釘. Each money
        ' value is a group mean, and UNION drops duplicate name/money pairs.
        Dim Sqldstmp As New SqlDataSource(connstrASO, "select name=Dept,money=sum(smoney)/count(version) from PieceRateWorkers where arate >=1 and date = '" & SqlText(TmpDate) & "' and version = 2 and DeptCode not in " & PayrollDataAccess.TmpStr打釘部門名稱 & " group by dept union " &
                                          "select name=job_type ,money=sum(smoney)/count(version) from PieceRateWorkers where arate >=1 and date = '" & SqlText(TmpDate) & "' and version = 2 and DeptCode in " & PayrollDataAccess.TmpStr針車部門名稱 & " group by job_type union select name='打釘',money=sum(smoney)/count(version) from PieceRateWorkers where arate >=1 and date = '" & SqlText(TmpDate) & "' and version = 2 and DeptCode in " & PayrollDataAccess.TmpStr打釘部門名稱 & " group by date")
        Dim dv2 As DataView = Sqldstmp.Select(New DataSourceSelectArguments)
        Dim Tmptable1 As DataTable = dv2.ToTable("test", True, "name", "money")
        Return Tmptable1
    End Function

    Public Shared Function 抓取計薪期望值平均(ByVal TmpDate As String) As DataTable
        ' Same shape as 抓取計薪應發平均 but averages asvalue, so each key finds a matching target row.
        Dim Sqldstmp As New SqlDataSource(connstrASO, "select name=Dept,money=sum(asvalue)/count(version) from PieceRateWorkers where  arate >=1 and date = '" & SqlText(TmpDate) & "' and version = 2 and DeptCode not in " & PayrollDataAccess.TmpStr打釘部門名稱 & " group by dept union " &
                                          "select name=job_type ,money=sum(asvalue)/count(version) from PieceRateWorkers where arate >=1 and date = '" & SqlText(TmpDate) & "' and version = 2 and DeptCode in " & PayrollDataAccess.TmpStr針車部門名稱 & " group by job_type  union select name='打釘',money=sum(asvalue)/count(version) from PieceRateWorkers where arate >=1 and date = '" & SqlText(TmpDate) & "' and version = 2 and DeptCode in " & PayrollDataAccess.TmpStr打釘部門名稱 & " group by date")
        Dim dv As DataView = Sqldstmp.Select(New DataSourceSelectArguments)
        Dim Tmptable As DataTable = dv.ToTable("test", True, "name", "money")
        Return Tmptable
    End Function

    ''' <summary>
    ''' Doubles single quotes for use inside quoted SQL literals; Nothing becomes an empty string
    ''' through Convert.ToString.
    ''' </summary>
    Private Shared Function SqlText(ByVal Value As Object) As String
        Return Convert.ToString(Value).Replace("'", "''")
    End Function
End Class
