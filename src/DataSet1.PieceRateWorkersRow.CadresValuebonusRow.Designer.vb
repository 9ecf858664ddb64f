Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PieceRateWorkersRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSubsidies() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.SSubsidiesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'SSubsidies' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.SSubsidiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTIME() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.PTIMEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'PTIME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.PTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AOvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.AOvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'AOvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.AOvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.ASvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'ASvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.ASvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.ARvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'ARvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.ARvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateReached() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.RateReachedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'RateReached' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.RateReachedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property complement() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.complementColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'complement' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.complementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.HighestOvertimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'HighestOvertime' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.HighestOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.SmoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'Smoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.SmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEMoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.SEMoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'SEMoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.SEMoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.LastPpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'LastPpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.LastPpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SERate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.SERateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'SERate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.SERateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Overhead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.OverheadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'Overhead' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.OverheadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OTCRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.OTCRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'OTCRate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.OTCRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.TpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'Tpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.TpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'Date' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Version() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.VersionColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'Version' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.VersionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property type() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'type' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PyDate() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.PyDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'PyDate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.PyDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkers.TypeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkers' 中資料行 'TypeCode' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkers.TypeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeptCodeNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.DeptCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeptCodeNull()
            Me(Me.tablePieceRateWorkers.DeptCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPTNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.DEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPTNull()
            Me(Me.tablePieceRateWorkers.DEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tablePieceRateWorkers.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODENull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODENull()
            Me(Me.tablePieceRateWorkers.CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob_TypeCodeNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.Job_TypeCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob_TypeCodeNull()
            Me(Me.tablePieceRateWorkers.Job_TypeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJOB_TYPENull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.JOB_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJOB_TYPENull()
            Me(Me.tablePieceRateWorkers.JOB_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHire_Date1Null() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.Hire_Date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHire_Date1Null()
            Me(Me.tablePieceRateWorkers.Hire_Date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHire_Date2Null() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.Hire_Date2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHire_Date2Null()
            Me(Me.tablePieceRateWorkers.Hire_Date2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayDateNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.PayDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayDateNull()
            Me(Me.tablePieceRateWorkers.PayDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayTypeNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.PayTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayTypeNull()
            Me(Me.tablePieceRateWorkers.PayTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFulldaysNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.FulldaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFulldaysNull()
            Me(Me.tablePieceRateWorkers.FulldaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdaysNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.AdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdaysNull()
            Me(Me.tablePieceRateWorkers.AdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssdaysNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.sdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsdaysNull()
            Me(Me.tablePieceRateWorkers.sdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArateNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.ArateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArateNull()
            Me(Me.tablePieceRateWorkers.ArateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFbonusNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.FbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFbonusNull()
            Me(Me.tablePieceRateWorkers.FbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCinvestmentNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.TCinvestmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCinvestmentNull()
            Me(Me.tablePieceRateWorkers.TCinvestmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCinvestmentSupportNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.TCinvestmentSupportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCinvestmentSupportNull()
            Me(Me.tablePieceRateWorkers.TCinvestmentSupportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSubsidiesNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.SSubsidiesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSubsidiesNull()
            Me(Me.tablePieceRateWorkers.SSubsidiesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTIMENull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.PTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTIMENull()
            Me(Me.tablePieceRateWorkers.PTIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAOvalueNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.AOvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAOvalueNull()
            Me(Me.tablePieceRateWorkers.AOvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASvalueNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.ASvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASvalueNull()
            Me(Me.tablePieceRateWorkers.ASvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARvalueNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.ARvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARvalueNull()
            Me(Me.tablePieceRateWorkers.ARvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateReachedNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.RateReachedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateReachedNull()
            Me(Me.tablePieceRateWorkers.RateReachedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomplementNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.complementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomplementNull()
            Me(Me.tablePieceRateWorkers.complementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHighestOvertimeNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.HighestOvertimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHighestOvertimeNull()
            Me(Me.tablePieceRateWorkers.HighestOvertimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoneyNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.SmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoneyNull()
            Me(Me.tablePieceRateWorkers.SmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSEMoneyNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.SEMoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSEMoneyNull()
            Me(Me.tablePieceRateWorkers.SEMoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPpayNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.LastPpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPpayNull()
            Me(Me.tablePieceRateWorkers.LastPpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSERateNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.SERateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSERateNull()
            Me(Me.tablePieceRateWorkers.SERateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOverheadNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.OverheadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOverheadNull()
            Me(Me.tablePieceRateWorkers.OverheadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOTCRateNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.OTCRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOTCRateNull()
            Me(Me.tablePieceRateWorkers.OTCRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpayNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.TpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpayNull()
            Me(Me.tablePieceRateWorkers.TpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tablePieceRateWorkers.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVersionNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.VersionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVersionNull()
            Me(Me.tablePieceRateWorkers.VersionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tablePieceRateWorkers.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPyDateNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.PyDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPyDateNull()
            Me(Me.tablePieceRateWorkers.PyDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeCodeNull() As Boolean
            Return Me.IsNull(Me.tablePieceRateWorkers.TypeCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeCodeNull()
            Me(Me.tablePieceRateWorkers.TypeCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CadresValuebonusRow
        Inherits Global.System.Data.DataRow
        
        Private tableCadresValuebonus As CadresValuebonusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCadresValuebonus = CType(Me.Table,CadresValuebonusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQ() As Long
            Get
                Return CType(Me(Me.tableCadresValuebonus.SEQColumn),Long)
            End Get
            Set
                Me(Me.tableCadresValuebonus.SEQColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
