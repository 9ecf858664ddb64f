Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadresValuebonusDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' Each column property returns the field bound by InitClass, or by InitVars after Clone or
        ''' deserialization.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SmembersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmembers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BDSValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBDSValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MembersRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembersRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MembersRatebonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMembersRatebonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateSValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateSValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateValuebonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateValuebonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SixSoneQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSixSoneQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SixSoneQbonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSixSoneQbonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property complementColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomplement
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HighestOvertimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighestOvertime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SmoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmoney
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TPayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTPay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SelfExColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelfEx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastPpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PyDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPyDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TypeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTypeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Browsable(false) keeps Count out of designer property grids. It equals the
                ' number of rows, including rows marked Deleted.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As CadresValuebonusRow
            Get
                ' An index outside 0 to Count - 1 throws. Row positions shift when rows are added
                ' or removed, so an index is not a stable identity; SEQ is.
                Return CType(Me.Rows(index),CadresValuebonusRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Event CadresValuebonusRowChanging As CadresValuebonusRowChangeEventHandler
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Event CadresValuebonusRowChanged As CadresValuebonusRowChangeEventHandler
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Event CadresValuebonusRowDeleting As CadresValuebonusRowChangeEventHandler
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Event CadresValuebonusRowDeleted As CadresValuebonusRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCadresValuebonusRow(ByVal row As CadresValuebonusRow)
            ' The row must come from this table's NewCadresValuebonusRow or NewRow. A row that
            ' already belongs to a table, this one or another, throws an ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCadresValuebonusRow(ByVal DeptCode As String, ByVal DEPT As String, ByVal NAME As String, ByVal CODE As String, ByVal Job_TypeCode As String, _
                    ByVal JOB_TYPE As String, ByVal Hire_Date1 As Date, ByVal Hire_Date2 As Date, ByVal PayDate As Date, ByVal PayType As String, _
                    ByVal Fulldays As Decimal, ByVal Adays As Decimal, ByVal sdays As Decimal, ByVal Arate As Decimal, ByVal Expectations As Decimal, _
                    ByVal Bsalary As Decimal, ByVal Fbonus As Decimal, ByVal ARatePay As Decimal, ByVal AOvalue As Decimal, ByVal ASvalue As Decimal, _
                    ByVal ARvalue As Decimal, ByVal RateReached As Decimal, ByVal SValuebonus As Decimal, ByVal NOMembers As Decimal, ByVal Smembers As Decimal, _
                    ByVal BDSValue As Decimal, ByVal MembersRate As Decimal, ByVal MembersRatebonus As Decimal, ByVal RateSValue As Decimal, ByVal RateValuebonus As Decimal, _
                    ByVal SixSoneQ As Decimal, ByVal SixSoneQbonus As Decimal, ByVal complement As Decimal, ByVal HighestOvertime As Decimal, ByVal Smoney As Decimal, _
                    ByVal TPay As Decimal, ByVal _DATE As String, ByVal SelfEx As Decimal, ByVal LastPpay As Decimal, ByVal type As String, _
                    ByVal PyDate As String, ByVal TypeCode As String) As CadresValuebonusRow
            ' NewRow builds the row through NewRowFromBuilder, so the cast to the typed row always
            ' succeeds.
            Dim rowCadresValuebonusRow As CadresValuebonusRow = CType(Me.NewRow,CadresValuebonusRow)
            ' The leading Nothing fills the SEQ slot so AutoIncrement assigns the key. Every
            ' following value is placed by position, so this array must list values in exactly the
            ' order the columns are added in InitClass. That is 43 entries: SEQ plus 42
            ' parameters. If a column is inserted or reordered there and not here, every later
            ' value shifts one column over. A decimal landing in a string column is converted
            ' silently, while a string landing in a Date or Decimal column fails conversion.
            Dim columnValuesArray() As Object = New Object() {Nothing, DeptCode, DEPT, NAME, CODE, Job_TypeCode, JOB_TYPE, Hire_Date1, Hire_Date2, PayDate, PayType, Fulldays, Adays, sdays, Arate, Expectations, Bsalary, Fbonus, ARatePay, AOvalue, ASvalue, ARvalue, RateReached, SValuebonus, NOMembers, Smembers, BDSValue, MembersRate, MembersRatebonus, RateSValue, RateValuebonus, SixSoneQ, SixSoneQbonus, complement, HighestOvertime, Smoney, TPay, _DATE, SelfEx, LastPpay, type, PyDate, TypeCode}
            ' Assigning ItemArray checks each value against its column before the row joins the
            ' table. A DEPT, NAME, CODE, JOB_TYPE or PayType longer than 30 characters, or a _DATE
            ' longer than 10, fails here. For _DATE, a 10-character string fits and an
            ' 11-character one does not.
            rowCadresValuebonusRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCadresValuebonusRow)
            Return rowCadresValuebonusRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySEQ(ByVal SEQ As Long) As CadresValuebonusRow
            ' Looks the row up by primary key. It returns Nothing when no row has that SEQ, so
            ' callers must check before using the result.
            Return CType(Me.Rows.Find(New Object() {SEQ}),CadresValuebonusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            ' Rows also holds rows marked Deleted until changes are accepted. Enumerating them
            ' yields those rows too, and reading their current values throws.
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            ' The base Clone creates the new table through CreateInstance and copies the column
            ' structure but no rows.
            Dim cln As CadresValuebonusDataTable = CType(MyBase.Clone,CadresValuebonusDataTable)
            ' The column fields of the new table must be bound to its own columns. Without this,
            ' the typed column properties of the clone would not return the clone's columns.
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            ' Clone and Copy obtain the new table from here, so the copy is the typed table and
            ' not a plain DataTable.
            Return New CadresValuebonusDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            ' Columns are bound by name, so each string here must equal the name given in
            ' InitClass. A mismatch leaves that field Nothing, and the matching column property
            ' then returns Nothing.
            Me.columnSEQ = MyBase.Columns("SEQ")
            Me.columnDeptCode = MyBase.Columns("DeptCode")
            Me.columnDEPT = MyBase.Columns("DEPT")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnCODE = MyBase.Columns("CODE")
            Me.columnJob_TypeCode = MyBase.Columns("Job_TypeCode")
            Me.columnJOB_TYPE = MyBase.Columns("JOB_TYPE")
            Me.columnHire_Date1 = MyBase.Columns("Hire_Date1")
            Me.columnHire_Date2 = MyBase.Columns("Hire_Date2")
            Me.columnPayDate = MyBase.Columns("PayDate")
            Me.columnPayType = MyBase.Columns("PayType")
            Me.columnFulldays = MyBase.Columns("Fulldays")
            Me.columnAdays = MyBase.Columns("Adays")
            Me.columnsdays = MyBase.Columns("sdays")
            Me.columnArate = MyBase.Columns("Arate")
            Me.columnExpectations = MyBase.Columns("Expectations")
            Me.columnBsalary = MyBase.Columns("Bsalary")
            Me.columnFbonus = MyBase.Columns("Fbonus")
            Me.columnARatePay = MyBase.Columns("ARatePay")
            Me.columnAOvalue = MyBase.Columns("AOvalue")
            Me.columnASvalue = MyBase.Columns("ASvalue")
            Me.columnARvalue = MyBase.Columns("ARvalue")
            Me.columnRateReached = MyBase.Columns("RateReached")
            Me.columnSValuebonus = MyBase.Columns("SValuebonus")
            Me.columnNOMembers = MyBase.Columns("NOMembers")
            Me.columnSmembers = MyBase.Columns("Smembers")
            Me.columnBDSValue = MyBase.Columns("BDSValue")
            Me.columnMembersRate = MyBase.Columns("MembersRate")
            Me.columnMembersRatebonus = MyBase.Columns("MembersRatebonus")
            Me.columnRateSValue = MyBase.Columns("RateSValue")
            Me.columnRateValuebonus = MyBase.Columns("RateValuebonus")
            Me.columnSixSoneQ = MyBase.Columns("SixSoneQ")
            Me.columnSixSoneQbonus = MyBase.Columns("SixSoneQbonus")
            Me.columncomplement = MyBase.Columns("complement")
            Me.columnHighestOvertime = MyBase.Columns("HighestOvertime")
            Me.columnSmoney = MyBase.Columns("Smoney")
            Me.columnTPay = MyBase.Columns("TPay")
            Me.columnDATE = MyBase.Columns("DATE")
            Me.columnSelfEx = MyBase.Columns("SelfEx")
            Me.columnLastPpay = MyBase.Columns("LastPpay")
            Me.columntype = MyBase.Columns("type")
            Me.columnPyDate = MyBase.Columns("PyDate")
            Me.columnTypeCode = MyBase.Columns("TypeCode")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            ' SEQ is a Long. FindBySEQ must be passed a Long to match this column's type.
            Me.columnSEQ = New Global.System.Data.DataColumn("SEQ", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ)
            Me.columnDeptCode = New Global.System.Data.DataColumn("DeptCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptCode)
            Me.columnDEPT = New Global.System.Data.DataColumn("DEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
            Me.columnJob_TypeCode = New Global.System.Data.DataColumn("Job_TypeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_TypeCode)
            Me.columnJOB_TYPE = New Global.System.Data.DataColumn("JOB_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJOB_TYPE)
            Me.columnHire_Date1 = New Global.System.Data.DataColumn("Hire_Date1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHire_Date1)
            Me.columnHire_Date2 = New Global.System.Data.DataColumn("Hire_Date2", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHire_Date2)
            Me.columnPayDate = New Global.System.Data.DataColumn("PayDate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayDate)
            Me.columnPayType = New Global.System.Data.DataColumn("PayType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPayType)
            Me.columnFulldays = New Global.System.Data.DataColumn("Fulldays", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFulldays)
            Me.columnAdays = New Global.System.Data.DataColumn("Adays", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdays)
            Me.columnsdays = New Global.System.Data.DataColumn("sdays", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsdays)
            Me.columnArate = New Global.System.Data.DataColumn("Arate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArate)
            Me.columnExpectations = New Global.System.Data.DataColumn("Expectations", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpectations)
            Me.columnBsalary = New Global.System.Data.DataColumn("Bsalary", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBsalary)
            Me.columnFbonus = New Global.System.Data.DataColumn("Fbonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFbonus)
            Me.columnARatePay = New Global.System.Data.DataColumn("ARatePay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARatePay)
            Me.columnAOvalue = New Global.System.Data.DataColumn("AOvalue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAOvalue)
            Me.columnASvalue = New Global.System.Data.DataColumn("ASvalue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASvalue)
            Me.columnARvalue = New Global.System.Data.DataColumn("ARvalue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARvalue)
            Me.columnRateReached = New Global.System.Data.DataColumn("RateReached", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateReached)
            Me.columnSValuebonus = New Global.System.Data.DataColumn("SValuebonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSValuebonus)
            Me.columnNOMembers = New Global.System.Data.DataColumn("NOMembers", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNOMembers)
            Me.columnSmembers = New Global.System.Data.DataColumn("Smembers", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmembers)
            Me.columnBDSValue = New Global.System.Data.DataColumn("BDSValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBDSValue)
            Me.columnMembersRate = New Global.System.Data.DataColumn("MembersRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembersRate)
            Me.columnMembersRatebonus = New Global.System.Data.DataColumn("MembersRatebonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembersRatebonus)
            Me.columnRateSValue = New Global.System.Data.DataColumn("RateSValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateSValue)
            Me.columnRateValuebonus = New Global.System.Data.DataColumn("RateValuebonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateValuebonus)
            Me.columnSixSoneQ = New Global.System.Data.DataColumn("SixSoneQ", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSixSoneQ)
            Me.columnSixSoneQbonus = New Global.System.Data.DataColumn("SixSoneQbonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSixSoneQbonus)
            Me.columncomplement = New Global.System.Data.DataColumn("complement", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomplement)
            Me.columnHighestOvertime = New Global.System.Data.DataColumn("HighestOvertime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighestOvertime)
            Me.columnSmoney = New Global.System.Data.DataColumn("Smoney", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoney)
            Me.columnTPay = New Global.System.Data.DataColumn("TPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTPay)
            Me.columnDATE = New Global.System.Data.DataColumn("DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties are stored with the DATE column and written out with the
            ' table's XML schema. DATE is kept as a string of at most 10 characters, not as a
            ' Date.
            Me.columnDATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DATEColumn")
            Me.columnDATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDATE")
            Me.columnDATE.ExtendedProperties.Add("Generator_UserColumnName", "DATE")
            MyBase.Columns.Add(Me.columnDATE)
            Me.columnSelfEx = New Global.System.Data.DataColumn("SelfEx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelfEx)
            Me.columnLastPpay = New Global.System.Data.DataColumn("LastPpay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPpay)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columnPyDate = New Global.System.Data.DataColumn("PyDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPyDate)
            Me.columnTypeCode = New Global.System.Data.DataColumn("TypeCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTypeCode)
            ' Passing true makes SEQ the primary key. FindBySEQ depends on this, because Rows.Find
            ' needs a primary key. Adding a second row with an SEQ already present throws a
            ' ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSEQ}, true))
            ' With the default seed 0 and step 1, the first three rows added get SEQ values 0, 1
            ' and 2. A removed row's value is not handed out again by later additions.
            Me.columnSEQ.AutoIncrement = true
            Me.columnSEQ.AllowDBNull = false
            ' Read-only means SEQ cannot be assigned once a row is in the table, so the key only
            ' comes from the auto-increment.
            Me.columnSEQ.ReadOnly = true
            Me.columnSEQ.Unique = true
            ' Lengths count characters, not bytes. A longer string fails when it is assigned, not
            ' when the row is added.
            Me.columnDEPT.MaxLength = 30
            Me.columnNAME.MaxLength = 30
            Me.columnCODE.MaxLength = 30
            Me.columnJOB_TYPE.MaxLength = 30
            Me.columnPayType.MaxLength = 30
            Me.columnDATE.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCadresValuebonusRow() As CadresValuebonusRow
            Return CType(Me.NewRow,CadresValuebonusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            ' Every row this table creates, including rows loaded from data or XML, is built here
            ' as a CadresValuebonusRow. That is what keeps the casts in Item and the event
            ' handlers valid.
            Return New CadresValuebonusRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            ' The base class uses this type when it needs arrays of this table's rows.
            Return GetType(CadresValuebonusRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            ' The event is raised only when at least one handler is attached, which avoids
            ' building the typed event arguments for no listener. The base call comes first, so
            ' handlers of the plain DataTable event always run before the typed ones.
            If (Not (Me.CadresValuebonusRowChangedEvent) Is Nothing) Then
                RaiseEvent CadresValuebonusRowChanged(Me, New CadresValuebonusRowChangeEvent(CType(e.Row,CadresValuebonusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            ' Changing and Deleting run before the change is applied. An exception thrown by a
            ' handler propagates back to the code that changed or deleted the row.
            MyBase.OnRowChanging(e)
            If (Not (Me.CadresValuebonusRowChangingEvent) Is Nothing) Then
                RaiseEvent CadresValuebonusRowChanging(Me, New CadresValuebonusRowChangeEvent(CType(e.Row,CadresValuebonusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CadresValuebonusRowDeletedEvent) Is Nothing) Then
                RaiseEvent CadresValuebonusRowDeleted(Me, New CadresValuebonusRowChangeEvent(CType(e.Row,CadresValuebonusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CadresValuebonusRowDeletingEvent) Is Nothing) Then
                RaiseEvent CadresValuebonusRowDeleting(Me, New CadresValuebonusRowChangeEvent(CType(e.Row,CadresValuebonusRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCadresValuebonusRow(ByVal row As CadresValuebonusRow)
            ' Unlike calling Delete on the row, Rows.Remove takes the row out of the table at
            ' once. No Deleted-state row is kept for a later update of the data source.
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            ' A fresh DataSet1 is built only to read its Namespace and serializable schema. Rows
            ' in any other instance play no part here.
            Dim ds As DataSet1 = New DataSet1
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The first wildcard admits zero or more elements from the XML Schema namespace, which
            ' lets an inline schema precede the data.
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded maxOccurs.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            ' The second wildcard requires exactly one element from the diffgram namespace, the
            ' form in which a DataSet writes its rows and their change state. Lax processing
            ' validates only where a matching declaration exists.
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            ' The namespace attribute is fixed to the dataset's own namespace, and tableTypeName
            ' to this class's name. Renaming the class changes the published schema.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CadresValuebonusDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The XmlSchemaSet may already hold a schema for this dataset's namespace, for example
            ' when several typed tables describe themselves into the same set. In that case the
            ' existing schemas are compared with this one before anything is added.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    ' Each schema registered under the namespace is serialized and compared with
                    ' dsSchema by length and then byte by byte. On a match the method returns
                    ' without adding a second copy.
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate, so it is truncated first. Otherwise
                        ' the bytes of earlier schemas would stay in front and the lengths would
                        ' never match.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Schemas with different serialized lengths cannot match, so the byte
                        ' comparison only runs when the lengths are equal.
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    ' The Finally block closes both streams on every path, including the early
                    ' Return inside the loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' This point is reached when no schema with this namespace is present, or when none of
            ' the present ones matched. Here dsSchema is added and the complex type returned.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MonthlySalaryOfCadresDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSEQ As Global.System.Data.DataColumn
        
        Private columnDeptCode As Global.System.Data.DataColumn
        
        Private columnDEPT As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnJob_TypeCode As Global.System.Data.DataColumn
        
        Private columnJOB_TYPE As Global.System.Data.DataColumn
        
        Private columnHire_Date1 As Global.System.Data.DataColumn
        
        Private columnHire_Date2 As Global.System.Data.DataColumn
        
        Private columnPayType As Global.System.Data.DataColumn
        
        Private columnFulldays As Global.System.Data.DataColumn
        
        Private columnAdays As Global.System.Data.DataColumn
        
        Private columnsdays As Global.System.Data.DataColumn
        
        Private columnArate As Global.System.Data.DataColumn
        
        Private columnBpaid As Global.System.Data.DataColumn
        
        Private columnBsalary As Global.System.Data.DataColumn
        
        Private columnFbonus As Global.System.Data.DataColumn
        
        Private columnDallowance As Global.System.Data.DataColumn
        
        Private columnObonus As Global.System.Data.DataColumn
        
        Private columnInspectionRate As Global.System.Data.DataColumn
        
        Private columnOvertimeM As Global.System.Data.DataColumn
        
        Private columnBonus As Global.System.Data.DataColumn
        
        Private columnPpay As Global.System.Data.DataColumn
        
        Private columnLastPpay As Global.System.Data.DataColumn
        
        Private columnTpay As Global.System.Data.DataColumn
        
        Private columnDATE As Global.System.Data.DataColumn
        
        Private columnForceBonus As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columnPyDate As Global.System.Data.DataColumn
        
        Private columnTypeCode As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' This name identifies the table within the dataset and in its XML. Code that fills or
            ' reads the table by name must use the same string.
            Me.TableName = "MonthlySalaryOfCadres"
            ' BeginInit and EndInit around InitClass defer constraint and expression checks until
            ' every column exists.
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are set only where the source table differs from
            ' its DataSet. Settings left unset keep following whichever DataSet this table joins.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            ' Locales are compared by culture name, so two CultureInfo instances for the same
            ' culture count as equal.
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            ' The base constructor rebuilds columns and rows from the serialized data. InitVars
            ' then binds the column fields to those rebuilt columns.
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SEQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQ
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeptCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeptCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Job_TypeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_TypeCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JOB_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hire_Date1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHire_Date1
            End Get
        End Property
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Event MonthlySalaryOfCadresRowChanging As MonthlySalaryOfCadresRowChangeEventHandler
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Event MonthlySalaryOfCadresRowChanged As MonthlySalaryOfCadresRowChangeEventHandler
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Event MonthlySalaryOfCadresRowDeleting As MonthlySalaryOfCadresRowChangeEventHandler
        
        <Global.System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
        Public Event MonthlySalaryOfCadresRowDeleted As MonthlySalaryOfCadresRowChangeEventHandler
        
    End Class
    
End Class
