Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadresValuebonusWageDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArateNull()
            Me(Me.tableCadresValuebonusWageData.ArateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpectationsNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.ExpectationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpectationsNull()
            Me(Me.tableCadresValuebonusWageData.ExpectationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSelfExNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.SelfExColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSelfExNull()
            Me(Me.tableCadresValuebonusWageData.SelfExColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsalaryNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.BsalaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsalaryNull()
            Me(Me.tableCadresValuebonusWageData.BsalaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFbonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.FbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFbonusNull()
            Me(Me.tableCadresValuebonusWageData.FbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARatePayNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.ARatePayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARatePayNull()
            Me(Me.tableCadresValuebonusWageData.ARatePayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAOvalueNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.AOvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAOvalueNull()
            Me(Me.tableCadresValuebonusWageData.AOvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASvalueNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.ASvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASvalueNull()
            Me(Me.tableCadresValuebonusWageData.ASvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARvalueNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.ARvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARvalueNull()
            Me(Me.tableCadresValuebonusWageData.ARvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateReachedNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.RateReachedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateReachedNull()
            Me(Me.tableCadresValuebonusWageData.RateReachedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSValuebonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.SValuebonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSValuebonusNull()
            Me(Me.tableCadresValuebonusWageData.SValuebonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMembersNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.NOMembersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMembersNull()
            Me(Me.tableCadresValuebonusWageData.NOMembersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmembersNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.SmembersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmembersNull()
            Me(Me.tableCadresValuebonusWageData.SmembersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBDSValueNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.BDSValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBDSValueNull()
            Me(Me.tableCadresValuebonusWageData.BDSValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMembersRateNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.MembersRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMembersRateNull()
            Me(Me.tableCadresValuebonusWageData.MembersRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMembersRatebonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.MembersRatebonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMembersRatebonusNull()
            Me(Me.tableCadresValuebonusWageData.MembersRatebonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateSValueNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.RateSValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateSValueNull()
            Me(Me.tableCadresValuebonusWageData.RateSValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateValuebonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.RateValuebonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateValuebonusNull()
            Me(Me.tableCadresValuebonusWageData.RateValuebonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSixSoneQNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.SixSoneQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSixSoneQNull()
            Me(Me.tableCadresValuebonusWageData.SixSoneQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSixSoneQbonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.SixSoneQbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSixSoneQbonusNull()
            Me(Me.tableCadresValuebonusWageData.SixSoneQbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomplementNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.complementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomplementNull()
            Me(Me.tableCadresValuebonusWageData.complementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHighestOvertimeNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.HighestOvertimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHighestOvertimeNull()
            Me(Me.tableCadresValuebonusWageData.HighestOvertimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoneyNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.SmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoneyNull()
            Me(Me.tableCadresValuebonusWageData.SmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPpayNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.LastPpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPpayNull()
            Me(Me.tableCadresValuebonusWageData.LastPpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTPayNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.TPayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTPayNull()
            Me(Me.tableCadresValuebonusWageData.TPayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DATENull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DATENull()
            Me(Me.tableCadresValuebonusWageData.DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFcardNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.FcardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFcardNull()
            Me(Me.tableCadresValuebonusWageData.FcardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMealsNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.MealsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMealsNull()
            Me(Me.tableCadresValuebonusWageData.MealsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscabinetNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.cabinetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcabinetNull()
            Me(Me.tableCadresValuebonusWageData.cabinetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCouplesRoomNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.CouplesRoomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCouplesRoomNull()
            Me(Me.tableCadresValuebonusWageData.CouplesRoomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbsenteeismNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.AbsenteeismColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbsenteeismNull()
            Me(Me.tableCadresValuebonusWageData.AbsenteeismColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLateNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.LateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLateNull()
            Me(Me.tableCadresValuebonusWageData.LateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAttendanceNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.NAttendanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAttendanceNull()
            Me(Me.tableCadresValuebonusWageData.NAttendanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFineNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.FineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFineNull()
            Me(Me.tableCadresValuebonusWageData.FineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSocialSecurityNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.SocialSecurityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSocialSecurityNull()
            Me(Me.tableCadresValuebonusWageData.SocialSecurityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGinsuranceNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.GinsuranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGinsuranceNull()
            Me(Me.tableCadresValuebonusWageData.GinsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcardNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.UcardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcardNull()
            Me(Me.tableCadresValuebonusWageData.UcardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.TaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNull()
            Me(Me.tableCadresValuebonusWageData.TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorrowingNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.BorrowingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorrowingNull()
            Me(Me.tableCadresValuebonusWageData.BorrowingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.OtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherNull()
            Me(Me.tableCadresValuebonusWageData.OtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWTotalNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.WTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWTotalNull()
            Me(Me.tableCadresValuebonusWageData.WTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditHNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.EditHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditHNull()
            Me(Me.tableCadresValuebonusWageData.EditHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeaveDateNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.LeaveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeaveDateNull()
            Me(Me.tableCadresValuebonusWageData.LeaveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditSysNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.EditSysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditSysNull()
            Me(Me.tableCadresValuebonusWageData.EditSysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAmountbonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.AmountbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAmountbonusNull()
            Me(Me.tableCadresValuebonusWageData.AmountbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFullDayAverageNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.FullDayAverageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFullDayAverageNull()
            Me(Me.tableCadresValuebonusWageData.FullDayAverageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStandardAverageNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.StandardAverageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStandardAverageNull()
            Me(Me.tableCadresValuebonusWageData.StandardAverageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPayNoEditNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.LastPayNoEditColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPayNoEditNull()
            Me(Me.tableCadresValuebonusWageData.LastPayNoEditColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPAyEditSysNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.LastPAyEditSysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPAyEditSysNull()
            Me(Me.tableCadresValuebonusWageData.LastPAyEditSysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.ObonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObonusNull()
            Me(Me.tableCadresValuebonusWageData.ObonusColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PieceRateWorkersWageDataRow
        Inherits Global.System.Data.DataRow
        
        Private tablePieceRateWorkersWageData As PieceRateWorkersWageDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePieceRateWorkersWageData = CType(Me.Table,PieceRateWorkersWageDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQ() As Long
            Get
                Return CType(Me(Me.tablePieceRateWorkersWageData.SEQColumn),Long)
            End Get
            Set
                Me(Me.tablePieceRateWorkersWageData.SEQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkersWageData.DEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'DEPT' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkersWageData.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkersWageData.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'NAME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkersWageData.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkersWageData.CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'CODE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkersWageData.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOB_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkersWageData.JOB_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'JOB_TYPE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkersWageData.JOB_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hire_Date1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkersWageData.Hire_Date1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Hire_Date1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkersWageData.Hire_Date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hire_Date2() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkersWageData.Hire_Date2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Hire_Date2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkersWageData.Hire_Date2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkersWageData.PayDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'PayDate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkersWageData.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayType() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkersWageData.PayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'PayType' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkersWageData.PayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fulldays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkersWageData.FulldaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Fulldays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkersWageData.FulldaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkersWageData.AdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Adays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkersWageData.AdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sdays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceRateWorkersWageData.sdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'sdays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceRateWorkersWageData.sdaysColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
