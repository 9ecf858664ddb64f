Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MonthlyWorkDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDept = New Global.System.Data.DataColumn("dept", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDept.ExtendedProperties.Add("Generator_ColumnPropNameInRow", "Dept")
            Me.columnDept.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DeptColumn")
            Me.columnDept.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDept")
            Me.columnDept.ExtendedProperties.Add("Generator_UserColumnName", "dept")
            Me.Columns.Add(Me.columnDept)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnname)
            Me.columncode = New Global.System.Data.DataColumn("code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncode)
            Me.columnadays = New Global.System.Data.DataColumn("adays", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnadays)
            Me.columnarate = New Global.System.Data.DataColumn("arate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnarate)
            Me.columnbpaid = New Global.System.Data.DataColumn("bpaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbpaid)
            Me.columnbsalary = New Global.System.Data.DataColumn("bsalary", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnbsalary)
            Me.columnfbonus = New Global.System.Data.DataColumn("fbonus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnfbonus)
            Me.columndallowance = New Global.System.Data.DataColumn("dallowance", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndallowance)
            Me.columnobonus = New Global.System.Data.DataColumn("obonus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnobonus)
            Me.columninspectionrate = New Global.System.Data.DataColumn("inspectionrate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columninspectionrate)
            Me.columnovertimem = New Global.System.Data.DataColumn("overtimem", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnovertimem)
            Me.columnforcebonus = New Global.System.Data.DataColumn("forcebonus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnforcebonus)
            Me.columnppay = New Global.System.Data.DataColumn("ppay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnppay)
            Me.columnActppay = New Global.System.Data.DataColumn("Actppay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnActppay)
            Me.columnlastmonth = New Global.System.Data.DataColumn("lastmonth", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlastmonth)
            Me.columnlastActppay = New Global.System.Data.DataColumn("lastActppay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlastActppay)
            Me.columnlastmonth2 = New Global.System.Data.DataColumn("lastmonth2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlastmonth2)
            Me.columnlastActppay2 = New Global.System.Data.DataColumn("lastActppay2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlastActppay2)
            Me.columnarate2 = New Global.System.Data.DataColumn("arate2", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnarate2)
            Me.columnarate3 = New Global.System.Data.DataColumn("arate3", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnarate3)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMonthlyWorkRow() As MonthlyWorkRow
            Return CType(Me.NewRow,MonthlyWorkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MonthlyWorkRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MonthlyWorkRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MonthlyWorkRowChangedEvent) Is Nothing) Then
                RaiseEvent MonthlyWorkRowChanged(Me, New MonthlyWorkRowChangeEvent(CType(e.Row,MonthlyWorkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MonthlyWorkRowChangingEvent) Is Nothing) Then
                RaiseEvent MonthlyWorkRowChanging(Me, New MonthlyWorkRowChangeEvent(CType(e.Row,MonthlyWorkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MonthlyWorkRowDeletedEvent) Is Nothing) Then
                RaiseEvent MonthlyWorkRowDeleted(Me, New MonthlyWorkRowChangeEvent(CType(e.Row,MonthlyWorkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MonthlyWorkRowDeletingEvent) Is Nothing) Then
                RaiseEvent MonthlyWorkRowDeleting(Me, New MonthlyWorkRowChangeEvent(CType(e.Row,MonthlyWorkRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMonthlyWorkRow(ByVal row As MonthlyWorkRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet2 = New DataSet2()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MonthlyWorkDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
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
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PieceTotalWorkerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnmembers As Global.System.Data.DataColumn
        
        Private columnAdays As Global.System.Data.DataColumn
        
        Private columnArate As Global.System.Data.DataColumn
        
        Private columnFbonus As Global.System.Data.DataColumn
        
        Private columnTCinvestment As Global.System.Data.DataColumn
        
        Private columnSupport As Global.System.Data.DataColumn
        
        Private columnAOvalue As Global.System.Data.DataColumn
        
        Private columnASvalue As Global.System.Data.DataColumn
        
        Private columnRateReached As Global.System.Data.DataColumn
        
        Private columnHighestOvertime As Global.System.Data.DataColumn
        
        Private columnSmoney10 As Global.System.Data.DataColumn
        
        Private columnEditH10 As Global.System.Data.DataColumn
        
        Private columnTpay10 As Global.System.Data.DataColumn
        
        Private columnRateReached9 As Global.System.Data.DataColumn
        
        Private columnHighestOvertime9 As Global.System.Data.DataColumn
        
        Private columnSmoney9 As Global.System.Data.DataColumn
        
        Private columnEditH9 As Global.System.Data.DataColumn
        
        Private columnTpay9 As Global.System.Data.DataColumn
        
        Private columnRateReached8 As Global.System.Data.DataColumn
        
        Private columnHighestOvertime8 As Global.System.Data.DataColumn
        
        Private columnSmoney8 As Global.System.Data.DataColumn
        
        Private columnEditH8 As Global.System.Data.DataColumn
        
        Private columnTpay8 As Global.System.Data.DataColumn
        
        Private columnDate10 As Global.System.Data.DataColumn
        
        Private columnDate9 As Global.System.Data.DataColumn
        
        Private columnDate8 As Global.System.Data.DataColumn
        
        Private columnDeptSort As Global.System.Data.DataColumn
        
        Private columnmember9 As Global.System.Data.DataColumn
        
        Private columnmember8 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PieceTotalWorker"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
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
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property membersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmembers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FbonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFbonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCinvestmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCinvestment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SupportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AOvalueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAOvalue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ASvalueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASvalue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateReachedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateReached
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HighestOvertimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighestOvertime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Smoney10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmoney10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditH10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditH10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tpay10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpay10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateReached9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateReached9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HighestOvertime9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighestOvertime9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Smoney9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmoney9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditH9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditH9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tpay9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpay9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateReached8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateReached8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HighestOvertime8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighestOvertime8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Smoney8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmoney8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditH8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditH8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Tpay8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpay8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate10
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Date8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DeptSortColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeptSort
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property member9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmember9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property member8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnmember8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PieceTotalWorkerRow
            Get
                Return CType(Me.Rows(index),PieceTotalWorkerRow)
            End Get
        End Property
        
        Public Event PieceTotalWorkerRowChanging As PieceTotalWorkerRowChangeEventHandler
        
        Public Event PieceTotalWorkerRowChanged As PieceTotalWorkerRowChangeEventHandler
        
        Public Event PieceTotalWorkerRowDeleting As PieceTotalWorkerRowChangeEventHandler
        
        Public Event PieceTotalWorkerRowDeleted As PieceTotalWorkerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPieceTotalWorkerRow(ByVal row As PieceTotalWorkerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPieceTotalWorkerRow( _
                    ByVal members As Integer,  _
                    ByVal Adays As Decimal,  _
                    ByVal Arate As Decimal,  _
                    ByVal Fbonus As Decimal,  _
                    ByVal TCinvestment As Decimal,  _
                    ByVal Support As Decimal,  _
                    ByVal AOvalue As Decimal,  _
                    ByVal ASvalue As Decimal,  _
                    ByVal RateReached As Decimal,  _
                    ByVal HighestOvertime As Decimal,  _
                    ByVal Smoney10 As Decimal,  _
                    ByVal EditH10 As Decimal,  _
                    ByVal Tpay10 As Decimal,  _
                    ByVal RateReached9 As Decimal,  _
                    ByVal HighestOvertime9 As Decimal,  _
                    ByVal Smoney9 As Decimal,  _
                    ByVal EditH9 As Decimal,  _
                    ByVal Tpay9 As Decimal,  _
                    ByVal RateReached8 As Decimal,  _
                    ByVal HighestOvertime8 As Decimal,  _
                    ByVal Smoney8 As Decimal,  _
                    ByVal EditH8 As Decimal,  _
                    ByVal Tpay8 As Decimal,  _
                    ByVal Date10 As String,  _
                    ByVal Date9 As String,  _
                    ByVal Date8 As String,  _
                    ByVal DeptSort As String,  _
                    ByVal member9 As Integer,  _
                    ByVal member8 As Integer) As PieceTotalWorkerRow
            Dim rowPieceTotalWorkerRow As PieceTotalWorkerRow = CType(Me.NewRow,PieceTotalWorkerRow)
            Dim columnValuesArray() As Object = New Object() {members, Adays, Arate, Fbonus, TCinvestment, Support, AOvalue, ASvalue, RateReached, HighestOvertime, Smoney10, EditH10, Tpay10, RateReached9, HighestOvertime9, Smoney9, EditH9, Tpay9, RateReached8, HighestOvertime8, Smoney8, EditH8, Tpay8, Date10, Date9, Date8, DeptSort, member9, member8}
            rowPieceTotalWorkerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPieceTotalWorkerRow)
            Return rowPieceTotalWorkerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PieceTotalWorkerDataTable = CType(MyBase.Clone,PieceTotalWorkerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PieceTotalWorkerDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnmembers = MyBase.Columns("members")
            Me.columnAdays = MyBase.Columns("Adays")
            Me.columnArate = MyBase.Columns("Arate")
            Me.columnFbonus = MyBase.Columns("Fbonus")
            Me.columnTCinvestment = MyBase.Columns("TCinvestment")
            Me.columnSupport = MyBase.Columns("Support")
            Me.columnAOvalue = MyBase.Columns("AOvalue")
            Me.columnASvalue = MyBase.Columns("ASvalue")
            Me.columnRateReached = MyBase.Columns("RateReached")
            Me.columnHighestOvertime = MyBase.Columns("HighestOvertime")
            Me.columnSmoney10 = MyBase.Columns("Smoney10")
            Me.columnEditH10 = MyBase.Columns("EditH10")
            Me.columnTpay10 = MyBase.Columns("Tpay10")
            Me.columnRateReached9 = MyBase.Columns("RateReached9")
            Me.columnHighestOvertime9 = MyBase.Columns("HighestOvertime9")
            Me.columnSmoney9 = MyBase.Columns("Smoney9")
            Me.columnEditH9 = MyBase.Columns("EditH9")
            Me.columnTpay9 = MyBase.Columns("Tpay9")
            Me.columnRateReached8 = MyBase.Columns("RateReached8")
            Me.columnHighestOvertime8 = MyBase.Columns("HighestOvertime8")
            Me.columnSmoney8 = MyBase.Columns("Smoney8")
            Me.columnEditH8 = MyBase.Columns("EditH8")
            Me.columnTpay8 = MyBase.Columns("Tpay8")
            Me.columnDate10 = MyBase.Columns("Date10")
            Me.columnDate9 = MyBase.Columns("Date9")
            Me.columnDate8 = MyBase.Columns("Date8")
            Me.columnDeptSort = MyBase.Columns("DeptSort")
            Me.columnmember9 = MyBase.Columns("member9")
            Me.columnmember8 = MyBase.Columns("member8")
        End Sub
        
    End Class
    
End Class
