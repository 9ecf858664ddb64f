Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class ThreeMonthTotalRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSmoney1AgoNull()
            Me(Me.tableThreeMonthTotal.Smoney1AgoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDate1AgoNull() As Boolean
            Return Me.IsNull(Me.tableThreeMonthTotal.Date1AgoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDate1AgoNull()
            Me(Me.tableThreeMonthTotal.Date1AgoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsCountNull() As Boolean
            Return Me.IsNull(Me.tableThreeMonthTotal.CountColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetCountNull()
            Me(Me.tableThreeMonthTotal.CountColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSmoneyNull() As Boolean
            Return Me.IsNull(Me.tableThreeMonthTotal.SmoneyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSmoneyNull()
            Me(Me.tableThreeMonthTotal.SmoneyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableThreeMonthTotal.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_DateNull()
            Me(Me.tableThreeMonthTotal.DateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsALLAVGNull() As Boolean
            Return Me.IsNull(Me.tableThreeMonthTotal.ALLAVGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetALLAVGNull()
            Me(Me.tableThreeMonthTotal.ALLAVGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsYearNull() As Boolean
            Return Me.IsNull(Me.tableThreeMonthTotal.YearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetYearNull()
            Me(Me.tableThreeMonthTotal.YearColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Public Class OH_WorkersRow
        Inherits Global.System.Data.DataRow
        
        Private tableOH_Workers As OH_WorkersDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOH_Workers = CType(Me.Table,OH_WorkersDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'Type' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Dept() As String
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.DeptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'Dept' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.DeptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TCinvestment() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.TCinvestmentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'TCinvestment' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.TCinvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fbonus() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.FbonusColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.FbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TCinvestmentSupport() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.TCinvestmentSupportColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'TCinvestmentSupport' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.TCinvestmentSupportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SSubsidies() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.SSubsidiesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'SSubsidies' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.SSubsidiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PTIME() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.PTIMEColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'PTIME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.PTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HighestOvertime() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.HighestOvertimeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'HighestOvertime' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.HighestOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EditH() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.EditHColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'EditH' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.EditHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OverheadAll() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.OverheadAllColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'OverheadAll' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.OverheadAllColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Rate() As Double
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.RateColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'Rate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.RateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NoTProd() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.NoTProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'NoTProd' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.NoTProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Hand() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.HandColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'Hand' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.HandColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Machine() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.MachineColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'Machine' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.MachineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Prod() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.ProdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'Prod' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.ProdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TOOL() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.TOOLColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'TOOL' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.TOOLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FIOverhead() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.FIOverheadColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'FIOverhead' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.FIOverheadColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableOH_Workers.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Workers' 中資料行 'Date' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Workers.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTypeNull()
            Me(Me.tableOH_Workers.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDeptNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.DeptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDeptNull()
            Me(Me.tableOH_Workers.DeptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTCinvestmentNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.TCinvestmentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTCinvestmentNull()
            Me(Me.tableOH_Workers.TCinvestmentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFbonusNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.FbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFbonusNull()
            Me(Me.tableOH_Workers.FbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTCinvestmentSupportNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.TCinvestmentSupportColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTCinvestmentSupportNull()
            Me(Me.tableOH_Workers.TCinvestmentSupportColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsSSubsidiesNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.SSubsidiesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetSSubsidiesNull()
            Me(Me.tableOH_Workers.SSubsidiesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsPTIMENull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.PTIMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetPTIMENull()
            Me(Me.tableOH_Workers.PTIMEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHighestOvertimeNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.HighestOvertimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHighestOvertimeNull()
            Me(Me.tableOH_Workers.HighestOvertimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsEditHNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.EditHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetEditHNull()
            Me(Me.tableOH_Workers.EditHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsOverheadAllNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.OverheadAllColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetOverheadAllNull()
            Me(Me.tableOH_Workers.OverheadAllColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsRateNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.RateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetRateNull()
            Me(Me.tableOH_Workers.RateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsNoTProdNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.NoTProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetNoTProdNull()
            Me(Me.tableOH_Workers.NoTProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsHandNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.HandColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetHandNull()
            Me(Me.tableOH_Workers.HandColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsMachineNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.MachineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetMachineNull()
            Me(Me.tableOH_Workers.MachineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsProdNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.ProdColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetProdNull()
            Me(Me.tableOH_Workers.ProdColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTOOLNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.TOOLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTOOLNull()
            Me(Me.tableOH_Workers.TOOLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsFIOverheadNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.FIOverheadColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetFIOverheadNull()
            Me(Me.tableOH_Workers.FIOverheadColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function Is_DateNull() As Boolean
            Return Me.IsNull(Me.tableOH_Workers.DateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub Set_DateNull()
            Me(Me.tableOH_Workers.DateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class OH_MonthRow
        Inherits Global.System.Data.DataRow
        
        Private tableOH_Month As OH_MonthDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableOH_Month = CType(Me.Table,OH_MonthDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Type() As String
            Get
                Try 
                    Return CType(Me(Me.tableOH_Month.TypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Month' 中資料行 'Type' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Month.TypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Dept() As String
            Get
                Try 
                    Return CType(Me(Me.tableOH_Month.DeptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Month' 中資料行 'Dept' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Month.DeptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bpaid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Month.BpaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Month' 中資料行 'Bpaid' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Month.BpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Obonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Month.ObonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Month' 中資料行 'Obonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Month.ObonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OvertimeM() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Month.OvertimeMColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Month' 中資料行 'OvertimeM' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Month.OvertimeMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ForceBonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Month.ForceBonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Month' 中資料行 'ForceBonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Month.ForceBonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Ppay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Month.PpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Month' 中資料行 'Ppay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Month.PpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableOH_Month.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Month' 中資料行 'Date' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Month.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TCinvestment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableOH_Month.TCinvestmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'OH_Month' 中資料行 'TCinvestment' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableOH_Month.TCinvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsTypeNull() As Boolean
            Return Me.IsNull(Me.tableOH_Month.TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetTypeNull()
            Me(Me.tableOH_Month.TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsDeptNull() As Boolean
            Return Me.IsNull(Me.tableOH_Month.DeptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetDeptNull()
            Me(Me.tableOH_Month.DeptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsBpaidNull() As Boolean
            Return Me.IsNull(Me.tableOH_Month.BpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Sub SetBpaidNull()
            Me(Me.tableOH_Month.BpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Function IsObonusNull() As Boolean
            Return Me.IsNull(Me.tableOH_Month.ObonusColumn)
        End Function
        
    End Class
    
End Class
