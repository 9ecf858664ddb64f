Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class OH_MonthRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetObonusNull()
            Me(Me.tableOH_Month.ObonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOvertimeMNull() As Boolean
            Return Me.IsNull(Me.tableOH_Month.OvertimeMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOvertimeMNull()
            Me(Me.tableOH_Month.OvertimeMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForceBonusNull() As Boolean
            Return Me.IsNull(Me.tableOH_Month.ForceBonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForceBonusNull()
            Me(Me.tableOH_Month.ForceBonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPpayNull() As Boolean
            Return Me.IsNull(Me.tableOH_Month.PpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPpayNull()
            Me(Me.tableOH_Month.PpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableOH_Month.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableOH_Month.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCinvestmentNull() As Boolean
            Return Me.IsNull(Me.tableOH_Month.TCinvestmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCinvestmentNull()
            Me(Me.tableOH_Month.TCinvestmentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OH_CadresRow
        Inherits Global.System.Data.DataRow
        
        Private tableOH_Cadres As OH_CadresDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOH_Cadres = CType(Me.Table,OH_CadresDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableOH_Cadres.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Cadres' 中資料行 'Type' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Cadres.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dept() As String
            Get
                Try 
                    Return CType(Me(Me.tableOH_Cadres.DeptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Cadres' 中資料行 'Dept' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Cadres.DeptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COUNT() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Cadres.COUNTColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Cadres' 中資料行 'COUNT' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Cadres.COUNTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bsalary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Cadres.bsalaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Cadres' 中資料行 'bsalary' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Cadres.bsalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Cadres.HighestOvertimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Cadres' 中資料行 'HighestOvertime' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Cadres.HighestOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Cadres.EditHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Cadres' 中資料行 'EditH' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Cadres.EditHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Cadres.OtherColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Cadres' 中資料行 'Other' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Cadres.OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Cadres.SmoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Cadres' 中資料行 'Smoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Cadres.SmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableOH_Cadres.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Cadres' 中資料行 'Date' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Cadres.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCinvestment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Cadres.TCinvestmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Cadres' 中資料行 'TCinvestment' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Cadres.TCinvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableOH_Cadres.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTypeNull()
            Me(Me.tableOH_Cadres.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeptNull() As Boolean
            Return Me.IsNull(Me.tableOH_Cadres.DeptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeptNull()
            Me(Me.tableOH_Cadres.DeptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOUNTNull() As Boolean
            Return Me.IsNull(Me.tableOH_Cadres.COUNTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOUNTNull()
            Me(Me.tableOH_Cadres.COUNTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbsalaryNull() As Boolean
            Return Me.IsNull(Me.tableOH_Cadres.bsalaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbsalaryNull()
            Me(Me.tableOH_Cadres.bsalaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHighestOvertimeNull() As Boolean
            Return Me.IsNull(Me.tableOH_Cadres.HighestOvertimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHighestOvertimeNull()
            Me(Me.tableOH_Cadres.HighestOvertimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditHNull() As Boolean
            Return Me.IsNull(Me.tableOH_Cadres.EditHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditHNull()
            Me(Me.tableOH_Cadres.EditHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherNull() As Boolean
            Return Me.IsNull(Me.tableOH_Cadres.OtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherNull()
            Me(Me.tableOH_Cadres.OtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoneyNull() As Boolean
            Return Me.IsNull(Me.tableOH_Cadres.SmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoneyNull()
            Me(Me.tableOH_Cadres.SmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableOH_Cadres.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableOH_Cadres.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCinvestmentNull() As Boolean
            Return Me.IsNull(Me.tableOH_Cadres.TCinvestmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCinvestmentNull()
            Me(Me.tableOH_Cadres.TCinvestmentColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OH_PercentRow
        Inherits Global.System.Data.DataRow
        
        Private tableOH_Percent As OH_PercentDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOH_Percent = CType(Me.Table,OH_PercentDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCinvestmentALL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Percent.TCinvestmentALLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Percent' 中資料行 'TCinvestmentALL' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Percent.TCinvestmentALLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OVERHEADALL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Percent.OVERHEADALLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Percent' 中資料行 'OVERHEADALL' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Percent.OVERHEADALLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Cadres() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Percent.CadresColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Percent' 中資料行 'Cadres' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Percent.CadresColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Month() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Percent.MonthColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Percent' 中資料行 'Month' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Percent.MonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FIOverhead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Percent.FIOverheadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Percent' 中資料行 'FIOverhead' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Percent.FIOverheadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableOH_Percent.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Percent' 中資料行 'Date' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Percent.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCinvestmentALLNull() As Boolean
            Return Me.IsNull(Me.tableOH_Percent.TCinvestmentALLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCinvestmentALLNull()
            Me(Me.tableOH_Percent.TCinvestmentALLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOVERHEADALLNull() As Boolean
            Return Me.IsNull(Me.tableOH_Percent.OVERHEADALLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOVERHEADALLNull()
            Me(Me.tableOH_Percent.OVERHEADALLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCadresNull() As Boolean
            Return Me.IsNull(Me.tableOH_Percent.CadresColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCadresNull()
            Me(Me.tableOH_Percent.CadresColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMonthNull() As Boolean
            Return Me.IsNull(Me.tableOH_Percent.MonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMonthNull()
            Me(Me.tableOH_Percent.MonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFIOverheadNull() As Boolean
            Return Me.IsNull(Me.tableOH_Percent.FIOverheadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFIOverheadNull()
            Me(Me.tableOH_Percent.FIOverheadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableOH_Percent.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableOH_Percent.DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class TurnoverCadresValuebonusRow
        Inherits Global.System.Data.DataRow
        
        Private tableTurnoverCadresValuebonus As TurnoverCadresValuebonusDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableTurnoverCadresValuebonus = CType(Me.Table,TurnoverCadresValuebonusDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTurnoverCadresValuebonus.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TurnoverCadresValuebonus' 中資料行 'NAME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnoverCadresValuebonus.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableTurnoverCadresValuebonus.DEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TurnoverCadresValuebonus' 中資料行 'DEPT' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnoverCadresValuebonus.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTurnoverCadresValuebonus.CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TurnoverCadresValuebonus' 中資料行 'CODE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnoverCadresValuebonus.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOB_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTurnoverCadresValuebonus.JOB_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TurnoverCadresValuebonus' 中資料行 'JOB_TYPE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnoverCadresValuebonus.JOB_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PayType() As String
            Get
                Try 
                    Return CType(Me(Me.tableTurnoverCadresValuebonus.PayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TurnoverCadresValuebonus' 中資料行 'PayType' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnoverCadresValuebonus.PayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTurnoverCadresValuebonus.FbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TurnoverCadresValuebonus' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnoverCadresValuebonus.FbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Svaluebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTurnoverCadresValuebonus.SvaluebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TurnoverCadresValuebonus' 中資料行 'Svaluebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnoverCadresValuebonus.SvaluebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MembersRatebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTurnoverCadresValuebonus.MembersRatebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TurnoverCadresValuebonus' 中資料行 'MembersRatebonus' 的值是 DBNull。"& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnoverCadresValuebonus.MembersRatebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateValuebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTurnoverCadresValuebonus.RateValuebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TurnoverCadresValuebonus' 中資料行 'RateValuebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnoverCadresValuebonus.RateValuebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SixSoneQbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTurnoverCadresValuebonus.SixSoneQbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TurnoverCadresValuebonus' 中資料行 'SixSoneQbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnoverCadresValuebonus.SixSoneQbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTurnoverCadresValuebonus.HighestOvertimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TurnoverCadresValuebonus' 中資料行 'HighestOvertime' 的值是 DBNull"& _ 
                            "。", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnoverCadresValuebonus.HighestOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableTurnoverCadresValuebonus.SmoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'TurnoverCadresValuebonus' 中資料行 'Smoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableTurnoverCadresValuebonus.SmoneyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
