Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class ProcessAllRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property directmoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.directmoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'directmoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.directmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property indirectmoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.indirectmoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'indirectmoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.indirectmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property gxpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.gxpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'gxpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.gxpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p1() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.p1Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'p1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.p1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.p2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'p2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.p2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property p3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.p3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'p3' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.p3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property avgpay() As String
            Get
                Try 
                    Return CType(Me(Me.tableProcessAll.avgpayColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'ProcessAll' 中資料行 'avgpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableProcessAll.avgpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tableProcessAll.dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tableProcessAll.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstdaysNull() As Boolean
            Return Me.IsNull(Me.tableProcessAll.tdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettdaysNull()
            Me(Me.tableProcessAll.tdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstpeopleNull() As Boolean
            Return Me.IsNull(Me.tableProcessAll.tpeopleColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettpeopleNull()
            Me(Me.tableProcessAll.tpeopleColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstmoneyNull() As Boolean
            Return Me.IsNull(Me.tableProcessAll.tmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettmoneyNull()
            Me(Me.tableProcessAll.tmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssfmoneyNull() As Boolean
            Return Me.IsNull(Me.tableProcessAll.sfmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsfmoneyNull()
            Me(Me.tableProcessAll.sfmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavgtdaysNull() As Boolean
            Return Me.IsNull(Me.tableProcessAll.avgtdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavgtdaysNull()
            Me(Me.tableProcessAll.avgtdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavgtmoneyNull() As Boolean
            Return Me.IsNull(Me.tableProcessAll.avgtmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavgtmoneyNull()
            Me(Me.tableProcessAll.avgtmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavgsfmoneyNull() As Boolean
            Return Me.IsNull(Me.tableProcessAll.avgsfmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavgsfmoneyNull()
            Me(Me.tableProcessAll.avgsfmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdirectmoneyNull() As Boolean
            Return Me.IsNull(Me.tableProcessAll.directmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdirectmoneyNull()
            Me(Me.tableProcessAll.directmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsindirectmoneyNull() As Boolean
            Return Me.IsNull(Me.tableProcessAll.indirectmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetindirectmoneyNull()
            Me(Me.tableProcessAll.indirectmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsgxpayNull() As Boolean
            Return Me.IsNull(Me.tableProcessAll.gxpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetgxpayNull()
            Me(Me.tableProcessAll.gxpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp1Null() As Boolean
            Return Me.IsNull(Me.tableProcessAll.p1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp1Null()
            Me(Me.tableProcessAll.p1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp2Null() As Boolean
            Return Me.IsNull(Me.tableProcessAll.p2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp2Null()
            Me(Me.tableProcessAll.p2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isp3Null() As Boolean
            Return Me.IsNull(Me.tableProcessAll.p3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setp3Null()
            Me(Me.tableProcessAll.p3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsavgpayNull() As Boolean
            Return Me.IsNull(Me.tableProcessAll.avgpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetavgpayNull()
            Me(Me.tableProcessAll.avgpayColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PieceHighWorkerRow
        Inherits Global.System.Data.DataRow
        
        Private tablePieceHighWorker As PieceHighWorkerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePieceHighWorker = CType(Me.Table,PieceHighWorkerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dept() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.DeptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Dept' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.DeptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Name' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Code() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.CodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Code' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.CodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Job_Type() As String
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.Job_TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Job_Type' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.Job_TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.AdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Adays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.AdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Hire_Date1() As Date
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.Hire_Date1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Hire_Date1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.Hire_Date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.FbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.FbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.ASvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'ASvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.ASvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.ArateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Arate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.ArateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateReached() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.RateReachedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'RateReached' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.RateReachedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.HighestOvertimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'HighestOvertime' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.HighestOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.Smoney10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Smoney10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.Smoney10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.EditH10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'EditH10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.EditH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tpay10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.Tpay10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Tpay10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.Tpay10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.Smoney9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Smoney9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.Smoney9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.EditH9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'EditH9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.EditH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tpay9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.Tpay9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Tpay9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.Tpay9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.Smoney8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Smoney8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.Smoney8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.EditH8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'EditH8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.EditH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tpay8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.Tpay8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Tpay8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.Tpay8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCinvestment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.TCinvestmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'TCinvestment' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.TCinvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCinvestmentSupport() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.TCinvestmentSupportColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'TCinvestmentSupport' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.TCinvestmentSupportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSubsidies() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.SSubsidiesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'SSubsidies' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.SSubsidiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTIME() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.PTIMEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'PTIME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.PTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AOvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.AOvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'AOvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.AOvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.Arate9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Arate9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.Arate9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.Arate8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'Arate8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.Arate8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateReached9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceHighWorker.RateReached9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceHighWorker' 中資料行 'RateReached9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceHighWorker.RateReached9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
