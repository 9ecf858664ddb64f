Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class SelectDibsRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deptcode() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.deptcodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'deptcode' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.deptcodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'CODE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'NAME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.DEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'DEPT' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property JOB_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.JOB_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'JOB_TYPE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.JOB_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hire_date1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.hire_date1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'hire_date1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.hire_date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property smoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.smoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'smoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.smoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jine100() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.jine100Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'jine100' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.jine100Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jine50() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.jine50Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'jine50' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.jine50Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jine20() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.jine20Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'jine20' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.jine20Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jine10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.jine10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'jine10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.jine10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jine5() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.jine5Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'jine5' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.jine5Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property jine1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.jine1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'jine1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.jine1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableSelectDibs.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'SelectDibs' 中資料行 'Date' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableSelectDibs.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBD_NameNull() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.BD_NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBD_NameNull()
            Me(Me.tableSelectDibs.BD_NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeptcodeNull() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.deptcodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeptcodeNull()
            Me(Me.tableSelectDibs.deptcodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCODENull() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.CODEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCODENull()
            Me(Me.tableSelectDibs.CODEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAMENull() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAMENull()
            Me(Me.tableSelectDibs.NAMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDEPTNull() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.DEPTColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDEPTNull()
            Me(Me.tableSelectDibs.DEPTColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJOB_TYPENull() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.JOB_TYPEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJOB_TYPENull()
            Me(Me.tableSelectDibs.JOB_TYPEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ishire_date1Null() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.hire_date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Sethire_date1Null()
            Me(Me.tableSelectDibs.hire_date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssmoneyNull() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.smoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsmoneyNull()
            Me(Me.tableSelectDibs.smoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjine100Null() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.jine100Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjine100Null()
            Me(Me.tableSelectDibs.jine100Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjine50Null() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.jine50Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjine50Null()
            Me(Me.tableSelectDibs.jine50Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjine20Null() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.jine20Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjine20Null()
            Me(Me.tableSelectDibs.jine20Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjine10Null() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.jine10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjine10Null()
            Me(Me.tableSelectDibs.jine10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjine5Null() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.jine5Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjine5Null()
            Me(Me.tableSelectDibs.jine5Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isjine1Null() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.jine1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setjine1Null()
            Me(Me.tableSelectDibs.jine1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableSelectDibs.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DateNull()
            Me(Me.tableSelectDibs.DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PayWorkLeaveRow
        Inherits Global.System.Data.DataRow
        
        Private tablePayWorkLeave As PayWorkLeaveDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePayWorkLeave = CType(Me.Table,PayWorkLeaveDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property code() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayWorkLeave.codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PayWorkLeave' 中資料行 'code' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayWorkLeave.codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayWorkLeave.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PayWorkLeave' 中資料行 'name' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayWorkLeave.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dept() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayWorkLeave.deptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PayWorkLeave' 中資料行 'dept' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayWorkLeave.deptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property szhiwu() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayWorkLeave.szhiwuColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PayWorkLeave' 中資料行 'szhiwu' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayWorkLeave.szhiwuColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property q0date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePayWorkLeave.q0dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PayWorkLeave' 中資料行 'q0date' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayWorkLeave.q0dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property q1date() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePayWorkLeave.q1dateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PayWorkLeave' 中資料行 'q1date' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayWorkLeave.q1dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property qqdays() As String
            Get
                Try 
                    Return CType(Me(Me.tablePayWorkLeave.qqdaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PayWorkLeave' 中資料行 'qqdays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayWorkLeave.qqdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property smoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePayWorkLeave.smoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PayWorkLeave' 中資料行 'smoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePayWorkLeave.smoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodeNull() As Boolean
            Return Me.IsNull(Me.tablePayWorkLeave.codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodeNull()
            Me(Me.tablePayWorkLeave.codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tablePayWorkLeave.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tablePayWorkLeave.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdeptNull() As Boolean
            Return Me.IsNull(Me.tablePayWorkLeave.deptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdeptNull()
            Me(Me.tablePayWorkLeave.deptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsszhiwuNull() As Boolean
            Return Me.IsNull(Me.tablePayWorkLeave.szhiwuColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetszhiwuNull()
            Me(Me.tablePayWorkLeave.szhiwuColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isq0dateNull() As Boolean
            Return Me.IsNull(Me.tablePayWorkLeave.q0dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setq0dateNull()
            Me(Me.tablePayWorkLeave.q0dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isq1dateNull() As Boolean
            Return Me.IsNull(Me.tablePayWorkLeave.q1dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setq1dateNull()
            Me(Me.tablePayWorkLeave.q1dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsqqdaysNull() As Boolean
            Return Me.IsNull(Me.tablePayWorkLeave.qqdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetqqdaysNull()
            Me(Me.tablePayWorkLeave.qqdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssmoneyNull() As Boolean
            Return Me.IsNull(Me.tablePayWorkLeave.smoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsmoneyNull()
            Me(Me.tablePayWorkLeave.smoneyColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ProcessAllRow
        Inherits Global.System.Data.DataRow
        
        Private tableProcessAll As ProcessAllDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProcessAll = CType(Me.Table,ProcessAllDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'date' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tdays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.tdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'tdays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.tdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tpeople() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.tpeopleColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'tpeople' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.tpeopleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property tmoney() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.tmoneyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'tmoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.tmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property sfmoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.sfmoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'sfmoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.sfmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avgtdays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.avgtdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'avgtdays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.avgtdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avgtmoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.avgtmoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'avgtmoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.avgtmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avgsfmoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.avgsfmoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'avgsfmoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.avgsfmoneyColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
