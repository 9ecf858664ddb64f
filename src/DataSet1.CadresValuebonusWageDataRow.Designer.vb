Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadresValuebonusWageDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MembersRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.MembersRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'MembersRate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.MembersRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MembersRatebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.MembersRatebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'MembersRatebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.MembersRatebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateSValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.RateSValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'RateSValue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.RateSValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateValuebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.RateValuebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'RateValuebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.RateValuebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SixSoneQ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.SixSoneQColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'SixSoneQ' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.SixSoneQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SixSoneQbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.SixSoneQbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'SixSoneQbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.SixSoneQbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property complement() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.complementColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'complement' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.complementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.HighestOvertimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'HighestOvertime' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.HighestOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.SmoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Smoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.SmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.LastPpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'LastPpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.LastPpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TPay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.TPayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'TPay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.TPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'DATE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fcard() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.FcardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Fcard' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.FcardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Meals() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.MealsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Meals' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.MealsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cabinet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.cabinetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'cabinet' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.cabinetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CouplesRoom() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.CouplesRoomColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'CouplesRoom' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.CouplesRoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Absenteeism() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.AbsenteeismColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Absenteeism' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.AbsenteeismColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.LateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Late' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.LateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAttendance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.NAttendanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'NAttendance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.NAttendanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fine() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.FineColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Fine' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.FineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SocialSecurity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.SocialSecurityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'SocialSecurity' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.SocialSecurityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ginsurance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.GinsuranceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Ginsurance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.GinsuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ucard() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.UcardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Ucard' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.UcardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Tax' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Borrowing() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.BorrowingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Borrowing' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.BorrowingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.OtherColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Other' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.WTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'WTotal' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.WTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.EditHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'EditH' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.EditHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LeaveDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.LeaveDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'LeaveDate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.LeaveDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditSys() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.EditSysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'EditSys' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.EditSysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amountbonus() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.AmountbonusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Amountbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.AmountbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FullDayAverage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.FullDayAverageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'FullDayAverage' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.FullDayAverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property StandardAverage() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.StandardAverageColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'StandardAverage' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.StandardAverageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPayNoEdit() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.LastPayNoEditColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'LastPayNoEdit' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.LastPayNoEditColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPAyEditSys() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.LastPAyEditSysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'LastPAyEditSys' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.LastPAyEditSysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.ObonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Obonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.ObonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPTNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.DEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPTNull()
            Me(Me.tableCadresValuebonusWageData.DEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableCadresValuebonusWageData.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODENull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODENull()
            Me(Me.tableCadresValuebonusWageData.CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJOB_TYPENull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.JOB_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJOB_TYPENull()
            Me(Me.tableCadresValuebonusWageData.JOB_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHire_Date1Null() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.Hire_Date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHire_Date1Null()
            Me(Me.tableCadresValuebonusWageData.Hire_Date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHire_Date2Null() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.Hire_Date2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHire_Date2Null()
            Me(Me.tableCadresValuebonusWageData.Hire_Date2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayDateNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.PayDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayDateNull()
            Me(Me.tableCadresValuebonusWageData.PayDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayTypeNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.PayTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayTypeNull()
            Me(Me.tableCadresValuebonusWageData.PayTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFulldaysNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.FulldaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFulldaysNull()
            Me(Me.tableCadresValuebonusWageData.FulldaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdaysNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.AdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdaysNull()
            Me(Me.tableCadresValuebonusWageData.AdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssdaysNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.sdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsdaysNull()
            Me(Me.tableCadresValuebonusWageData.sdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArateNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonusWageData.ArateColumn)
        End Function
        
    End Class
    
End Class
