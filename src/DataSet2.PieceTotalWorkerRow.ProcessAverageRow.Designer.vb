Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''代表資料表 PieceTotalWorker 的強型別資料列。
    '''</summary>
    Partial Public Class PieceTotalWorkerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.HighestOvertime9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'HighestOvertime9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.HighestOvertime9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.Smoney9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'Smoney9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.Smoney9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.EditH9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'EditH9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.EditH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tpay9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.Tpay9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'Tpay9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.Tpay9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateReached8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.RateReached8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'RateReached8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.RateReached8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.HighestOvertime8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'HighestOvertime8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.HighestOvertime8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.Smoney8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'Smoney8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.Smoney8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.EditH8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'EditH8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.EditH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tpay8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.Tpay8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'Tpay8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.Tpay8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.Date10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'Date10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.Date10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.Date9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'Date9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.Date9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.Date8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'Date8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.Date8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DeptSort() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.DeptSortColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'DeptSort' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.DeptSortColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property member9() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.member9Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'member9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.member9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property member8() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.member8Column),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'member8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.member8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmembersNull() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.membersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmembersNull()
            Me(Me.tablePieceTotalWorker.membersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdaysNull() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.AdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdaysNull()
            Me(Me.tablePieceTotalWorker.AdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArateNull() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.ArateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArateNull()
            Me(Me.tablePieceTotalWorker.ArateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFbonusNull() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.FbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFbonusNull()
            Me(Me.tablePieceTotalWorker.FbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCinvestmentNull() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.TCinvestmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCinvestmentNull()
            Me(Me.tablePieceTotalWorker.TCinvestmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSupportNull() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.SupportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSupportNull()
            Me(Me.tablePieceTotalWorker.SupportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAOvalueNull() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.AOvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAOvalueNull()
            Me(Me.tablePieceTotalWorker.AOvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASvalueNull() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.ASvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASvalueNull()
            Me(Me.tablePieceTotalWorker.ASvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateReachedNull() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.RateReachedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateReachedNull()
            Me(Me.tablePieceTotalWorker.RateReachedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHighestOvertimeNull() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.HighestOvertimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHighestOvertimeNull()
            Me(Me.tablePieceTotalWorker.HighestOvertimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoney10Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.Smoney10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoney10Null()
            Me(Me.tablePieceTotalWorker.Smoney10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditH10Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.EditH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditH10Null()
            Me(Me.tablePieceTotalWorker.EditH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpay10Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.Tpay10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpay10Null()
            Me(Me.tablePieceTotalWorker.Tpay10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateReached9Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.RateReached9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateReached9Null()
            Me(Me.tablePieceTotalWorker.RateReached9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHighestOvertime9Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.HighestOvertime9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHighestOvertime9Null()
            Me(Me.tablePieceTotalWorker.HighestOvertime9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoney9Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.Smoney9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoney9Null()
            Me(Me.tablePieceTotalWorker.Smoney9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditH9Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.EditH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditH9Null()
            Me(Me.tablePieceTotalWorker.EditH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpay9Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.Tpay9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpay9Null()
            Me(Me.tablePieceTotalWorker.Tpay9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateReached8Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.RateReached8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateReached8Null()
            Me(Me.tablePieceTotalWorker.RateReached8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHighestOvertime8Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.HighestOvertime8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHighestOvertime8Null()
            Me(Me.tablePieceTotalWorker.HighestOvertime8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoney8Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.Smoney8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoney8Null()
            Me(Me.tablePieceTotalWorker.Smoney8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditH8Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.EditH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditH8Null()
            Me(Me.tablePieceTotalWorker.EditH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpay8Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.Tpay8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpay8Null()
            Me(Me.tablePieceTotalWorker.Tpay8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate10Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.Date10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate10Null()
            Me(Me.tablePieceTotalWorker.Date10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate9Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.Date9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate9Null()
            Me(Me.tablePieceTotalWorker.Date9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate8Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.Date8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate8Null()
            Me(Me.tablePieceTotalWorker.Date8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeptSortNull() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.DeptSortColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeptSortNull()
            Me(Me.tablePieceTotalWorker.DeptSortColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismember9Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.member9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmember9Null()
            Me(Me.tablePieceTotalWorker.member9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Ismember8Null() As Boolean
            Return Me.IsNull(Me.tablePieceTotalWorker.member8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setmember8Null()
            Me(Me.tablePieceTotalWorker.member8Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''代表資料表 ProcessAverage 的強型別資料列。
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ProcessAverageRow
        Inherits Global.System.Data.DataRow
        
        Private tableProcessAverage As ProcessAverageDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableProcessAverage = CType(Me.Table,ProcessAverageDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableProcessAverage.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAverage' 中資料行 'Date' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAverage.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADays() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProcessAverage.ADaysColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAverage' 中資料行 'ADays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAverage.ADaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ADay() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProcessAverage.ADayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAverage' 中資料行 'ADay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAverage.ADayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCinvestment() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProcessAverage.TCinvestmentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAverage' 中資料行 'TCinvestment' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAverage.TCinvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fbonus() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProcessAverage.FbonusColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAverage' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAverage.FbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSubsidies() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProcessAverage.SSubsidiesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAverage' 中資料行 'SSubsidies' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAverage.SSubsidiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTIME() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProcessAverage.PTIMEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAverage' 中資料行 'PTIME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAverage.PTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProcessAverage.HighestOvertimeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAverage' 中資料行 'HighestOvertime' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAverage.HighestOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProcessAverage.EditHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAverage' 中資料行 'EditH' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAverage.EditHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProcessAverage.SmoneyColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAverage' 中資料行 'Smoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAverage.SmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avgdays() As Double
            Get
                Try 
                    Return CType(Me(Me.tableProcessAverage.avgdaysColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAverage' 中資料行 'avgdays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAverage.avgdaysColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
