Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadresValuebonusRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeptCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.DeptCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'DeptCode' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.DeptCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.DEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'DEPT' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'NAME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'CODE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job_TypeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.Job_TypeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'Job_TypeCode' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.Job_TypeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOB_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.JOB_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'JOB_TYPE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.JOB_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hire_Date1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.Hire_Date1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'Hire_Date1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.Hire_Date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hire_Date2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.Hire_Date2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'Hire_Date2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.Hire_Date2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.PayDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'PayDate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayType() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.PayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'PayType' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.PayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fulldays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.FulldaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'Fulldays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.FulldaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.AdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'Adays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.AdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sdays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.sdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'sdays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.sdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.ArateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'Arate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.ArateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expectations() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.ExpectationsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'Expectations' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.ExpectationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bsalary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.BsalaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'Bsalary' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.BsalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.FbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.FbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARatePay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.ARatePayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'ARatePay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.ARatePayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AOvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.AOvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'AOvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.AOvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.ASvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'ASvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.ASvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.ARvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'ARvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.ARvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateReached() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.RateReachedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'RateReached' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.RateReachedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SValuebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.SValuebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'SValuebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.SValuebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NOMembers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.NOMembersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'NOMembers' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.NOMembersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smembers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.SmembersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'Smembers' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.SmembersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BDSValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.BDSValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'BDSValue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.BDSValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MembersRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.MembersRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'MembersRate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.MembersRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MembersRatebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.MembersRatebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'MembersRatebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.MembersRatebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateSValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.RateSValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'RateSValue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.RateSValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateValuebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.RateValuebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'RateValuebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.RateValuebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SixSoneQ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.SixSoneQColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'SixSoneQ' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.SixSoneQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SixSoneQbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.SixSoneQbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'SixSoneQbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.SixSoneQbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property complement() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.complementColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'complement' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.complementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.HighestOvertimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'HighestOvertime' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.HighestOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.SmoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'Smoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.SmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TPay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.TPayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'TPay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.TPayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _DATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.DATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'DATE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SelfEx() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.SelfExColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'SelfEx' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.SelfExColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.LastPpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'LastPpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.LastPpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property [type]() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.typeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'type' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.typeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PyDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.PyDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'PyDate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.PyDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TypeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonus.TypeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonus' 中資料行 'TypeCode' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonus.TypeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeptCodeNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.DeptCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeptCodeNull()
            Me(Me.tableCadresValuebonus.DeptCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPTNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.DEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPTNull()
            Me(Me.tableCadresValuebonus.DEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableCadresValuebonus.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODENull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODENull()
            Me(Me.tableCadresValuebonus.CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
End Class
