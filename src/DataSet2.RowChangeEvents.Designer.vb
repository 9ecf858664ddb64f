Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Each handler takes the sender and an argument class tied to one table. A handler written for
    ''' one table's rows therefore does not match another table's handler type.
    ''' </summary>
    Public Delegate Sub CadresValueWorkerRowChangeEventHandler(ByVal sender As Object, ByVal e As CadresValueWorkerRowChangeEvent)
    
    ''' <summary>
    ''' The pattern is the same as above. Keep the second parameter's type in step with the row
    ''' class if that class is renamed.
    ''' </summary>
    Public Delegate Sub MonthlyWorkRowChangeEventHandler(ByVal sender As Object, ByVal e As MonthlyWorkRowChangeEvent)
    
    Public Delegate Sub OH_CadresRowChangeEventHandler(ByVal sender As Object, ByVal e As OH_CadresRowChangeEvent)
    
    Public Delegate Sub OH_MonthRowChangeEventHandler(ByVal sender As Object, ByVal e As OH_MonthRowChangeEvent)
    
    Public Delegate Sub OH_PercentRowChangeEventHandler(ByVal sender As Object, ByVal e As OH_PercentRowChangeEvent)
    
    Public Delegate Sub OH_WorkersRowChangeEventHandler(ByVal sender As Object, ByVal e As OH_WorkersRowChangeEvent)
    
    Public Delegate Sub PayWorkLeaveRowChangeEventHandler(ByVal sender As Object, ByVal e As PayWorkLeaveRowChangeEvent)
    
    Public Delegate Sub PieceHighWorkerRowChangeEventHandler(ByVal sender As Object, ByVal e As PieceHighWorkerRowChangeEvent)
    
    Public Delegate Sub PieceTotalWorkerRowChangeEventHandler(ByVal sender As Object, ByVal e As PieceTotalWorkerRowChangeEvent)
    
    Public Delegate Sub ProcessAllRowChangeEventHandler(ByVal sender As Object, ByVal e As ProcessAllRowChangeEvent)
    
    Public Delegate Sub ProcessAverageRowChangeEventHandler(ByVal sender As Object, ByVal e As ProcessAverageRowChangeEvent)
    
    Public Delegate Sub SelectDibsRowChangeEventHandler(ByVal sender As Object, ByVal e As SelectDibsRowChangeEvent)
    
    Public Delegate Sub SeparationWageMergeRowChangeEventHandler(ByVal sender As Object, ByVal e As SeparationWageMergeRowChangeEvent)
    
    Public Delegate Sub ThreeMonthTotalRowChangeEventHandler(ByVal sender As Object, ByVal e As ThreeMonthTotalRowChangeEvent)
    
    Public Delegate Sub TurnoverCadresValuebonusRowChangeEventHandler(ByVal sender As Object, ByVal e As TurnoverCadresValuebonusRowChangeEvent)
    
    Partial Public Class PieceHighWorkerRowChangeEvent
        Inherits Global.System.EventArgs
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PieceHighWorkerRow
            Get
                ' This returns the row reference itself, not a copy, so edits made through it
                ' change the live row in its table.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' Compare against the exact DataRowAction member. Change, ChangeOriginal and
                ' ChangeCurrentAndOriginal are separate values, so a test for Change alone misses
                ' the other two.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class CadresValueWorkerRowChangeEvent
        Inherits Global.System.EventArgs
        
        ''' <summary>
        ''' This is the row the event is about. It may be in the Deleted state when Action is
        ''' Delete.
        ''' </summary>
        Private eventRow As CadresValueWorkerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        ''' <summary>
        ''' The debugger steps over members marked this way, so set breakpoints in the handlers, not
        ''' here.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As CadresValueWorkerRow, ByVal action As Global.System.Data.DataRowAction)
            ' This only runs the empty EventArgs constructor, so no base state depends on the
            ' order of the next two lines.
            MyBase.New
            ' Only the reference is kept. Later edits to the row show through this event argument.
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As CadresValueWorkerRow
            Get
                ' If Action is Delete and the row is already deleted, reading its current values
                ' throws. Read them with DataRowVersion.Original instead.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' This is fixed at construction, so a handler that edits the row does not change
                ' what Action reports.
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class MonthlyWorkRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As MonthlyWorkRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As MonthlyWorkRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As MonthlyWorkRow
            Get
                ' Handlers that keep this reference after the event see any later changes to the
                ' monthly work row.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class PieceTotalWorkerRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As PieceTotalWorkerRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As PieceTotalWorkerRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As PieceTotalWorkerRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ProcessAverageRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ProcessAverageRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ProcessAverageRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ProcessAverageRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class SeparationWageMergeRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As SeparationWageMergeRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As SeparationWageMergeRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As SeparationWageMergeRow
            Get
                ' After a delete, read this row's values through the Original version, because its
                ' current values are unavailable.
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class ThreeMonthTotalRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As ThreeMonthTotalRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As ThreeMonthTotalRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As ThreeMonthTotalRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OH_WorkersRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OH_WorkersRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OH_WorkersRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OH_WorkersRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OH_MonthRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OH_MonthRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OH_MonthRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OH_MonthRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OH_CadresRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OH_CadresRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OH_CadresRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OH_CadresRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class OH_PercentRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As OH_PercentRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As OH_PercentRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As OH_PercentRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                Return Me.eventAction
            End Get
        End Property
    End Class
    
    '''<summary>
    '''Row event argument class
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Public Class TurnoverCadresValuebonusRowChangeEvent
        Inherits Global.System.EventArgs
        
        Private eventRow As TurnoverCadresValuebonusRow
        
        Private eventAction As Global.System.Data.DataRowAction
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New(ByVal row As TurnoverCadresValuebonusRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New
            Me.eventRow = row
            Me.eventAction = action
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Row() As TurnoverCadresValuebonusRow
            Get
                Return Me.eventRow
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Action() As Global.System.Data.DataRowAction
            Get
                ' A handler can use this to skip Rollback and Commit notices when it only cares
                ' about value edits.
                Return Me.eventAction
            End Get
        End Property
    End Class
End Class
