Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class MasterCadresTotalDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.LateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Late' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.LateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAttendance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.NAttendanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'NAttendance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.NAttendanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fine() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.FineColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Fine' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.FineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SocialSecurity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.SocialSecurityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'SocialSecurity' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.SocialSecurityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ginsurance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.GinsuranceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Ginsurance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.GinsuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ucard() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.UcardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Ucard' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.UcardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Tax' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Borrowing() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.BorrowingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Borrowing' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.BorrowingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.OtherColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Other' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.WTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'WTotal' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.WTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.TpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Tpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.TpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EDITH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.EDITHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'EDITH' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.EDITHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'DATE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateValuebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.RateValuebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'RateValuebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.RateValuebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterCadresTotalData.ObonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterCadresTotalData' 中資料行 'Obonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterCadresTotalData.ObonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseqNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseqNull()
            Me(Me.tableMasterCadresTotalData.seqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPTNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.DEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPTNull()
            Me(Me.tableMasterCadresTotalData.DEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjob_typeNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.job_typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjob_typeNull()
            Me(Me.tableMasterCadresTotalData.job_typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmembersNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.membersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmembersNull()
            Me(Me.tableMasterCadresTotalData.membersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFulldaysNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.FulldaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFulldaysNull()
            Me(Me.tableMasterCadresTotalData.FulldaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdaysNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.AdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdaysNull()
            Me(Me.tableMasterCadresTotalData.AdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArateNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.ArateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArateNull()
            Me(Me.tableMasterCadresTotalData.ArateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsalaryNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.BsalaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsalaryNull()
            Me(Me.tableMasterCadresTotalData.BsalaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFbonusNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.FbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFbonusNull()
            Me(Me.tableMasterCadresTotalData.FbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARatePayNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.ARatePayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARatePayNull()
            Me(Me.tableMasterCadresTotalData.ARatePayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAOvalueNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.AOvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAOvalueNull()
            Me(Me.tableMasterCadresTotalData.AOvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateReachedNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.RateReachedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateReachedNull()
            Me(Me.tableMasterCadresTotalData.RateReachedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSValuebonusNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.SValuebonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSValuebonusNull()
            Me(Me.tableMasterCadresTotalData.SValuebonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMembersRatebonusNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.MembersRatebonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMembersRatebonusNull()
            Me(Me.tableMasterCadresTotalData.MembersRatebonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateSValueNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.RateSValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateSValueNull()
            Me(Me.tableMasterCadresTotalData.RateSValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSixSoneQbonusNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.SixSoneQbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSixSoneQbonusNull()
            Me(Me.tableMasterCadresTotalData.SixSoneQbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHighestOvertimeNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.HighestOvertimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHighestOvertimeNull()
            Me(Me.tableMasterCadresTotalData.HighestOvertimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoneyNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.SmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoneyNull()
            Me(Me.tableMasterCadresTotalData.SmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPpayNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.LastPpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPpayNull()
            Me(Me.tableMasterCadresTotalData.LastPpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFcardNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.FcardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFcardNull()
            Me(Me.tableMasterCadresTotalData.FcardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFcolthesNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.FcolthesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFcolthesNull()
            Me(Me.tableMasterCadresTotalData.FcolthesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMealsNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.MealsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMealsNull()
            Me(Me.tableMasterCadresTotalData.MealsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscabinetNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.cabinetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcabinetNull()
            Me(Me.tableMasterCadresTotalData.cabinetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCouplesRoomNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.CouplesRoomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCouplesRoomNull()
            Me(Me.tableMasterCadresTotalData.CouplesRoomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbsenteeismNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.AbsenteeismColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbsenteeismNull()
            Me(Me.tableMasterCadresTotalData.AbsenteeismColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLateNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.LateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLateNull()
            Me(Me.tableMasterCadresTotalData.LateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAttendanceNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.NAttendanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAttendanceNull()
            Me(Me.tableMasterCadresTotalData.NAttendanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFineNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.FineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFineNull()
            Me(Me.tableMasterCadresTotalData.FineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSocialSecurityNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.SocialSecurityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSocialSecurityNull()
            Me(Me.tableMasterCadresTotalData.SocialSecurityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGinsuranceNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.GinsuranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGinsuranceNull()
            Me(Me.tableMasterCadresTotalData.GinsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcardNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.UcardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcardNull()
            Me(Me.tableMasterCadresTotalData.UcardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.TaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNull()
            Me(Me.tableMasterCadresTotalData.TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorrowingNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.BorrowingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorrowingNull()
            Me(Me.tableMasterCadresTotalData.BorrowingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.OtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherNull()
            Me(Me.tableMasterCadresTotalData.OtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWTotalNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.WTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWTotalNull()
            Me(Me.tableMasterCadresTotalData.WTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpayNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.TpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpayNull()
            Me(Me.tableMasterCadresTotalData.TpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEDITHNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.EDITHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEDITHNull()
            Me(Me.tableMasterCadresTotalData.EDITHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DATENull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DATENull()
            Me(Me.tableMasterCadresTotalData.DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateValuebonusNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.RateValuebonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateValuebonusNull()
            Me(Me.tableMasterCadresTotalData.RateValuebonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObonusNull() As Boolean
            Return Me.IsNull(Me.tableMasterCadresTotalData.ObonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObonusNull()
            Me(Me.tableMasterCadresTotalData.ObonusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TCinvestmentSupportRow
        Inherits Global.System.Data.DataRow
        
        Private tableTCinvestmentSupport As TCinvestmentSupportDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTCinvestmentSupport = CType(Me.Table,TCinvestmentSupportDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQ() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableTCinvestmentSupport.SEQColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TCinvestmentSupport' 中資料行 'SEQ' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableTCinvestmentSupport.SEQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCinvestmentSupport.CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TCinvestmentSupport' 中資料行 'CODE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableTCinvestmentSupport.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableTCinvestmentSupport.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TCinvestmentSupport' 中資料行 'NAME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableTCinvestmentSupport.NAMEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
