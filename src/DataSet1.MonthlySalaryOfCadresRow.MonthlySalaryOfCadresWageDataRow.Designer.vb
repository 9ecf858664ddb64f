Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MonthlySalaryOfCadresRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InspectionRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.InspectionRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'InspectionRate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.InspectionRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OvertimeM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.OvertimeMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'OvertimeM' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.OvertimeMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.BonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Bonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.BonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ppay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.PpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Ppay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.PpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.LastPpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'LastPpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.LastPpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.TpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Tpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.TpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'DATE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForceBonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.ForceBonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'ForceBonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.ForceBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'type' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PyDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.PyDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'PyDate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.PyDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.TypeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'TypeCode' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.TypeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeptCodeNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.DeptCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeptCodeNull()
            Me(Me.tableMonthlySalaryOfCadres.DeptCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPTNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.DEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPTNull()
            Me(Me.tableMonthlySalaryOfCadres.DEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableMonthlySalaryOfCadres.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODENull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODENull()
            Me(Me.tableMonthlySalaryOfCadres.CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob_TypeCodeNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.Job_TypeCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob_TypeCodeNull()
            Me(Me.tableMonthlySalaryOfCadres.Job_TypeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJOB_TYPENull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.JOB_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJOB_TYPENull()
            Me(Me.tableMonthlySalaryOfCadres.JOB_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHire_Date1Null() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.Hire_Date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHire_Date1Null()
            Me(Me.tableMonthlySalaryOfCadres.Hire_Date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHire_Date2Null() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.Hire_Date2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHire_Date2Null()
            Me(Me.tableMonthlySalaryOfCadres.Hire_Date2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayTypeNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.PayTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayTypeNull()
            Me(Me.tableMonthlySalaryOfCadres.PayTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFulldaysNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.FulldaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFulldaysNull()
            Me(Me.tableMonthlySalaryOfCadres.FulldaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdaysNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.AdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdaysNull()
            Me(Me.tableMonthlySalaryOfCadres.AdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssdaysNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.sdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsdaysNull()
            Me(Me.tableMonthlySalaryOfCadres.sdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArateNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.ArateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArateNull()
            Me(Me.tableMonthlySalaryOfCadres.ArateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBpaidNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.BpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBpaidNull()
            Me(Me.tableMonthlySalaryOfCadres.BpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsalaryNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.BsalaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsalaryNull()
            Me(Me.tableMonthlySalaryOfCadres.BsalaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFbonusNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.FbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFbonusNull()
            Me(Me.tableMonthlySalaryOfCadres.FbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDallowanceNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.DallowanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDallowanceNull()
            Me(Me.tableMonthlySalaryOfCadres.DallowanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObonusNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.ObonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObonusNull()
            Me(Me.tableMonthlySalaryOfCadres.ObonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInspectionRateNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.InspectionRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInspectionRateNull()
            Me(Me.tableMonthlySalaryOfCadres.InspectionRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOvertimeMNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.OvertimeMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOvertimeMNull()
            Me(Me.tableMonthlySalaryOfCadres.OvertimeMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBonusNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.BonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBonusNull()
            Me(Me.tableMonthlySalaryOfCadres.BonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPpayNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.PpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPpayNull()
            Me(Me.tableMonthlySalaryOfCadres.PpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPpayNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.LastPpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPpayNull()
            Me(Me.tableMonthlySalaryOfCadres.LastPpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpayNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.TpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpayNull()
            Me(Me.tableMonthlySalaryOfCadres.TpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DATENull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DATENull()
            Me(Me.tableMonthlySalaryOfCadres.DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForceBonusNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.ForceBonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForceBonusNull()
            Me(Me.tableMonthlySalaryOfCadres.ForceBonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tableMonthlySalaryOfCadres.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPyDateNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.PyDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPyDateNull()
            Me(Me.tableMonthlySalaryOfCadres.PyDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeCodeNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadres.TypeCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeCodeNull()
            Me(Me.tableMonthlySalaryOfCadres.TypeCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MonthlySalaryOfCadresWageDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableMonthlySalaryOfCadresWageData As MonthlySalaryOfCadresWageDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMonthlySalaryOfCadresWageData = CType(Me.Table,MonthlySalaryOfCadresWageDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQ() As Long
            Get
                Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.SEQColumn),Long)
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.SEQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.DEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'DEPT' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'NAME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'CODE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOB_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.JOB_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'JOB_TYPE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.JOB_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hire_Date1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.Hire_Date1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Hire_Date1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.Hire_Date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hire_Date2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.Hire_Date2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Hire_Date2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.Hire_Date2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayType() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.PayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'PayType' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.PayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fulldays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.FulldaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Fulldays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.FulldaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.AdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Adays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.AdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sdays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.sdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'sdays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.sdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.ArateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Arate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.ArateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
