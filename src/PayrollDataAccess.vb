Imports System.Web.UI
Imports System.Web.UI.WebControls

''' <summary>
''' Shared helpers that run SQL against three configured databases and turn the results into
''' DataTables, strings or numbers for payroll pages. Period arguments named TmpDate are text whose
''' first six characters are a year and a month, such as "202403". The date helpers here depend on
''' that shape, and substring calls throw when the text is shorter.
''' </summary>
Public Class PayrollDataAccess
    ''' <summary>
    ''' The three connection strings are read once, when the class is first touched. If a configured
    ''' name is missing, the lookup returns Nothing and reading ConnectionString fails during type
    ''' initialization, so every member of the class becomes unusable. connstr serves the employee,
    ''' transfer and attendance tables (ZlEmployee, EmpDiaoZhi, Kq_*). connstrASO serves the payroll
    ''' result tables.
    ''' </summary>
    Public Shared connstr As String = System.Configuration.ConfigurationManager.ConnectionStrings("XyHrConnectionString").ConnectionString
    Public Shared connstrASO As String = System.Configuration.ConfigurationManager.ConnectionStrings("ASOConnectionString2").ConnectionString
    ''' <summary>
    ''' Only SETValuesInsertTestTable2 uses this connection.
    ''' </summary>
    Public Shared connstrTestTable2 As String = System.Configuration.ConfigurationManager.ConnectionStrings("TestTable2ConnectionString").ConnectionString
    ''' <summary>
    ''' State &lt; 9 is the active-employee filter shared by these queries; GetCode離職人員 looks for
    ''' State equal to 9, so the two sets never overlap.
    ''' </summary>
    Public Shared strSqlEmployee在職員工 As String = "SELECT Code, Name from ZlEmployee WHERE State<9"
    ''' <summary>
    ''' Both LEFT JOINs behave like inner joins here, because the WHERE clause requires E_ZhiWu.Name
    ''' to be non-null and ZlDept.LongName to differ from the literal. An employee without a
    ''' matching department or job row is therefore dropped.
    ''' </summary>
    Public Shared strSql在職人員的TABLE As String = "SELECT Q.Code, Q.Name ,Deptcode = ZlDept.code,Dept=ZlDept.LongName,TYPE=E_ZhiWu.Name,TYPECODE=E_ZhiWu.CODE FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu = E_ZhiWu.Code WHERE State<9 and E_ZhiWu.Name is not null and ZlDept.LongName <> '台幹'"
    ''' <summary>
    ''' These fields are ready-made parenthesised, quoted lists meant to follow an SQL IN directly.
    ''' Tmp計件部門名稱 is exactly TmpStr針車部門名稱 (identical to this list), then TmpStr團件部門名稱, then
    ''' TmpStr非針車部門名稱, written out in full, so a code changed in one list is not reflected in the
    ''' other.
    ''' </summary>
    Public Shared TmpStr針車部門 As String = "('6201','6202','6203','6205','6206','6207','6208','6209','6210','6211','6212')"
    Public Shared TmpStr團件部門名稱 As String = "('6306','6307','6308','6001')"

    Public Shared TmpStr非針車部門名稱 As String = "('6303','6110','6060','6006','6003','6008','6007','6302')"
    Public Shared TmpStr期望值調整部門 As String = "('6306','6307','6308','6001')"
    Public Shared Tmp計件部門名稱 As String = "('6201','6202','6203','6205','6206','6207','6208','6209','6210','6211','6212','6306','6307','6308','6001','6303','6110','6060','6006','6003','6008','6007','6302')"
    Public Shared TmpStr針車部門名稱 As String = "('6201','6202','6203','6205','6206','6207','6208','6209','6210','6211','6212')"
    Public Shared TmpStr打釘部門名稱 As String = "('6306','6307')"
    ''' <summary>
    ''' The join keeps only transfer rows whose department actually changed, and it has no date
    ''' limit. An employee with several such rows therefore appears several times, once with each
    ''' NewDept. An employee with none falls back to the department stored on ZlEmployee.
    ''' </summary>
    Public Shared strSqlEmployee所有在職人員和當月部門 As String = "select z.code,dept=isnull(e.NewDept,z.dept),z.ZhiWu from ZlEmployee as z left join EmpDiaoZhi as e on e.NewDept <> e.OldDept and e.newcode =z.code"
    Public Shared strSqlEmployee所有非驗廠人員 As String = "select code from ZlEmployee WHERE if_sc > 0 "
    Public Shared strSqlEmployee幹部針車名稱 As String = "('62008','62009','620014','620015')"
    Public Shared strSqlEmployee幹部非針車名稱 As String = "('6207','6201','620016','6301','6302','6303','6304','62004','6205','6206','6204','620017','6203','6305','6306','62014','118','620018','620020')"
    Public Shared strSqlEmployee幹部工種名稱 As String = "('6207','6201','620016','6301','6302','6303','6304','62004','6205','6206','6204','620017','6203','6305','6306','62007','62008','62009','62010','62013','62012','620014','620015','62014','118','620018','620019','620020')"

    '在職員工----------------------------
    Public Shared strSql多項在職人員資料件資 As String = "SELECT Q.Code,Q.Name,Dept=ZlDept.LongName,TYPE=E_ZhiWu.Name,Q.PyDate,PayType =(CASE jxfs WHEN 01 THEN '計件' ELSE '月薪'END) ,Dept2=ZlDept.Name,TYPECODE=E_ZhiWu.CODE,Job_TypeCode=E_ZhiWu.CODE,Deptcode=ZlDept.code FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu = E_ZhiWu.Code WHERE State < 9 and E_ZhiWu.Name is not null and ZlDept.LongName <> '台幹' and q.jxfs = 01"
    ''' <summary>
    ''' This text ends inside an open "(E_ZhiWu.Code in (...)" group. It only runs after a caller
    ''' appends more conditions and the closing parenthesis, as GetBaseCadresData does. Because jxfs
    ''' is fixed to 02 here, the CASE always yields its second literal.
    ''' </summary>
    Public Shared strSql多項在職人員資料幹部 As String = "SELECT Q.Code,Q.Name,Dept=ZlDept.LongName,TYPE=E_ZhiWu.Name,Q.PyDate,PayType =(CASE jxfs WHEN 01 THEN '計件' ELSE '月薪'END) ,Dept2=ZlDept.Name,TYPECODE=E_ZhiWu.CODE,Job_TypeCode=E_ZhiWu.CODE,Deptcode=ZlDept.code FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu = E_ZhiWu.Code WHERE State < 9 and E_ZhiWu.Name is not null and ZlDept.LongName <> '台幹' and q.jxfs = 02 and (E_ZhiWu.Code in" + strSqlEmployee幹部工種名稱
    ''' <summary>
    ''' This text ends with "inner join", so a table name and an ON clause must be appended before
    ''' it can run. PayType is a fixed literal here rather than being derived from jxfs.
    ''' </summary>
    Public Shared strSql由計件調月薪 As String = " SELECT Q.Code,Q.Name,Dept=ZlDept.LongName,TYPE=E_ZhiWu.Name,Q.PyDate,PayType =('計件') ,Dept2=ZlDept.Name,TYPECODE=E_ZhiWu.CODE,Job_TypeCode=E_ZhiWu.CODE,Deptcode=ZlDept.code FROM ZlEmployee Q LEFT JOIN ZlDept ON Q.Dept = ZlDept.Code LEFT JOIN E_ZhiWu ON Q.ZhiWu =E_ZhiWu.Code inner join "

    ''' <summary>
    ''' Every select parameter goes through this helper as a String. A Nothing value becomes "", and
    ''' ConvertEmptyStringToNull is switched off so that "" reaches SQL as an empty string and not
    ''' as NULL. A NULL parameter would never satisfy "=", whereas '' can match rows that store
    ''' empty text.
    ''' </summary>
    Private Shared Sub AddSelectValue(ByVal Source As SqlDataSource, ByVal Name As String, ByVal Value As String)
        If Value Is Nothing Then
            Value = ""
        End If
        Dim Param As New Parameter(Name, TypeCode.String, Value)
        Param.ConvertEmptyStringToNull = False
        Source.SelectParameters.Add(Param)
    End Sub

    ''' <summary>
    ''' Returns True when BASE_IP_Control has at least one row for the given IP under the fixed
    ''' group literal, and False when it has none.
    ''' </summary>
    Public Shared Function CheckClientIP(ByVal TmpIP As String) As Boolean
        Dim strSqlip As String = "select IP from BASE_IP_Control where GROUPCONTROL='薪資資料' and IP=@TmpIP"
        Dim Sqlip As New SqlDataSource(PayrollDataAccess.connstrASO, strSqlip)
        AddSelectValue(Sqlip, "TmpIP", TmpIP)
        Dim Dvip As System.Data.DataView
        Dvip = Sqlip.Select(New DataSourceSelectArguments())
        If Dvip.Count > 0 Then
            Return True
        Else
            Return False
        End If
    End Function
    ''' <summary>
    ''' Note is compared as text against TmpDate, and the rows are ordered by CardOnOff and not by
    ''' Note. The value read is therefore the largest CardOnOff among all rows whose Note sorts at
    ''' or before TmpDate. If no row qualifies, reading row 0 throws, so callers get an exception
    ''' instead of a default.
    ''' </summary>
    Public Shared Function GetBasePaid(ByVal TmpDate As String) As Integer
        Dim strCardCheck As String = "select CardOnOff,Note from CardCheck where Type='基本薪資' and Note<=@TmpDate order by CardOnOff DESC"
        Dim CardCheck As New SqlDataSource(PayrollDataAccess.connstrASO, strCardCheck)
        AddSelectValue(CardCheck, "TmpDate", TmpDate)
        Dim DvCardCheck As System.Data.DataView
        DvCardCheck = CardCheck.Select(New DataSourceSelectArguments())

        Return CInt(DvCardCheck(0)("CardOnOff"))
    End Function

    ''' <summary>
    ''' The query reads the whole of ZlEmployee and takes no input, so the result is every distinct
    ''' Code/State pair whatever arguments are passed.
    ''' </summary>
    Public Shared Function GetTable人員狀態(ByVal TmpDate As String, Optional ByVal TmpCode As String = Nothing) As DataTable
        Dim strKqjryg As String = "SELECT Code,state" & " FROM ZlEmployee"
        Dim Kqjryg As New SqlDataSource(PayrollDataAccess.connstr, strKqjryg)
        Dim Dvkqjryg As System.Data.DataView
        Dvkqjryg = Kqjryg.Select(New DataSourceSelectArguments())
        Return Dvkqjryg.ToTable("test", True, "Code", "State")
    End Function
    ''' <summary>
    ''' Builds a comma-separated, single-quoted code list for use inside SQL IN (...). The method
    ''' scans every pair of rows, so the cost is rows × rows. A code from the first table is added
    ''' when the second table has the same trimmed, non-empty code with State 9. For example, codes
    ''' A (State 9) and B (State 1) give "'A'". A code repeated in either table is added repeatedly.
    ''' i only flags whether anything has been added yet.
    ''' </summary>
    Public Shared Function GetCode離職人員(ByVal TmpTable資料庫 As DataTable, ByVal TmpTableASO As DataTable) As String
        Dim i, j, P As Integer
        Dim TmpStr As String = ""
        i = 1
        For j = 0 To TmpTable資料庫.Rows.Count - 1
            For P = 0 To TmpTableASO.Rows.Count - 1
                If TmpTable資料庫.Rows(j).Item("Code").ToString.Trim = TmpTableASO.Rows(P).Item("Code").ToString.Trim And TmpTable資料庫.Rows(j).Item("Code").ToString.Trim <> "" Then
                    ' The State text is compared with the number 9, which converts it to a number.
                    ' A State that is blank or non-numeric therefore throws instead of simply
                    ' failing to match.
                    If TmpTableASO.Rows(P).Item("State").ToString.Trim = 9 Then
                        If i = 1 Then
                            TmpStr = TmpStr & "'" & TmpTable資料庫.Rows(j).Item("Code").ToString.Trim & "'"
                            i = i + 1
                        Else
                            TmpStr = TmpStr & ",'" & TmpTable資料庫.Rows(j).Item("Code").ToString.Trim & "'"
                        End If
                    End If
                End If
            Next
        Next
        ' With no matches the result is "''", so a caller writing IN (...) still gets valid SQL
        ' that matches nothing real.
        If i = 1 Then
            Return "''"
        Else
            Return TmpStr
        End If
    End Function
    ''' <summary>
    ''' Returns the codes of employees whose lzdate falls in a two-month window, each paired with a
    ''' constant STATE of 9, which is the shape GetCode離職人員 reads. For "202403" the start is the
    ''' Date 2024/3/1, converted to text in the current culture's date format. The end is
    ''' GetPayDate("202404"), which is "2024-04-30".
    ''' </summary>
    Public Shared Function 抓取當月離職人員(ByVal TmpDate As String) As DataTable
        Dim strKqjryg As String = "SELECT Code,STATE=9 FROM ZlEmployee " & "where lzdate between '" & PayrollDataAccess.RePlaceDate(TmpDate) & "' and " & "'" & GetPayDate(TransLastDate(TmpDate, 1)) & "'"
        Dim Kqjryg As New SqlDataSource(PayrollDataAccess.connstr, strKqjryg)
        Dim Dvkqjryg As System.Data.DataView
        Dvkqjryg = Kqjryg.Select(New DataSourceSelectArguments())
        Return Dvkqjryg.ToTable
    End Function
    Public Shared Function GetTmpCode工號(ByVal TmpTable As String, ByVal TmpDate As String) As DataTable
        ' TmpTable is placed into the SQL as a table name, so it must name an existing table that
        ' has code, name, dept and date columns.
        Dim strCardCheck As String = "select distinct code,name,dept from " & TmpTable & " where date=@TmpDate"
        Dim CardCheck As New SqlDataSource(PayrollDataAccess.connstrASO, strCardCheck)
        AddSelectValue(CardCheck, "TmpDate", TmpDate)
        Dim DvCardCheck As System.Data.DataView
        DvCardCheck = CardCheck.Select(New DataSourceSelectArguments())
        Return DvCardCheck.ToTable("test", True, "code", "name", "dept")
    End Function
    ''' <summary>
    ''' These four methods run one raw statement on connstrASO and return the Boolean outcome
    ''' converted to the String "True" or "False". Any exception is written to Trace and becomes
    ''' "False", so callers only learn whether the statement failed, not why.
    ''' </summary>
    Public Shared Function SETValuesInsert(ByVal strSQL As String) As String
        Try
            Dim srcStatement As SqlDataSource
            srcStatement = New SqlDataSource(PayrollDataAccess.connstrASO, "")
            srcStatement.InsertCommand = strSQL
            srcStatement.Insert()
            Return True
        Catch ex As Exception
            System.Diagnostics.Trace.WriteLine("SetLeaveIdClosed:" & ex.Message)
            Return False
        End Try
    End Function

    Public Shared Function SETValuesInsertTestTable2(ByVal strSQL As String) As String
        Try
            Dim srcStatement As SqlDataSource
            srcStatement = New SqlDataSource(PayrollDataAccess.connstrTestTable2, "")
            srcStatement.InsertCommand = strSQL
            srcStatement.Insert()
            Return True
        Catch ex As Exception
            System.Diagnostics.Trace.WriteLine("SetLeaveIdClosed:" & ex.Message)
            Return False
        End Try
    End Function
    Public Shared Function SETValuesUpdate(ByVal strSQL As String) As String
        Try
            Dim srcStatement As SqlDataSource
            srcStatement = New SqlDataSource(PayrollDataAccess.connstrASO, "")
            srcStatement.UpdateCommand = strSQL
            srcStatement.Update()
            Return True
        Catch ex As Exception
            System.Diagnostics.Trace.WriteLine("SetLeaveIdClosed:" & ex.Message)
            Return False
        End Try
    End Function
    Public Shared Function SETValuesDelete(ByVal strSQL As String) As String
        Try
            Dim srcStatement As SqlDataSource
            srcStatement = New SqlDataSource(PayrollDataAccess.connstrASO, "")
            srcStatement.DeleteCommand = strSQL
            srcStatement.Delete()
            Return True
        Catch ex As Exception
            System.Diagnostics.Trace.WriteLine("SetLeaveIdClosed:" & ex.Message)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Unlike the SETValues helpers, this runs the statement with real SqlParameters on its own
    ''' connection, which the Using blocks dispose. Exceptions are not caught and reach the caller.
    ''' </summary>
    Public Shared Sub ExecuteCommand(ByVal strSQL As String, ByVal ParamArray TmpParameters() As SqlParameter)
        Using TmpConnection As New SqlConnection(PayrollDataAccess.connstrASO)
            Using TmpCommand As New SqlCommand(strSQL, TmpConnection)
                TmpCommand.Parameters.AddRange(TmpParameters)
                TmpConnection.Open()
                TmpCommand.ExecuteNonQuery()
            End Using
        End Using
    End Sub
    ''' <summary>
    ''' Returns the number of rows in TmpTable for the given code and date, which is 0 when there
    ''' are none. Both branches return the count. All columns are fetched only to be counted.
    ''' </summary>
    Public Shared Function FindCreated(ByVal Code As String, ByVal TmpTable As String, ByVal Tmpdate As String) As Integer
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstrASO, "select * from " & TmpTable & " where  code =@Code and date =@Tmpdate")
        AddSelectValue(Sql, "Code", Code)
        AddSelectValue(Sql, "Tmpdate", Tmpdate)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            Return Dv.Count
        Else
            Return 0
        End If
    End Function
    Public Shared Function FindCreatedNoDate(ByVal Code As String, ByVal TmpTable As String, ByVal TmpSql As String) As Integer
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstrASO, "select * from " & TmpTable & " where  code =@Code" & TmpSql)
        AddSelectValue(Sql, "Code", Code)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            Return Dv.Count
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' TmpSql is the entire WHERE condition. An empty string leaves a bare "where" and the query
    ''' fails.
    ''' </summary>
    Public Shared Function FindCreatedNoCode(ByVal TmpTable As String, ByVal TmpSql As String) As Integer
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstrASO, "select * from " & TmpTable & " where " & TmpSql)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            Return Dv.Count
        Else
            Return 0
        End If
    End Function
    ''' <summary>
    ''' Turns the yyyyMM prefix into the first day of that month. For "202403", CInt("03") gives 3,
    ''' the text becomes "2024/3/1", and CDate parses it using the current culture. Any characters
    ''' after the sixth are ignored.
    ''' </summary>
    Public Shared Function RePlaceDate(ByVal TmpDate As String) As Date
        Dim Tmpdate2 As String

        Tmpdate2 = TmpDate.Substring(0, 4) & "/" & CType(CInt(TmpDate.Substring(4, 2)), String) & "/1"
        RePlaceDate = CDate(Tmpdate2)
    End Function

    ''' <summary>
    ''' Shifts a yyyyMM period by whole months; a negative value moves backwards. For ("202401",
    ''' -1), the month start 2024/1/1 becomes 2023/12/1, and the result is "202312". AddMonths takes
    ''' an Integer, so a fractional Double is rounded.
    ''' </summary>
    Public Shared Function TransLastDate(ByVal TmpDate As String, ByVal TmpSubtraction As Double) As String
        Dim Tmpdate3 As Date
        Dim Tmpdate4 As String = ""

        Tmpdate3 = RePlaceDate(TmpDate)
        Tmpdate4 = Format(Tmpdate3.AddMonths(TmpSubtraction), "yyyyMM")
        Return Tmpdate4
    End Function
    ''' <summary>
    ''' Same month shift as TransLastDate, but only the year is kept. ("202401", -1) gives "2023".
    ''' </summary>
    Public Shared Function TransLastyear(ByVal TmpDate As String, ByVal TmpSubtraction As Double) As String
        Dim Tmpdate3 As Date
        Dim Tmpdate4 As String = ""

        Tmpdate3 = RePlaceDate(TmpDate)
        Tmpdate4 = Format(Tmpdate3.AddMonths(TmpSubtraction), "yyyy")
        Return Tmpdate4
    End Function
    ''' <summary>
    ''' Returns the first day of the shifted month as a Date. The formatted text is converted back
    ''' to Date implicitly, which relies on the culture being able to parse it. ("202403", 2) gives
    ''' 2024/05/01.
    ''' </summary>
    Public Shared Function TransLastDateNO(ByVal TmpDate As String, ByVal TmpSubtraction As Double) As Date
        Dim Tmpdate3 As Date
        Dim Tmpdate4 As Date

        Tmpdate3 = RePlaceDate(TmpDate)
        Tmpdate4 = Format(Tmpdate3.AddMonths(TmpSubtraction), "yyyy/MM/dd")

        Return Tmpdate4
    End Function

    ''' <summary>
    ''' Builds the last calendar day of the period as "yyyy-MM-dd", keeping the two-digit month from
    ''' the input. "202402" gives "2024-02-29" and "202404" gives "2024-04-30".
    ''' </summary>
    Public Shared Function GetPayDate(ByVal TmpDate As String) As String
        Dim TmpTransLastDate As Date = CDate(TmpDate.Substring(0, 4) & "/" & TmpDate.Substring(4, 2) & "/1")
        Dim MyNumberOfDays As String = DateTime.DaysInMonth(TmpTransLastDate.Year.ToString.Trim, TmpTransLastDate.Month.ToString.Trim)
        Return TmpDate.Substring(0, 4) & "-" & TmpDate.Substring(4, 2) & "-" & CType(MyNumberOfDays, String)
    End Function
    ''' <summary>
    ''' Uses the same year and month as RePlaceDate, but the day comes from ReplaceDayByCode. This
    ''' gives each employee an individual cut-off date within the period.
    ''' </summary>
    Public Shared Function RePlaceDateByCode(ByVal Code As String, ByVal TmpDate As String) As Date
        RePlaceDateByCode = CDate(TmpDate.Substring(0, 4) & "/" & CType(CInt(TmpDate.Substring(4, 2)), String) & "/" & CType(ReplaceDayByCode(Code, TmpDate), String))
    End Function
    ''' <summary>
    ''' Looks for the employee's earliest transfer dated from the first of the period's month up to
    ''' and including the first of the month two later. It returns that transfer's day of month, or
    ''' 1 when there is none. For "202403" the window is 2024/03/01 to 2024/05/01, so a transfer on
    ''' April 10 yields 10, and RePlaceDateByCode then gives 2024/3/10.
    ''' </summary>
    Public Shared Function ReplaceDayByCode(ByVal Code As String, ByVal TmpDate As String) As Integer
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstr, "select day(fdate) as day from EmpDiaoZhi where fdate between '" & TransLastDateNO(TmpDate, 0) & "' and " & "'" & TransLastDateNO(TmpDate, 2) & "' and newcode=@Code order by fdate ASC")
        AddSelectValue(Sql, "Code", Code)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            Return CInt(Dv(0)("day"))
        Else
            Return 1
        End If

    End Function
    ''' <summary>
    ''' Shifts the employee-specific date by whole months while keeping its day, which AddMonths
    ''' clamps to the length of the target month. Each call runs the ReplaceDayByCode query.
    ''' </summary>
    Public Shared Function TransLastDateNOByCode(ByVal Code As String, ByVal TmpDate As String, ByVal TmpSubtraction As Double) As Date
        Dim Tmpdate3 As Date
        Dim Tmpdate4 As Date

        Tmpdate3 = RePlaceDateByCode(Code, TmpDate)
        Tmpdate4 = Format(Tmpdate3.AddMonths(TmpSubtraction), "yyyy/MM/dd")

        Return Tmpdate4
    End Function
    ''' <summary>
    ''' Sums the leave days of type 'G_shiJ' for each employee. A leave record counts when it starts
    ''' in the given month, or when its date range covers the first day of that month. A leave that
    ''' began in an earlier month is therefore included. Records with a null qqdays value are
    ''' excluded. The result has one row per code and name.
    ''' </summary>
    Public Shared Function 抓取休假天數(ByVal TmpDate As String) As DataTable
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstr, "SELECT  Code=E.Code,Name=E.Name,day=sum(q.qqdays) " & _
                                     "FROM Kq_Qqdj Q LEFT JOIN ZlEmployee E ON Q.EmpID = E.ID LEFT JOIN ZlDept D ON E.Dept=D.Code " & _
                                     "WHERE ((DATEPART(yyyy,Q.Q0Date) =" & CType(CInt(TmpDate.Substring(0, 4)), String) & " and DATEPART(MM,Q.Q0Date)=" & CType(CInt(TmpDate.Substring(4, 2)), String) & ") or " & _
                                     "(@FirstDay BETWEEN Q.Q0Date AND Q.Q1Date)) AND QqType = 'G_shiJ' and q.qqdays is not null group by E.Code,E.Name ORDER BY E.Code,E.Name")
        AddSelectValue(Sql, "FirstDay", TmpDate.Substring(0, 4) & "-" & TmpDate.Substring(4, 2) & "-01")
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        Return Dv.ToTable("test", True, "CODE", "Name", "Day")
    End Function
    Public Shared Function GetHire_Date2Data(ByVal Code As String, ByVal TmpHire_Date As String, ByVal TmpDate As String) As String
        ' The subquery takes each employee's latest fdate on or before the first of the period
        ' across all of that employee's transfer rows. The outer query then keeps that row only if
        ' it also changed the job. If the latest transfer changed something else, nothing matches
        ' and TmpHire_Date is returned unchanged.
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstr, "select * from EmpDiaoZhi dz where dz.NewZhiWu <> dz.OldZhiWu and dz.fdate = (select max(fdate) from EmpDiaoZhi where newcode = dz.newcode and fdate <= '" & TransLastDateNO(TmpDate, 0) & "') and dz.newcode =@Code order by dz.id desc")
        AddSelectValue(Sql, "Code", Code)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            Return Trim(Dv(0)("FDate")).ToString
        Else
            Return TmpHire_Date
        End If
    End Function
    '局本月部門反推
    Public Shared Function Get當月部門Data(ByVal Code As String, ByVal TmpDept As String, ByVal TmpDate As String) As String
        ' First step: take the latest transfer on or before the employee's cut-off date in this
        ' month; if it changed the department, that row's new department is in force now.
        ' Otherwise, look at the latest transfer up to one month later: if that changed the
        ' department, the old side of the move is the department held during this month. If
        ' neither applies, TmpDept is returned. Each TransLastDateNOByCode call adds one more
        ' query.
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstr, "select zl.name from EmpDiaoZhi dz left join ZlDept AS ZL ON dz.newDept = zl.code where dz.NewDept <> dz.OldDept and dz.fdate = (select max(fdate) from EmpDiaoZhi where newcode = dz.newcode and fdate <= '" & TransLastDateNOByCode(Code, TmpDate, 0) & "') and dz.newcode =@Code order by dz.id desc")
        AddSelectValue(Sql, "Code", Code)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            Return Trim(Dv(0)("name")).ToString
        Else
            Dim Sql2 As New SqlDataSource(PayrollDataAccess.connstr, "select zl.name from EmpDiaoZhi dz left join ZlDept AS ZL ON dz.oldDept = zl.code where dz.NewDept <> dz.OldDept and dz.fdate = (select max(fdate) from EmpDiaoZhi where newcode = dz.newcode and fdate <= '" & TransLastDateNOByCode(Code, TmpDate, 1) & "') and dz.newcode =@Code order by dz.id desc")
            AddSelectValue(Sql2, "Code", Code)
            Dim Dv2 As System.Data.DataView
            Dv2 = Sql2.Select(New DataSourceSelectArguments())
            If Dv2.Count > 0 Then
                Return Trim(Dv2(0)("name")).ToString
            Else
                Return TmpDept
            End If
        End If
    End Function
    '局本月部門反推
    Public Shared Function Get當月部門Code(ByVal Code As String, ByVal TmpDept As String, ByVal TmpDate As String) As String
        ' Follows the same two-step lookup as Get當月部門Data, but returns the department code
        ' (NewDept, or OldDept in the fallback step) instead of its name.
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstr, "select dz.NewDept from EmpDiaoZhi dz left join ZlDept AS ZL ON dz.NewDept = zl.code where dz.NewDept <> dz.OldDept and dz.fdate = (select max(fdate) from EmpDiaoZhi where newcode = dz.newcode and fdate <= '" & TransLastDateNOByCode(Code, TmpDate, 0) & "') and dz.newcode =@Code order by dz.id desc")
        AddSelectValue(Sql, "Code", Code)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            Return Trim(Dv(0)("NewDept")).ToString
        Else
            Dim Sql2 As New SqlDataSource(PayrollDataAccess.connstr, "select dz.oldDept from EmpDiaoZhi dz left join ZlDept AS ZL ON dz.oldDept = zl.code where dz.NewDept <> dz.OldDept and dz.fdate = (select max(fdate) from EmpDiaoZhi where newcode = dz.newcode and fdate <= '" & TransLastDateNOByCode(Code, TmpDate, 1) & "') and dz.newcode =@Code order by dz.id desc")
            AddSelectValue(Sql2, "Code", Code)
            Dim Dv2 As System.Data.DataView
            Dv2 = Sql2.Select(New DataSourceSelectArguments())
            If Dv2.Count > 0 Then
                Return Trim(Dv2(0)("oldDept")).ToString
            Else
                Return TmpDept
            End If
        End If
    End Function
    Public Shared Function Get當月部門LongData(ByVal Code As String, ByVal TmpDept As String, ByVal TmpDate As String) As String
        ' Follows the same two-step lookup as Get當月部門Data, but returns ZlDept.Longname.
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstr, "select zl.Longname from EmpDiaoZhi dz left join ZlDept AS ZL ON dz.NewDept = zl.code where dz.NewDept <> dz.OldDept and dz.fdate = (select max(fdate) from EmpDiaoZhi where newcode = dz.newcode and fdate <= '" & TransLastDateNOByCode(Code, TmpDate, 0) & "') and dz.newcode =@Code order by dz.id desc")
        AddSelectValue(Sql, "Code", Code)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            Return Trim(Dv(0)("Longname")).ToString
        Else
            Dim Sql2 As New SqlDataSource(PayrollDataAccess.connstr, "select zl.Longname from EmpDiaoZhi dz left join ZlDept AS ZL ON dz.oldDept = zl.code where dz.NewDept <> dz.OldDept and dz.fdate = (select max(fdate) from EmpDiaoZhi where newcode = dz.newcode and fdate <= '" & TransLastDateNOByCode(Code, TmpDate, 1) & "') and dz.newcode =@Code order by dz.id desc")
            AddSelectValue(Sql2, "Code", Code)
            Dim Dv2 As System.Data.DataView
            Dv2 = Sql2.Select(New DataSourceSelectArguments())
            If Dv2.Count > 0 Then
                Return Trim(Dv2(0)("Longname")).ToString
            Else
                Return TmpDept
            End If
        End If
    End Function
    '取當月職務*
    Public Shared Function GetJobTypeData(ByVal Code As String, ByVal TmpJob_Type As String, ByVal TmpDate As String) As String
        ' Follows the same two-step lookup for job changes (NewZhiWu <> OldZhiWu) and returns the
        ' job name. When no E_ZhiWu row matches, the joined name is NULL. Trim then cannot convert
        ' it, and the Try returns the passed-in job type instead.
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstr, "select NewZhiWu=zh2.name from EmpDiaoZhi dz left join E_ZhiWu as zh2 on dz.newzhiwu= zh2.code where dz.NewZhiWu <> dz.OldZhiWu and dz.fdate  = (select max(fdate) from EmpDiaoZhi where newcode = dz.newcode and fdate <= '" & TransLastDateNOByCode(Code, TmpDate, 0) & "') and dz.newcode =@Code order by dz.id desc")
        AddSelectValue(Sql, "Code", Code)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            Try
                Return Trim(Dv(0)("NewZhiWu")).ToString
            Catch ex As Exception
                Return TmpJob_Type
            End Try

        Else
            ' Joining on Oldzhiwu but keeping the alias NewZhiWu lets the read below use the same
            ' column name as the first step.
            Dim Sql2 As New SqlDataSource(PayrollDataAccess.connstr, "select NewZhiWu=zh2.name from EmpDiaoZhi dz left join E_ZhiWu as zh2 on dz.Oldzhiwu= zh2.code where dz.NewZhiWu <> dz.OldZhiWu and dz.fdate  = (select max(fdate) from EmpDiaoZhi where newcode = dz.newcode and fdate <= '" & TransLastDateNOByCode(Code, TmpDate, 1) & "') and dz.newcode =@Code order by dz.id desc")
            AddSelectValue(Sql2, "Code", Code)
            Dim Dv2 As System.Data.DataView
            Dv2 = Sql2.Select(New DataSourceSelectArguments())
            If Dv2.Count > 0 Then
                Return Trim(Dv2(0)("NewZhiWu")).ToString
            Else
                Return TmpJob_Type
            End If

        End If
    End Function

    Public Shared Function GetJobTypeCode(ByVal Code As String, ByVal TmpJob_Type As String, ByVal TmpDate As String) As String
        ' Follows the same two-step lookup as GetJobTypeData, but returns the job code straight
        ' from EmpDiaoZhi. The E_ZhiWu join does not affect the value returned.
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstr, "select dz.newzhiwu from EmpDiaoZhi dz left join E_ZhiWu as zh2 on dz.newzhiwu= zh2.code where dz.NewZhiWu <> dz.OldZhiWu and dz.fdate  = (select max(fdate) from EmpDiaoZhi where newcode = dz.newcode and fdate <= '" & TransLastDateNOByCode(Code, TmpDate, 0) & "') and dz.newcode =@Code order by dz.id desc")
        AddSelectValue(Sql, "Code", Code)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            Return Trim(Dv(0)("NewZhiWu")).ToString
        Else
            Dim Sql2 As New SqlDataSource(PayrollDataAccess.connstr, "select dz.Oldzhiwu from EmpDiaoZhi dz left join E_ZhiWu as zh2 on dz.Oldzhiwu= zh2.code where dz.NewZhiWu <> dz.OldZhiWu and dz.fdate  = (select max(fdate) from EmpDiaoZhi where newcode = dz.newcode and fdate <= '" & TransLastDateNOByCode(Code, TmpDate, 1) & "') and dz.newcode =@Code order by dz.id desc")
            AddSelectValue(Sql2, "Code", Code)
            Dim Dv2 As System.Data.DataView
            Dv2 = Sql2.Select(New DataSourceSelectArguments())
            If Dv2.Count > 0 Then
                Return Trim(Dv2(0)("Oldzhiwu")).ToString
            Else
                Return TmpJob_Type
            End If
        End If

    End Function
    ''' <summary>
    ''' Reads the previous period's payable amount for one employee. Three sources are combined:
    ''' version-2 piece-rate rows and CadresValuebonus rows (each plus any ManualModifyPrice EditH
    ''' adjustment), and MonthlySalaryOfCadres rows. The date columns are matched against yyyyMM
    ''' text; for "202403" that is '202402'. Only the first row of the union is read, and 0 is
    ''' returned when there is none.
    ''' </summary>
    Public Shared Function Get上月應發金額(ByVal TmpCode As String, ByVal TmpDate As String) As Double
        Dim Dv As System.Data.DataView
        Dim TmpRate As Double = 0
        Dim Tmpdate2 As String = TransLastDate(TmpDate, -1)
        Dim StrSql As String = "select p.code,ppay=p.smoney+isnull(m.EditH,0) from PieceRateWorkers as p left join ManualModifyPrice as m on p.code = m.code And p.date = m.date where p.version=2 and p.code = @TmpCode and p.date ='" & Tmpdate2 & "'" & _
                                " union select code,ppay from MonthlySalaryOfCadres  where code =@TmpCode and date ='" & Tmpdate2 & "'" & _
                                " union select p1.code,ppay=p1.Smoney+isnull(m.EditH,0) from CadresValuebonus as p1 left join ManualModifyPrice as m on p1.code = m.code And p1.date = m.date  where p1.code =@TmpCode and p1.date ='" & Tmpdate2 & "'"

        Dim Sql As New SqlDataSource(PayrollDataAccess.connstrASO, StrSql)
        AddSelectValue(Sql, "TmpCode", TmpCode)
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            TmpRate = CDbl(Dv(0)("PPay"))
        Else
            TmpRate = 0
        End If
        Return TmpRate
    End Function

    ''' <summary>
    ''' Returns the distinct code and EditH adjustment pairs for one period.
    ''' </summary>
    Public Shared Function Get應發調整(ByVal TmpDate As String) As DataTable

        Dim Sql As New SqlDataSource(PayrollDataAccess.connstrASO, "SELECT CODE,EditH FROM ManualModifyPrice where date =@TmpDate")
        AddSelectValue(Sql, "TmpDate", TmpDate)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        Return Dv.ToTable("test", True, "CODE", "EditH")
    End Function
    ''' <summary>
    ''' Returns the FullDay value of the first matching row, converted from text to Double, or 0
    ''' when the employee has no row for the period.
    ''' </summary>
    Public Shared Function GetFulldays(ByVal Code As String, ByVal TmpDate As String) As Double
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstrASO, "SELECT * FROM FullWorkDay where code =@Code and date =@TmpDate")
        AddSelectValue(Sql, "Code", Code)
        AddSelectValue(Sql, "TmpDate", TmpDate)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            Return CDbl(Trim(Dv(0)("FullDay")).ToString)
        Else
            Return 0

        End If
    End Function
    ''' <summary>
    ''' Returns a two-element list: index 0 is the month's total KgSj and index 1 is the total
    ''' ChiDaoCs. Each is either the trimmed text of the sum or the Integer 0, so callers must
    ''' convert before doing arithmetic. The final INNER JOINs drop employees whose department or
    ''' employee row does not match, and such employees get 0 and 0.
    ''' </summary>
    Public Shared Function GetAbsenteeismAndLate(ByVal Code As String, ByVal TmpDate As String) As System.Collections.ArrayList
        Dim Stat1 As String = "SELECT e.code,Name=E.Name,Dept=E.Dept,sZhiWu=ZW.Name,sDept=D.LongName,Q.ChiDaoCs,Q.KgSj FROM "
        Dim Stat2 As String = " (SELECT EmpID, ChiDaoCs =SUM(IsNull(ChiDaoCs,0)), KgSj =SUM(IsNull(KgSj,0))   " & _
                                "FROM Kq_ResultD Q INNER JOIN ZlEmployee E ON Q.EmpID = E.ID LEFT JOIN Kq_Bzdy B ON Q.BzdyID=B.ID " & _
                                " LEFT JOIN ZlDept D ON E.Dept = D.Code " & _
                                " WHERE DATEPART(yyyy,q.fdate) =" & CType(CInt(TmpDate.Substring(0, 4)), String) & " and DATEPART(MM,q.fdate)=" & CType(CInt(TmpDate.Substring(4, 2)), String) & " GROUP BY EmpID) as Q"
        Dim Stat3 As String = " INNER JOIN ZlEmployee E ON Q.EmpID = E.ID INNER JOIN ZlDept D ON E.Dept = D.Code LEFT JOIN E_ZhiWu ZW ON E.ZhiWu=ZW.Code"
        Dim AL As System.Collections.ArrayList = New System.Collections.ArrayList
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstr, Stat1 & Stat2 & Stat3 & " where e.code =@Code")
        AddSelectValue(Sql, "Code", Code)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            AL.Add(IIf(Trim(Dv(0)("KgSj").ToString) = "", 0, Trim(Dv(0)("KgSj").ToString)))
            AL.Add(IIf(Trim(Dv(0)("ChiDaoCs").ToString) = "", 0, Trim(Dv(0)("ChiDaoCs").ToString)))
        Else
            AL.Add(0)
            AL.Add(0)
        End If
        Return AL
    End Function
    ''' <summary>
    ''' Returns the holiday days of the month, each wrapped in its own commas. For holidays on the
    ''' 1st and 10th the result is ",1,,10,". A search for ",1," therefore cannot hit day 10. With
    ''' no holidays the result is "".
    ''' </summary>
    Public Shared Function Get國定假日(ByVal TmpDate As String) As String
        Dim Str1 As String = ""
        Dim i As Integer
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstrASO, "select date from NationalHolidays where DATEPART(yyyy,date) =" & CType(CInt(TmpDate.Substring(0, 4)), String) & " and DATEPART(MM,date)=" & CType(CInt(TmpDate.Substring(4, 2)), String))
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        For i = 0 To Dv.Count - 1
            Str1 = Str1 & "," & DatePart(DateInterval.Day, CDate(Dv(i)("date"))) & ","
        Next
        Return Str1
    End Function
    ''' <summary>
    ''' Lists the EmpIDs of transfers later in the same year, after the given month, whose pay
    ''' method moved from TmpOldJxfs to TmpNewJxfs. For example, "202403" with "01" and "02" covers
    ''' April to December 2024. Both pay-method codes are converted to Integer before being put into
    ''' the SQL, so non-numeric text throws. The result is a quoted comma list, or "''" when there
    ''' are none, ready for IN (...).
    ''' </summary>
    Public Shared Function GetSpeciallyPersonnel(ByVal TmpDate As String, ByVal TmpOldJxfs As String, ByVal TmpNewJxfs As String) As String
        Dim Str As String = "''"
        Dim i As Integer

        Dim Sql As New SqlDataSource(PayrollDataAccess.connstr, _
                                    "SELECT EmpID FROM [EmpDiaoZhi] " & _
                                    "WHERE YEAR(fDATE)=@Year AND MONTH(fDATE)>@Month AND [OldJxfs]=" & CType(CInt(TmpOldJxfs), String) & _
                                    " AND [NewJxfs]=" & CType(CInt(TmpNewJxfs), String) & "")
        AddSelectValue(Sql, "Year", TmpDate.Substring(0, 4))
        AddSelectValue(Sql, "Month", TmpDate.Substring(4, 2))
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        If Dv.Count > 0 Then
            For i = 0 To Dv.Count - 1
                If i = 0 Then
                    Str = "'" & Dv(i)(0) & "'"
                Else
                    Str = Str & ",'" & Dv(i)(0) & "'"
                End If
            Next
        End If
        Return Str
    End Function
    Public Shared Function GetBaseData(ByVal TmpDate As String, ByVal TmpType As String) As DataTable
        '抓取計件基本人員資料
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstrASO, "select " & _
                                     "Code,Name,TYPE,Job_TypeCode, Dept,Dept2," & _
                                     "TYPECODE=Job_TypeCode,Deptcode,PayType=Jxfs_Name,PyDate,Date " & _
                                     "from BasicPersonnelInformation " & _
                                     "where Jxfs_Name=@TmpType and date =@TmpDate")
        ' TmpType is trimmed before binding, because it must equal Jxfs_Name exactly.
        AddSelectValue(Sql, "TmpType", TmpType.ToString.Trim)
        AddSelectValue(Sql, "TmpDate", TmpDate)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        Return Dv.ToTable("test", True, "Code", "Name", "Dept", "TYPE", "PyDate", "PayType", "Dept2", "TYPECODE", "Job_TypeCode", "Deptcode")
    End Function
    Public Shared Function GetBaseData計薪(ByVal TmpDate As String) As DataTable
        '抓取計件基本人員資料
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstr, strSql多項在職人員資料件資 & " and Q.id in( select empid from GzJ_JjMx where DATEPART(yyyy,fdate) =" & CType(CInt(TmpDate.Substring(0, 4)), String) & " and DATEPART(MM,fdate)=" & CType(CInt(TmpDate.Substring(4, 2)), String) & ")")

        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        Return Dv.ToTable("test", True, "Code", "Name", "Dept", "TYPE", "PyDate", "PayType", "Dept2", "TYPECODE", "Job_TypeCode", "Deptcode")
    End Function
    Public Shared Function GetBaseCadresData(ByVal TmpDate As String, ByVal TmpID As String, Optional ByVal TmpStr As String = Nothing) As DataTable
        ' TmpStr is placed inside the still-open job-code group of strSql多項在職人員資料幹部. It must
        ' therefore be Nothing or begin with an SQL connective. The appended text closes both
        ' parentheses and then adds two limits: PyDate must be before the first of the next month
        ' (2024/04/01 for "202403"), and Q.ID must not be in TmpID. TmpID must be a non-empty
        ' comma list, because "Not in ()" is invalid SQL.
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstr, strSql多項在職人員資料幹部 + TmpStr + " or E_ZhiWu.Name in (select zh2.name from EmpDiaoZhi dz left join E_ZhiWu as zh2 on dz.newzhiwu= zh2.code where dz.NewZhiWu <> dz.OldZhiWu and dz.fdate  = (select max(fdate) from EmpDiaoZhi where newcode = dz.newcode and fdate <= '" & PayrollDataAccess.TransLastDateNO(TmpDate, 0) & "') and dz.newcode = Q.Code and zh2.Code in " & strSqlEmployee幹部工種名稱 & ")) and Q.PyDate <'" & TransLastDateNO(TmpDate, 1) & "' and Q.ID Not in (" & TmpID & ") order by dept")
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        Return Dv.ToTable("test", True, "Code", "Name", "Dept", "TYPE", "PyDate", "PayType", "Dept2", "TYPECODE", "Job_TypeCode", "DeptCode")
    End Function
    Public Shared Function Get各組對應課別(ByVal TmpDate As String) As DataTable

        ' Rows whose date is empty are returned for every period, together with the rows for the
        ' requested date.
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstrASO, "select BD_NAME,DEPT_CODE,DEPT_NAME,DEPT_LongNAME,BD_Short_NAME from DBDeptPeferenceSpec where date=@TmpDate or date=''")
        AddSelectValue(Sql, "TmpDate", TmpDate)
        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())
        Return Dv.ToTable("test", True, "BD_NAME", "DEPT_CODE", "DEPT_NAME", "DEPT_LongNAME", "BD_Short_NAME")
    End Function

    ''' <summary>
    ''' Returns each employee's pay net of PayCharge.wtotal from three sources. For the first two,
    ''' the inner join leaves out anyone without a PayCharge row. For CadresValuebonus, the left
    ''' join with isnull keeps such employees at their full Smoney. The union takes its column name
    ''' smoney from the first query and drops identical code/amount pairs.
    ''' </summary>
    Public Shared Function Get人員工資(ByVal strdate As String) As DataTable
        Dim strkqjr As String = "SELECT  a.CODE, smoney=(a.smoney-b.wtotal) FROM PieceRateWorkers as a inner join PayCharge as b on a.code=b.code and a.date=b.date where Version =3 and a.date = @strdate"

        Dim strKqyg As String = "select a.code,ppay=(a.ppay-b.wtotal) FROM MonthlySalaryOfCadres as a inner join PayCharge as b on a.code=b.code and a.date=b.date where a.date =@strdate"
        Dim strKqyg1 As String = "select a.code,smoney=(a.Smoney-isnull(b.wtotal,0)) FROM CadresValuebonus as a left join PayCharge as b on a.code=b.code and a.date=b.date where a.date =@strdate"
        Dim Sql As New SqlDataSource(PayrollDataAccess.connstrASO, strkqjr & " union " & strKqyg & " union " & strKqyg1)
        AddSelectValue(Sql, "strdate", strdate)

        Dim Dv As System.Data.DataView
        Dv = Sql.Select(New DataSourceSelectArguments())

        Return Dv.ToTable("test", True, "CODE", "smoney")
    End Function
    ''' <summary>
    ''' Divides Tmp1 by Tmp2 and rounds the result to two decimals through text. Zero in either
    ''' argument gives 0 without dividing. For example, 3 and 7 give "0.43", which becomes 0.43.
    ''' </summary>
    Public Shared Function Carate(ByVal Tmp1 As Double, ByVal Tmp2 As Double) As Double
        If Tmp1 = 0 Then
            Return 0
        ElseIf Tmp2 = 0 Then
            Return 0
        Else
            Carate = CDbl(Format(Tmp1 / Tmp2, "0.00"))
        End If
    End Function
    ''' <summary>
    ''' Scans every row and keeps the BD_name of the last row whose Dept_Code matches. However, the
    ''' first matching row with an empty BD_name returns "" at once. No match also gives "".
    ''' </summary>
    Public Shared Function C部門對應的課別(ByVal DeptCode As String, ByVal TmpTable As DataTable) As String
        Dim i As Integer
        Dim Tmp As String = ""
        For i = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(i).Item("Dept_Code").ToString.Trim = DeptCode.Trim Then
                If TmpTable.Rows(i).Item("BD_name").ToString <> "" Then
                    Tmp = TmpTable.Rows(i).Item("BD_name").ToString.Trim
                Else
                    Return ("")
                End If
            End If
        Next
        Return Tmp
    End Function

    ''' <summary>
    ''' The result is either the trimmed BD_name equal to BD_Name, or "". BD_Name is compared as
    ''' passed, untrimmed, so surrounding spaces in the argument prevent any match.
    ''' </summary>
    Public Shared Function C部門對應的課別計薪匯總(ByVal DeptCode As String, ByVal TmpTable As DataTable, ByVal BD_Name As String) As String
        Dim i As Integer
        Dim Tmp As String = ""
        For i = 0 To TmpTable.Rows.Count - 1
            If TmpTable.Rows(i).Item("Dept_Code").ToString.Trim = DeptCode.Trim And TmpTable.Rows(i).Item("BD_name").ToString.Trim = BD_Name Then
                If TmpTable.Rows(i).Item("BD_name").ToString <> "" Then
                    Tmp = TmpTable.Rows(i).Item("BD_name").ToString.Trim
                Else
                    Return ("")
                End If
            End If
        Next
        Return Tmp
    End Function

    ''' <summary>
    ''' Dt_Result refers to the same table as TmpView, so the caller's table is filled in place and
    ''' returned. TmpView must already have a LeaveDate column. The leave days come from the period
    ''' after TmpDate: for "202403" they come from "202404". Rows with a null Code are skipped.
    ''' </summary>
    Public Shared Function TransADD休假天數(ByVal TmpView As DataTable, ByVal TmpDate As String) As DataTable
        Dim i As Integer
        Dim Dt_Result As New DataTable
        Dim TmpTable休假天數 As DataTable = 抓取休假天數(TransLastDate(TmpDate, 1))

        Dt_Result = TmpView
        For i = 0 To TmpView.Rows.Count - 1
            If Dt_Result.Rows(i).Item("Code") IsNot DBNull.Value Then
                Dt_Result.Rows(i).Item("LeaveDate") = CDbl(PayrollDataAccess.Find休假天數(TmpView.Rows(i).Item("Code"), TmpTable休假天數))
            End If
        Next
        Return Dt_Result
    End Function
    ''' <summary>
    ''' Returns the Day of the first row whose code matches, rounded to two decimals. It returns 0
    ''' when that row's Day is empty or when no row matches.
    ''' </summary>
    Public Shared Function Find休假天數(ByVal code As String, ByVal TmpTable休假天數 As DataTable) As Double
        Dim i As Integer
        Dim TmpIR As Double = 0
        For i = 0 To TmpTable休假天數.Rows.Count - 1
            If TmpTable休假天數.Rows(i).Item("code").ToString.Trim = code.Trim Then
                If TmpTable休假天數.Rows(i).Item("Day").ToString <> "" Then
                    TmpIR = CDbl(TmpTable休假天數.Rows(i).Item("Day"))
                    Return CDbl(Format(TmpIR, "0.00"))
                Else
                    Return 0
                End If
            End If
        Next
        Return CDbl(Format(TmpIR, "0.00"))
    End Function

    ''' <summary>
    ''' Loads the report file at DatePath and binds it to TmpTable. The returned ReportDocument
    ''' holds the loaded report, and disposing it is left to the caller.
    ''' </summary>
    Public Shared Function GetReportDocument(ByVal DatePath As String, ByVal TmpTable As DataTable) As CrystalDecisions.CrystalReports.Engine.ReportDocument

        Dim rpt As New CrystalDecisions.CrystalReports.Engine.ReportDocument
        rpt.Load(DatePath)
        rpt.SetDataSource(TmpTable)
        Return rpt
    End Function
    ''' <summary>
    ''' Runs any SELECT text against the ASOConnectionString2 database, the same one connstrASO
    ''' reads, and returns all of its columns.
    ''' </summary>
    Public Shared Function GetTmpTable未處理(ByVal strA As String) As DataTable
        Dim Tmp未處理的table As New DataTable
        Dim SqlTmp未處理的table As SqlDataSource
        SqlTmp未處理的table = New SqlDataSource
        SqlTmp未處理的table.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("ASOConnectionString2").ToString
        SqlTmp未處理的table.SelectCommand = strA
        Tmp未處理的table = CType(SqlTmp未處理的table.Select(New System.Web.UI.DataSourceSelectArguments), System.Data.DataView).ToTable

        Return Tmp未處理的table
    End Function

    ''' <summary>
    ''' Same as GetTmpTable未處理, but it runs against the database named by xyhrConnectionString.
    ''' </summary>
    Public Shared Function GetTmpTable未處理xyhr(ByVal strA As String) As DataTable
        Dim Tmp未處理的table As New DataTable
        Dim SqlTmp未處理的table As SqlDataSource
        SqlTmp未處理的table = New SqlDataSource
        SqlTmp未處理的table.ConnectionString = System.Configuration.ConfigurationManager.ConnectionStrings("xyhrConnectionString").ToString
        SqlTmp未處理的table.SelectCommand = strA
        Tmp未處理的table = CType(SqlTmp未處理的table.Select(New System.Web.UI.DataSourceSelectArguments), System.Data.DataView).ToTable

        Return Tmp未處理的table
    End Function
    ''' <summary>
    ''' Builds a typed PayWorkLeave table from TmpView, which must have Code, name, Dept, sZhiWu,
    ''' q0date, q1date and Qqdays columns. Each row is added first and then removed if its salary
    ''' lookup yields 0. A lookup yields 0 when the code is missing from Get人員工資 or its net pay is
    ''' zero, so only employees with a non-zero amount remain.
    ''' </summary>
    Public Shared Function TransADD人員資訊(ByVal TmpView As DataTable, ByVal TmpDate As String) As DataTable
        Dim i As Integer
        Dim Dt_Result As New DataSet2.PayWorkLeaveDataTable
        Dim tmpTable獎金 As DataTable = Get人員工資(TmpDate)
        For i = 0 To TmpView.Rows.Count - 1
            Dt_Result.Rows.Add(Dt_Result.NewRow)
            Dt_Result.Rows(Dt_Result.Rows.Count - 1).Item("Code") = TmpView.Rows(i).Item("Code")
            Dt_Result.Rows(Dt_Result.Rows.Count - 1).Item("Name") = TmpView.Rows(i).Item("name")

            Dt_Result.Rows(Dt_Result.Rows.Count - 1).Item("Dept") = TmpView.Rows(i).Item("Dept")
            Dt_Result.Rows(Dt_Result.Rows.Count - 1).Item("sZhiWu") = TmpView.Rows(i).Item("sZhiWu")
            Dt_Result.Rows(Dt_Result.Rows.Count - 1).Item("q0date") = TmpView.Rows(i).Item("q0date")
            Dt_Result.Rows(Dt_Result.Rows.Count - 1).Item("q1date") = TmpView.Rows(i).Item("q1date")
            Dt_Result.Rows(Dt_Result.Rows.Count - 1).Item("Qqdays") = TmpView.Rows(i).Item("Qqdays")

            Dt_Result.Rows(Dt_Result.Rows.Count - 1).Item("smoney") = PayrollDataAccess.Find人員工資資訊(TmpView.Rows(i).Item("code"), tmpTable獎金, "smoney")
            If Dt_Result.Rows(Dt_Result.Rows.Count - 1).Item("smoney") = 0 Then
                Dt_Result.Rows.RemoveAt(Dt_Result.Rows.Count - 1)
            End If
        Next
        Return Dt_Result
    End Function
    ''' <summary>
    ''' Returns the value of TmpField from the last row whose code matches, converted to Double and
    ''' then to String. No match gives "0". The first matching row with an empty field returns "" at
    ''' once.
    ''' </summary>
    Public Shared Function Find人員工資資訊(ByVal code As String, ByVal TmpTable人員資料 As DataTable, ByVal TmpField As String) As String
        Dim i As Integer
        Dim TmpIR As Double = 0
        For i = 0 To TmpTable人員資料.Rows.Count - 1
            If TmpTable人員資料.Rows(i).Item("code").ToString.Trim = code.Trim Then
                If TmpTable人員資料.Rows(i).Item(TmpField).ToString <> "" Then
                    TmpIR = CDbl(TmpTable人員資料.Rows(i).Item(TmpField))

                Else
                    Return ("")
                End If
            End If

        Next
        Return TmpIR
    End Function
    ''' <summary>
    ''' Per department, counts and sums RateReached for the version-3 piece-rate rows of one period.
    ''' The column order (dept, Tcount, AMOUNT) matters, because SumIR and QT read the columns by
    ''' position.
    ''' </summary>
    Public Shared Function GET每組計件人員的人數和達成率加總(ByVal TextBox1 As String) As DataTable
        Dim sqlstr As String = "select dept ,Tcount=COUNT(RateReached),AMOUNT=sum(RateReached)  FROM PieceRateWorkers where date=@TextBox1 and Version=3 GROUP BY  dept  "
        Dim Dv As System.Data.DataView
        Dim sds As SqlDataSource = New SqlDataSource(PayrollDataAccess.connstrASO, sqlstr)
        AddSelectValue(sds, "TextBox1", TextBox1)
        Dv = sds.Select(New DataSourceSelectArguments())
        Dim dt As DataTable = Dv.ToTable
        Return dt
    End Function
    ''' <summary>
    ''' Returns column 2 (AMOUNT) of the last row whose first column equals the department, or ""
    ''' when none matches.
    ''' </summary>
    Public Shared Function SumIR(ByVal Detp As String, ByVal Tmptable As DataTable) As String
        Dim i As Integer
        Dim Tmp As String = ""
        For i = 0 To Tmptable.Rows.Count - 1
            If Tmptable.Rows(i).Item(0).ToString.Trim = Detp.ToString.Trim Then
                Tmp = Tmptable.Rows(i).Item(2).ToString
            End If
        Next
        Return Tmp
    End Function
    ''' <summary>
    ''' Returns column 1 (Tcount) of the last row whose first column equals the department, or ""
    ''' when none matches.
    ''' </summary>
    Public Shared Function QT(ByVal Detp As String, ByVal Tmptable As DataTable) As String
        Dim i As Integer
        Dim Tmp As String = ""
        For i = 0 To Tmptable.Rows.Count - 1
            If Tmptable.Rows(i).Item(0).ToString.Trim = Detp.ToString.Trim Then
                Tmp = Tmptable.Rows(i).Item(1).ToString
            End If
        Next
        Return Tmp
    End Function

End Class
