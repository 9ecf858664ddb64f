Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PieceHighWorkerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateReached8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.RateReached8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'RateReached8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.RateReached8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.HighestOvertime9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'HighestOvertime9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.HighestOvertime9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.HighestOvertime8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'HighestOvertime8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.HighestOvertime8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Money() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.MoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Money' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.MoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date10() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.Date10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Date10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.Date10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date9() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.Date9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Date9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.Date9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date8() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.Date8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Date8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.Date8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeptNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.DeptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeptNull()
            Me(Me.tablePieceHighWorker.DeptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tablePieceHighWorker.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeNull()
            Me(Me.tablePieceHighWorker.CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob_TypeNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.Job_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob_TypeNull()
            Me(Me.tablePieceHighWorker.Job_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdaysNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.AdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdaysNull()
            Me(Me.tablePieceHighWorker.AdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHire_Date1Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.Hire_Date1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHire_Date1Null()
            Me(Me.tablePieceHighWorker.Hire_Date1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFbonusNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.FbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFbonusNull()
            Me(Me.tablePieceHighWorker.FbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASvalueNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.ASvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASvalueNull()
            Me(Me.tablePieceHighWorker.ASvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArateNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.ArateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArateNull()
            Me(Me.tablePieceHighWorker.ArateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateReachedNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.RateReachedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateReachedNull()
            Me(Me.tablePieceHighWorker.RateReachedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHighestOvertimeNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.HighestOvertimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHighestOvertimeNull()
            Me(Me.tablePieceHighWorker.HighestOvertimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoney10Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.Smoney10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoney10Null()
            Me(Me.tablePieceHighWorker.Smoney10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditH10Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.EditH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditH10Null()
            Me(Me.tablePieceHighWorker.EditH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpay10Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.Tpay10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpay10Null()
            Me(Me.tablePieceHighWorker.Tpay10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoney9Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.Smoney9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoney9Null()
            Me(Me.tablePieceHighWorker.Smoney9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditH9Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.EditH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditH9Null()
            Me(Me.tablePieceHighWorker.EditH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpay9Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.Tpay9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpay9Null()
            Me(Me.tablePieceHighWorker.Tpay9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoney8Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.Smoney8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoney8Null()
            Me(Me.tablePieceHighWorker.Smoney8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditH8Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.EditH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditH8Null()
            Me(Me.tablePieceHighWorker.EditH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpay8Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.Tpay8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpay8Null()
            Me(Me.tablePieceHighWorker.Tpay8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCinvestmentNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.TCinvestmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCinvestmentNull()
            Me(Me.tablePieceHighWorker.TCinvestmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCinvestmentSupportNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.TCinvestmentSupportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCinvestmentSupportNull()
            Me(Me.tablePieceHighWorker.TCinvestmentSupportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSSubsidiesNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.SSubsidiesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSSubsidiesNull()
            Me(Me.tablePieceHighWorker.SSubsidiesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPTIMENull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.PTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPTIMENull()
            Me(Me.tablePieceHighWorker.PTIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAOvalueNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.AOvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAOvalueNull()
            Me(Me.tablePieceHighWorker.AOvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArate9Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.Arate9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArate9Null()
            Me(Me.tablePieceHighWorker.Arate9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArate8Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.Arate8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArate8Null()
            Me(Me.tablePieceHighWorker.Arate8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateReached9Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.RateReached9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateReached9Null()
            Me(Me.tablePieceHighWorker.RateReached9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateReached8Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.RateReached8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateReached8Null()
            Me(Me.tablePieceHighWorker.RateReached8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHighestOvertime9Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.HighestOvertime9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHighestOvertime9Null()
            Me(Me.tablePieceHighWorker.HighestOvertime9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHighestOvertime8Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.HighestOvertime8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHighestOvertime8Null()
            Me(Me.tablePieceHighWorker.HighestOvertime8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMoneyNull() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.MoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMoneyNull()
            Me(Me.tablePieceHighWorker.MoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate10Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.Date10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate10Null()
            Me(Me.tablePieceHighWorker.Date10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate9Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.Date9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate9Null()
            Me(Me.tablePieceHighWorker.Date9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate8Null() As Boolean
            Return Me.IsNull(Me.tablePieceHighWorker.Date8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate8Null()
            Me(Me.tablePieceHighWorker.Date8Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CadresValueWorkerRow
        Inherits Global.System.Data.DataRow
        
        Private tableCadresValueWorker As CadresValueWorkerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCadresValueWorker = CType(Me.Table,CadresValueWorkerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dept() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.DeptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Dept' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.DeptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Name' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Code' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.Job_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Job_Type' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.Job_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.ArateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Arate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.ArateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.FbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.FbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateReached() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.RateReachedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'RateReached' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.RateReachedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SValuebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.SValuebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'SValuebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.SValuebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MembersRate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.MembersRateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'MembersRate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.MembersRateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MembersRatebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.MembersRatebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'MembersRatebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.MembersRatebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateSValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.RateSValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'RateSValue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.RateSValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateValuebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.RateValuebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'RateValuebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.RateValuebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SixSoneQ() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.SixSoneQColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'SixSoneQ' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.SixSoneQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SixSoneQbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.SixSoneQbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'SixSoneQbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.SixSoneQbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOverTime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.HighestOverTimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'HighestOverTime' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.HighestOverTimeColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
