Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class AdjustmentPPayRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'State' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.SmoneyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'Smoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.SmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lastPpay() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.lastPpayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'lastPpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.lastPpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adjust() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.AdjustColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'Adjust' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.AdjustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SysAdJust() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.SysAdJustColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'SysAdJust' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.SysAdJustColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HandRate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.HandRateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'HandRate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.HandRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASmoney() As Double
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.ASmoneyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'ASmoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.ASmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullDayAverage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.FullDayAverageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'FullDayAverage' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.FullDayAverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StandardAverage() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.StandardAverageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'StandardAverage' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.StandardAverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeptNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.DeptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeptNull()
            Me(Me.tableAdjustmentPPay.DeptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeNull()
            Me(Me.tableAdjustmentPPay.CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableAdjustmentPPay.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob_typeNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.Job_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob_typeNull()
            Me(Me.tableAdjustmentPPay.Job_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArateNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.ArateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArateNull()
            Me(Me.tableAdjustmentPPay.ArateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStateNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.StateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStateNull()
            Me(Me.tableAdjustmentPPay.StateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoneyNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.SmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoneyNull()
            Me(Me.tableAdjustmentPPay.SmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslastPpayNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.lastPpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlastPpayNull()
            Me(Me.tableAdjustmentPPay.lastPpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdjustNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.AdjustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdjustNull()
            Me(Me.tableAdjustmentPPay.AdjustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSysAdJustNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.SysAdJustColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSysAdJustNull()
            Me(Me.tableAdjustmentPPay.SysAdJustColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHandRateNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.HandRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHandRateNull()
            Me(Me.tableAdjustmentPPay.HandRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASmoneyNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.ASmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASmoneyNull()
            Me(Me.tableAdjustmentPPay.ASmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullDayAverageNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.FullDayAverageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullDayAverageNull()
            Me(Me.tableAdjustmentPPay.FullDayAverageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStandardAverageNull() As Boolean
            Return Me.IsNull(Me.tableAdjustmentPPay.StandardAverageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStandardAverageNull()
            Me(Me.tableAdjustmentPPay.StandardAverageColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MasterCadresTotalDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableMasterCadresTotalData As MasterCadresTotalDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMasterCadresTotalData = CType(Me.Table,MasterCadresTotalDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.seqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'seq' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.seqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.DEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'DEPT' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property job_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.job_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'job_type' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.job_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property members() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.membersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'members' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.membersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fulldays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.FulldaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Fulldays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.FulldaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.AdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Adays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.AdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.ArateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Arate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.ArateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bsalary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.BsalaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Bsalary' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.BsalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.FbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.FbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARatePay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.ARatePayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'ARatePay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.ARatePayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AOvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.AOvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'AOvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.AOvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateReached() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.RateReachedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'RateReached' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.RateReachedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SValuebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.SValuebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'SValuebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.SValuebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MembersRatebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.MembersRatebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'MembersRatebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.MembersRatebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateSValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.RateSValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'RateSValue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.RateSValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SixSoneQbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.SixSoneQbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'SixSoneQbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.SixSoneQbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.HighestOvertimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'HighestOvertime' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.HighestOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.SmoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Smoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.SmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.LastPpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'LastPpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.LastPpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fcard() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.FcardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Fcard' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.FcardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fcolthes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.FcolthesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Fcolthes' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.FcolthesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Meals() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.MealsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Meals' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.MealsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cabinet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.cabinetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'cabinet' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.cabinetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CouplesRoom() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.CouplesRoomColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'CouplesRoom' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.CouplesRoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Absenteeism() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.AbsenteeismColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Absenteeism' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.AbsenteeismColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
