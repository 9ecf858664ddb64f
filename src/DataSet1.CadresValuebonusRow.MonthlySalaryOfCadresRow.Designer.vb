Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadresValuebonusRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob_TypeCodeNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.Job_TypeCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob_TypeCodeNull()
            Me(Me.tableCadresValuebonus.Job_TypeCodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJOB_TYPENull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.JOB_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJOB_TYPENull()
            Me(Me.tableCadresValuebonus.JOB_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHire_Date1Null() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.Hire_Date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHire_Date1Null()
            Me(Me.tableCadresValuebonus.Hire_Date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHire_Date2Null() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.Hire_Date2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHire_Date2Null()
            Me(Me.tableCadresValuebonus.Hire_Date2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayDateNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.PayDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayDateNull()
            Me(Me.tableCadresValuebonus.PayDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPayTypeNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.PayTypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPayTypeNull()
            Me(Me.tableCadresValuebonus.PayTypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFulldaysNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.FulldaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFulldaysNull()
            Me(Me.tableCadresValuebonus.FulldaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdaysNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.AdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdaysNull()
            Me(Me.tableCadresValuebonus.AdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssdaysNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.sdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsdaysNull()
            Me(Me.tableCadresValuebonus.sdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArateNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.ArateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArateNull()
            Me(Me.tableCadresValuebonus.ArateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpectationsNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.ExpectationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpectationsNull()
            Me(Me.tableCadresValuebonus.ExpectationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBsalaryNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.BsalaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBsalaryNull()
            Me(Me.tableCadresValuebonus.BsalaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFbonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.FbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFbonusNull()
            Me(Me.tableCadresValuebonus.FbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARatePayNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.ARatePayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARatePayNull()
            Me(Me.tableCadresValuebonus.ARatePayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAOvalueNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.AOvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAOvalueNull()
            Me(Me.tableCadresValuebonus.AOvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASvalueNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.ASvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASvalueNull()
            Me(Me.tableCadresValuebonus.ASvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARvalueNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.ARvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARvalueNull()
            Me(Me.tableCadresValuebonus.ARvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateReachedNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.RateReachedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateReachedNull()
            Me(Me.tableCadresValuebonus.RateReachedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSValuebonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.SValuebonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSValuebonusNull()
            Me(Me.tableCadresValuebonus.SValuebonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNOMembersNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.NOMembersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNOMembersNull()
            Me(Me.tableCadresValuebonus.NOMembersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmembersNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.SmembersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmembersNull()
            Me(Me.tableCadresValuebonus.SmembersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBDSValueNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.BDSValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBDSValueNull()
            Me(Me.tableCadresValuebonus.BDSValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMembersRateNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.MembersRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMembersRateNull()
            Me(Me.tableCadresValuebonus.MembersRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMembersRatebonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.MembersRatebonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMembersRatebonusNull()
            Me(Me.tableCadresValuebonus.MembersRatebonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateSValueNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.RateSValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateSValueNull()
            Me(Me.tableCadresValuebonus.RateSValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateValuebonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.RateValuebonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateValuebonusNull()
            Me(Me.tableCadresValuebonus.RateValuebonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSixSoneQNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.SixSoneQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSixSoneQNull()
            Me(Me.tableCadresValuebonus.SixSoneQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSixSoneQbonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.SixSoneQbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSixSoneQbonusNull()
            Me(Me.tableCadresValuebonus.SixSoneQbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomplementNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.complementColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomplementNull()
            Me(Me.tableCadresValuebonus.complementColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHighestOvertimeNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.HighestOvertimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHighestOvertimeNull()
            Me(Me.tableCadresValuebonus.HighestOvertimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoneyNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.SmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoneyNull()
            Me(Me.tableCadresValuebonus.SmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTPayNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.TPayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTPayNull()
            Me(Me.tableCadresValuebonus.TPayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DATENull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DATENull()
            Me(Me.tableCadresValuebonus.DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSelfExNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.SelfExColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSelfExNull()
            Me(Me.tableCadresValuebonus.SelfExColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPpayNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.LastPpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPpayNull()
            Me(Me.tableCadresValuebonus.LastPpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstypeNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.typeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettypeNull()
            Me(Me.tableCadresValuebonus.typeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPyDateNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.PyDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPyDateNull()
            Me(Me.tableCadresValuebonus.PyDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeCodeNull() As Boolean
            Return Me.IsNull(Me.tableCadresValuebonus.TypeCodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeCodeNull()
            Me(Me.tableCadresValuebonus.TypeCodeColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MonthlySalaryOfCadresRow
        Inherits Global.System.Data.DataRow
        
        Private tableMonthlySalaryOfCadres As MonthlySalaryOfCadresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMonthlySalaryOfCadres = CType(Me.Table,MonthlySalaryOfCadresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SEQ() As Long
            Get
                Return CType(Me(Me.tableMonthlySalaryOfCadres.SEQColumn),Long)
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.SEQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeptCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.DeptCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'DeptCode' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.DeptCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.DEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'DEPT' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'NAME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'CODE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job_TypeCode() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.Job_TypeCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Job_TypeCode' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.Job_TypeCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOB_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.JOB_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'JOB_TYPE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.JOB_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hire_Date1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.Hire_Date1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Hire_Date1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.Hire_Date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hire_Date2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.Hire_Date2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Hire_Date2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.Hire_Date2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayType() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.PayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'PayType' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.PayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fulldays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.FulldaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Fulldays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.FulldaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.AdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Adays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.AdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sdays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.sdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'sdays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.sdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.ArateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Arate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.ArateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bpaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.BpaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Bpaid' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.BpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Bsalary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.BsalaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Bsalary' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.BsalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.FbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.FbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dallowance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.DallowanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Dallowance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.DallowanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlySalaryOfCadres.ObonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlySalaryOfCadres' 中資料行 'Obonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlySalaryOfCadres.ObonusColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
