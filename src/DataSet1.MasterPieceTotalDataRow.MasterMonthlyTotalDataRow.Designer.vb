Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MasterPieceTotalDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCinvestmentNull()
            Me(Me.tableMasterPieceTotalData.TCinvestmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSubsidiesNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.SSubsidiesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSubsidiesNull()
            Me(Me.tableMasterPieceTotalData.SSubsidiesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTIMENull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.PTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTIMENull()
            Me(Me.tableMasterPieceTotalData.PTIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAOvalueNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.AOvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAOvalueNull()
            Me(Me.tableMasterPieceTotalData.AOvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateReachedNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.RateReachedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateReachedNull()
            Me(Me.tableMasterPieceTotalData.RateReachedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomplementNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.complementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomplementNull()
            Me(Me.tableMasterPieceTotalData.complementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHighestOvertimeNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.HighestOvertimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHighestOvertimeNull()
            Me(Me.tableMasterPieceTotalData.HighestOvertimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoneyNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.SmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoneyNull()
            Me(Me.tableMasterPieceTotalData.SmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFcardNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.FcardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFcardNull()
            Me(Me.tableMasterPieceTotalData.FcardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFcolthesNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.FcolthesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFcolthesNull()
            Me(Me.tableMasterPieceTotalData.FcolthesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMealsNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.MealsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMealsNull()
            Me(Me.tableMasterPieceTotalData.MealsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscabinetNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.cabinetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcabinetNull()
            Me(Me.tableMasterPieceTotalData.cabinetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCouplesRoomNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.CouplesRoomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCouplesRoomNull()
            Me(Me.tableMasterPieceTotalData.CouplesRoomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbsenteeismNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.AbsenteeismColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbsenteeismNull()
            Me(Me.tableMasterPieceTotalData.AbsenteeismColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLateNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.LateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLateNull()
            Me(Me.tableMasterPieceTotalData.LateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAttendanceNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.NAttendanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAttendanceNull()
            Me(Me.tableMasterPieceTotalData.NAttendanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFineNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.FineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFineNull()
            Me(Me.tableMasterPieceTotalData.FineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSocialSecurityNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.SocialSecurityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSocialSecurityNull()
            Me(Me.tableMasterPieceTotalData.SocialSecurityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGinsuranceNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.GinsuranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGinsuranceNull()
            Me(Me.tableMasterPieceTotalData.GinsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcardNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.UcardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcardNull()
            Me(Me.tableMasterPieceTotalData.UcardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.TaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNull()
            Me(Me.tableMasterPieceTotalData.TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorrowingNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.BorrowingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorrowingNull()
            Me(Me.tableMasterPieceTotalData.BorrowingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.OtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherNull()
            Me(Me.tableMasterPieceTotalData.OtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWTotalNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.WTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWTotalNull()
            Me(Me.tableMasterPieceTotalData.WTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpayNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.TpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpayNull()
            Me(Me.tableMasterPieceTotalData.TpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableMasterPieceTotalData.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFulldaysNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.FulldaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFulldaysNull()
            Me(Me.tableMasterPieceTotalData.FulldaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseqNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseqNull()
            Me(Me.tableMasterPieceTotalData.seqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsorgTCinvestmentNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.orgTCinvestmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetorgTCinvestmentNull()
            Me(Me.tableMasterPieceTotalData.orgTCinvestmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCinvestmentSupportNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.TCinvestmentSupportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCinvestmentSupportNull()
            Me(Me.tableMasterPieceTotalData.TCinvestmentSupportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditSysNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.EditSysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditSysNull()
            Me(Me.tableMasterPieceTotalData.EditSysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditHNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.EditHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditHNull()
            Me(Me.tableMasterPieceTotalData.EditHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPpayNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.LastPpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPpayNull()
            Me(Me.tableMasterPieceTotalData.LastPpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.ColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorNull()
            Me(Me.tableMasterPieceTotalData.ColorColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObonusNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.ObonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObonusNull()
            Me(Me.tableMasterPieceTotalData.ObonusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MasterMonthlyTotalDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableMasterMonthlyTotalData As MasterMonthlyTotalDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMasterMonthlyTotalData = CType(Me.Table,MasterMonthlyTotalDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.DEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'DEPT' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property members() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.membersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'members' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.membersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fulldays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.FulldaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Fulldays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.FulldaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.AdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Adays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.AdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.ArateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Arate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.ArateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bsalary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.BsalaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Bsalary' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.BsalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.FbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.FbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dallowance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.DallowanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Dallowance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.DallowanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OvertimeM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.OvertimeMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'OvertimeM' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.OvertimeMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bonus() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.BonusColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Bonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.BonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ppay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.PpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Ppay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.PpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fcard() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.FcardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Fcard' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.FcardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fcolthes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.FcolthesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Fcolthes' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.FcolthesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Meals() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.MealsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Meals' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.MealsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cabinet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.cabinetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'cabinet' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.cabinetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CouplesRoom() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.CouplesRoomColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'CouplesRoom' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.CouplesRoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Absenteeism() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.AbsenteeismColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Absenteeism' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.AbsenteeismColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.LateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Late' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.LateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAttendance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.NAttendanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'NAttendance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.NAttendanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fine() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.FineColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Fine' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.FineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SocialSecurity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.SocialSecurityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'SocialSecurity' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.SocialSecurityColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
