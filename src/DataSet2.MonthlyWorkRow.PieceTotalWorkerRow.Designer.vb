Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MonthlyWorkRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.arateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'arate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.arateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bpaid() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.bpaidColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'bpaid' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.bpaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bsalary() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.bsalaryColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'bsalary' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.bsalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fbonus() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.fbonusColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.fbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dallowance() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.dallowanceColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'dallowance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.dallowanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property obonus() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.obonusColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'obonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.obonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property inspectionrate() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.inspectionrateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'inspectionrate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.inspectionrateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property overtimem() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.overtimemColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'overtimem' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.overtimemColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property forcebonus() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.forcebonusColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'forcebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.forcebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ppay() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.ppayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'ppay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.ppayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Actppay() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.ActppayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'Actppay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.ActppayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lastmonth() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.lastmonthColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'lastmonth' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.lastmonthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lastActppay() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.lastActppayColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'lastActppay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.lastActppayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lastmonth2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.lastmonth2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'lastmonth2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.lastmonth2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property lastActppay2() As Double
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.lastActppay2Column),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'lastActppay2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.lastActppay2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arate2() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.arate2Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'arate2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.arate2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property arate3() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.arate3Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'arate3' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.arate3Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeptNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.DeptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeptNull()
            Me(Me.tableMonthlyWork.DeptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsnameNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.nameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetnameNull()
            Me(Me.tableMonthlyWork.nameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscodeNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.codeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcodeNull()
            Me(Me.tableMonthlyWork.codeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsadaysNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.adaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetadaysNull()
            Me(Me.tableMonthlyWork.adaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsarateNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.arateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetarateNull()
            Me(Me.tableMonthlyWork.arateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbpaidNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.bpaidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbpaidNull()
            Me(Me.tableMonthlyWork.bpaidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbsalaryNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.bsalaryColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbsalaryNull()
            Me(Me.tableMonthlyWork.bsalaryColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfbonusNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.fbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfbonusNull()
            Me(Me.tableMonthlyWork.fbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdallowanceNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.dallowanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdallowanceNull()
            Me(Me.tableMonthlyWork.dallowanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsobonusNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.obonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetobonusNull()
            Me(Me.tableMonthlyWork.obonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinspectionrateNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.inspectionrateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinspectionrateNull()
            Me(Me.tableMonthlyWork.inspectionrateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsovertimemNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.overtimemColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetovertimemNull()
            Me(Me.tableMonthlyWork.overtimemColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsforcebonusNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.forcebonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetforcebonusNull()
            Me(Me.tableMonthlyWork.forcebonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsppayNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.ppayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetppayNull()
            Me(Me.tableMonthlyWork.ppayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsActppayNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.ActppayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetActppayNull()
            Me(Me.tableMonthlyWork.ActppayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslastmonthNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.lastmonthColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlastmonthNull()
            Me(Me.tableMonthlyWork.lastmonthColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslastActppayNull() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.lastActppayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlastActppayNull()
            Me(Me.tableMonthlyWork.lastActppayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Islastmonth2Null() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.lastmonth2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setlastmonth2Null()
            Me(Me.tableMonthlyWork.lastmonth2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslastActppay2Null() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.lastActppay2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlastActppay2Null()
            Me(Me.tableMonthlyWork.lastActppay2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isarate2Null() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.arate2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setarate2Null()
            Me(Me.tableMonthlyWork.arate2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Isarate3Null() As Boolean
            Return Me.IsNull(Me.tableMonthlyWork.arate3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Setarate3Null()
            Me(Me.tableMonthlyWork.arate3Column) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class PieceTotalWorkerRow
        Inherits Global.System.Data.DataRow
        
        Private tablePieceTotalWorker As PieceTotalWorkerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablePieceTotalWorker = CType(Me.Table,PieceTotalWorkerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property members() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.membersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'members' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.membersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.AdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'Adays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.AdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.ArateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'Arate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.ArateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.FbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.FbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCinvestment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.TCinvestmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'TCinvestment' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.TCinvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Support() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.SupportColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'Support' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.SupportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AOvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.AOvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'AOvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.AOvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.ASvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'ASvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.ASvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateReached() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.RateReachedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'RateReached' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.RateReachedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.HighestOvertimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'HighestOvertime' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.HighestOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.Smoney10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'Smoney10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.Smoney10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.EditH10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'EditH10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.EditH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tpay10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.Tpay10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'Tpay10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.Tpay10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateReached9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tablePieceTotalWorker.RateReached9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceTotalWorker' 中資料行 'RateReached9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tablePieceTotalWorker.RateReached9Column) = value
            End Set
        End Property
        
    End Class
    
End Class
