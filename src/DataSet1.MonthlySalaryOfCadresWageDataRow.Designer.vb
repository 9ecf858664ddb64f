Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MonthlySalaryOfCadresWageDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bpaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.BpaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Bpaid' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.BpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bsalary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.BsalaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Bsalary' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.BsalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.FbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.FbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dallowance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.DallowanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Dallowance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.DallowanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.ObonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Obonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.ObonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InspectionRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.InspectionRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'InspectionRate' 的值是 DBNul"& _ 
                            "l。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.InspectionRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OvertimeM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.OvertimeMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'OvertimeM' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.OvertimeMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.BonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Bonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.BonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ppay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.PpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Ppay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.PpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.LastPpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'LastPpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.LastPpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.TpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Tpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.TpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'DATE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fcard() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.FcardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Fcard' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.FcardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fcolthes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.FcolthesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Fcolthes' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.FcolthesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Meals() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.MealsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Meals' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.MealsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cabinet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.cabinetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'cabinet' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.cabinetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CouplesRoom() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.CouplesRoomColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'CouplesRoom' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.CouplesRoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Absenteeism() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.AbsenteeismColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Absenteeism' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.AbsenteeismColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.LateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Late' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.LateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAttendance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.NAttendanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'NAttendance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.NAttendanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fine() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.FineColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Fine' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.FineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SocialSecurity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.SocialSecurityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'SocialSecurity' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.SocialSecurityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ginsurance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.GinsuranceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Ginsurance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.GinsuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ucard() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.UcardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Ucard' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.UcardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Tax' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Borrowing() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.BorrowingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Borrowing' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.BorrowingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.OtherColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'Other' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.WTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'WTotal' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.WTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForceBonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.ForceBonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'ForceBonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.ForceBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.EditHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'EditH' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.EditHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeaveDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadresWageData.LeaveDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadresWageData' 中資料行 'LeaveDate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadresWageData.LeaveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPTNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.DEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPTNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.DEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableMonthlySalaryOfCadresWageData.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODENull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODENull()
            Me(Me.tableMonthlySalaryOfCadresWageData.CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJOB_TYPENull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.JOB_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJOB_TYPENull()
            Me(Me.tableMonthlySalaryOfCadresWageData.JOB_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHire_Date1Null() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.Hire_Date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHire_Date1Null()
            Me(Me.tableMonthlySalaryOfCadresWageData.Hire_Date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHire_Date2Null() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.Hire_Date2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHire_Date2Null()
            Me(Me.tableMonthlySalaryOfCadresWageData.Hire_Date2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayTypeNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.PayTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayTypeNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.PayTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFulldaysNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.FulldaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFulldaysNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.FulldaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdaysNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.AdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdaysNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.AdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssdaysNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.sdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsdaysNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.sdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArateNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.ArateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArateNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.ArateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBpaidNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.BpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBpaidNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.BpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsalaryNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.BsalaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsalaryNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.BsalaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFbonusNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.FbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFbonusNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.FbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDallowanceNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.DallowanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDallowanceNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.DallowanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObonusNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.ObonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObonusNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.ObonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInspectionRateNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.InspectionRateColumn)
        End Function
        
    End Class
    
End Class
