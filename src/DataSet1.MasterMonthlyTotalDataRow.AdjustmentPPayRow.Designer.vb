Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MasterMonthlyTotalDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ginsurance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.GinsuranceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Ginsurance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.GinsuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ucard() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.UcardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Ucard' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.UcardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Tax' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Borrowing() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.BorrowingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Borrowing' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.BorrowingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.OtherColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Other' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.WTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'WTotal' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.WTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.TpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Tpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.TpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'DATE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.seqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'seq' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.seqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bpaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.BpaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Bpaid' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.BpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.ObonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Obonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.ObonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InspectionRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.InspectionRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'InspectionRate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.InspectionRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ForceBonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.ForceBonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'ForceBonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.ForceBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.LastPpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'LastPpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.LastPpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMasterMonthlyTotalData.ColorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterMonthlyTotalData' 中資料行 'Color' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterMonthlyTotalData.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPTNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.DEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPTNull()
            Me(Me.tableMasterMonthlyTotalData.DEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmembersNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.membersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmembersNull()
            Me(Me.tableMasterMonthlyTotalData.membersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFulldaysNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.FulldaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFulldaysNull()
            Me(Me.tableMasterMonthlyTotalData.FulldaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdaysNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.AdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdaysNull()
            Me(Me.tableMasterMonthlyTotalData.AdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArateNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.ArateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArateNull()
            Me(Me.tableMasterMonthlyTotalData.ArateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsalaryNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.BsalaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsalaryNull()
            Me(Me.tableMasterMonthlyTotalData.BsalaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFbonusNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.FbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFbonusNull()
            Me(Me.tableMasterMonthlyTotalData.FbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDallowanceNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.DallowanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDallowanceNull()
            Me(Me.tableMasterMonthlyTotalData.DallowanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOvertimeMNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.OvertimeMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOvertimeMNull()
            Me(Me.tableMasterMonthlyTotalData.OvertimeMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBonusNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.BonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBonusNull()
            Me(Me.tableMasterMonthlyTotalData.BonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPpayNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.PpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPpayNull()
            Me(Me.tableMasterMonthlyTotalData.PpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFcardNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.FcardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFcardNull()
            Me(Me.tableMasterMonthlyTotalData.FcardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFcolthesNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.FcolthesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFcolthesNull()
            Me(Me.tableMasterMonthlyTotalData.FcolthesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMealsNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.MealsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMealsNull()
            Me(Me.tableMasterMonthlyTotalData.MealsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscabinetNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.cabinetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcabinetNull()
            Me(Me.tableMasterMonthlyTotalData.cabinetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCouplesRoomNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.CouplesRoomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCouplesRoomNull()
            Me(Me.tableMasterMonthlyTotalData.CouplesRoomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbsenteeismNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.AbsenteeismColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbsenteeismNull()
            Me(Me.tableMasterMonthlyTotalData.AbsenteeismColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLateNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.LateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLateNull()
            Me(Me.tableMasterMonthlyTotalData.LateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAttendanceNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.NAttendanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAttendanceNull()
            Me(Me.tableMasterMonthlyTotalData.NAttendanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFineNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.FineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFineNull()
            Me(Me.tableMasterMonthlyTotalData.FineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSocialSecurityNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.SocialSecurityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSocialSecurityNull()
            Me(Me.tableMasterMonthlyTotalData.SocialSecurityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGinsuranceNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.GinsuranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGinsuranceNull()
            Me(Me.tableMasterMonthlyTotalData.GinsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcardNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.UcardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcardNull()
            Me(Me.tableMasterMonthlyTotalData.UcardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.TaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNull()
            Me(Me.tableMasterMonthlyTotalData.TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorrowingNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.BorrowingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorrowingNull()
            Me(Me.tableMasterMonthlyTotalData.BorrowingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.OtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherNull()
            Me(Me.tableMasterMonthlyTotalData.OtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWTotalNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.WTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWTotalNull()
            Me(Me.tableMasterMonthlyTotalData.WTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpayNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.TpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpayNull()
            Me(Me.tableMasterMonthlyTotalData.TpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DATENull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DATENull()
            Me(Me.tableMasterMonthlyTotalData.DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsseqNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.seqColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetseqNull()
            Me(Me.tableMasterMonthlyTotalData.seqColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBpaidNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.BpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBpaidNull()
            Me(Me.tableMasterMonthlyTotalData.BpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsObonusNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.ObonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObonusNull()
            Me(Me.tableMasterMonthlyTotalData.ObonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsInspectionRateNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.InspectionRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInspectionRateNull()
            Me(Me.tableMasterMonthlyTotalData.InspectionRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForceBonusNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.ForceBonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForceBonusNull()
            Me(Me.tableMasterMonthlyTotalData.ForceBonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPpayNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.LastPpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPpayNull()
            Me(Me.tableMasterMonthlyTotalData.LastPpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsColorNull() As Boolean
            Return Me.IsNull(Me.tableMasterMonthlyTotalData.ColorColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetColorNull()
            Me(Me.tableMasterMonthlyTotalData.ColorColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AdjustmentPPayRow
        Inherits Global.System.Data.DataRow
        
        Private tableAdjustmentPPay As AdjustmentPPayDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAdjustmentPPay = CType(Me.Table,AdjustmentPPayDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dept() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.DeptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'Dept' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.DeptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'Code' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'Name' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job_type() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.Job_typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'Job_type' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.Job_typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdjustmentPPay.ArateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'AdjustmentPPay' 中資料行 'Arate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableAdjustmentPPay.ArateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
