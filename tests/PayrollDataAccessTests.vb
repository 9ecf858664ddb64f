Imports System.Data.SqlClient

Public Class PayrollDataAccessTests
    Private Shared Sub Execute(ByVal connection As String, ByVal sql As String, ParamArray values() As Object)
        Using conn As New SqlConnection(Configuration.ConfigurationManager.ConnectionStrings(connection).ConnectionString)
            conn.Open()
            Using cmd As New SqlCommand(sql, conn)
                For i As Integer = 0 To values.Length - 1
                    cmd.Parameters.AddWithValue("@p" & i, values(i))
                Next
                cmd.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    <Fact>
    Public Sub P1_CheckClientIP_admits_a_registered_address_only()
        StandIn.Start("ASO=access_aso.sql")
        Assert.True(PayrollDataAccess.CheckClientIP("192.168.5.5"))
        Assert.False(PayrollDataAccess.CheckClientIP("192.168.5.6"))
        Assert.False(PayrollDataAccess.CheckClientIP("10.0.0.9"))
    End Sub

    <Fact>
    Public Sub GetBasePaid_takes_the_newest_base_pay_in_force_for_the_month()
        StandIn.Start()
        Execute("ASOConnectionString2", "INSERT INTO CardCheck (Type, CardOnOff, Note) VALUES (@p0, @p1, @p2)", "基本薪資", 1500, "201801")
        Execute("ASOConnectionString2", "INSERT INTO CardCheck (Type, CardOnOff, Note) VALUES (@p0, @p1, @p2)", "基本薪資", 1720, "201903")
        Execute("ASOConnectionString2", "INSERT INTO CardCheck (Type, CardOnOff, Note) VALUES (@p0, @p1, @p2)", "基本薪資", 1900, "202001")
        Assert.Equal(1720, PayrollDataAccess.GetBasePaid("201905"))
    End Sub

    <Fact>
    Public Sub Reads_the_HR_and_the_ASO_database()
        StandIn.Start()
        Execute("XyHrConnectionString", "INSERT INTO ZlEmployee (ID, Code, Name, Dept, State) VALUES (1, 'A001', @p0, '6201', 1)", "王小明")
        Execute("XyHrConnectionString", "INSERT INTO Kq_Qqdj (EmpID, QqType, Q0Date, Q1Date, QqDays) VALUES (1, 'G_shiJ', @p0, @p1, 1.5)", New Date(2019, 5, 6), New Date(2019, 5, 7))
        Execute("XyHrConnectionString", "INSERT INTO Kq_Qqdj (EmpID, QqType, Q0Date, Q1Date, QqDays) VALUES (1, 'G_shiJ', @p0, @p1, 2)", New Date(2019, 5, 20), New Date(2019, 5, 21))
        Execute("XyHrConnectionString", "INSERT INTO Kq_Qqdj (EmpID, QqType, Q0Date, Q1Date, QqDays) VALUES (1, 'G_shiJ', @p0, @p1, 3)", New Date(2019, 6, 3), New Date(2019, 6, 5))
        Execute("ASOConnectionString2", "INSERT INTO ManualModifyPrice (code, EditH, date) VALUES ('A001', 120.5, '201905')")
        Execute("ASOConnectionString2", "INSERT INTO ManualModifyPrice (code, EditH, date) VALUES ('A002', 80, '201904')")

        Dim leave As DataTable = PayrollDataAccess.抓取休假天數("201905")
        Assert.Equal(1, leave.Rows.Count)
        Assert.Equal("A001", leave.Rows(0)("CODE"))
        Assert.Equal(3.5, CDbl(leave.Rows(0)("Day")))

        Dim edits As DataTable = PayrollDataAccess.Get應發調整("201905")
        Assert.Equal(1, edits.Rows.Count)
        Assert.Equal(120.5, CDbl(edits.Rows(0)("EditH")))
    End Sub
End Class
