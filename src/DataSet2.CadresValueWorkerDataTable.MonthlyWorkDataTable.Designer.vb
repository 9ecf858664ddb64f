Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadresValueWorkerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Public Event CadresValueWorkerRowDeleting As CadresValueWorkerRowChangeEventHandler
        
        Public Event CadresValueWorkerRowDeleted As CadresValueWorkerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCadresValueWorkerRow(ByVal row As CadresValueWorkerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCadresValueWorkerRow( _
                    ByVal Dept As String,  _
                    ByVal Name As String,  _
                    ByVal Code As String,  _
                    ByVal Job_Type As String,  _
                    ByVal Arate As Decimal,  _
                    ByVal Fbonus As Decimal,  _
                    ByVal RateReached As Decimal,  _
                    ByVal SValuebonus As Decimal,  _
                    ByVal MembersRate As Decimal,  _
                    ByVal MembersRatebonus As Decimal,  _
                    ByVal RateSValue As Decimal,  _
                    ByVal RateValuebonus As Decimal,  _
                    ByVal SixSoneQ As Decimal,  _
                    ByVal SixSoneQbonus As Decimal,  _
                    ByVal HighestOverTime As Decimal,  _
                    ByVal Smoney10 As Decimal,  _
                    ByVal EditH10 As Decimal,  _
                    ByVal Csmoney10 As Decimal,  _
                    ByVal Smoney9 As Decimal,  _
                    ByVal EditH9 As Decimal,  _
                    ByVal Csmoney9 As Decimal,  _
                    ByVal Smoney8 As Decimal,  _
                    ByVal EditH8 As Decimal,  _
                    ByVal Csmoney8 As Decimal,  _
                    ByVal Arate9 As Decimal,  _
                    ByVal Arate8 As Decimal,  _
                    ByVal Expectations As Decimal,  _
                    ByVal ARatePay As Decimal,  _
                    ByVal AOvalue As Decimal,  _
                    ByVal ASvalue As Decimal,  _
                    ByVal Date10 As String,  _
                    ByVal Date9 As String,  _
                    ByVal Date8 As String,  _
                    ByVal BD_Short_NAME As String) As CadresValueWorkerRow
            Dim rowCadresValueWorkerRow As CadresValueWorkerRow = CType(Me.NewRow,CadresValueWorkerRow)
            Dim columnValuesArray() As Object = New Object() {Dept, Name, Code, Job_Type, Arate, Fbonus, RateReached, SValuebonus, MembersRate, MembersRatebonus, RateSValue, RateValuebonus, SixSoneQ, SixSoneQbonus, HighestOverTime, Smoney10, EditH10, Csmoney10, Smoney9, EditH9, Csmoney9, Smoney8, EditH8, Csmoney8, Arate9, Arate8, Expectations, ARatePay, AOvalue, ASvalue, Date10, Date9, Date8, BD_Short_NAME}
            rowCadresValueWorkerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCadresValueWorkerRow)
            Return rowCadresValueWorkerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CadresValueWorkerDataTable = CType(MyBase.Clone,CadresValueWorkerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CadresValueWorkerDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDept = MyBase.Columns("Dept")
            Me.columnName = MyBase.Columns("Name")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnJob_Type = MyBase.Columns("Job_Type")
            Me.columnArate = MyBase.Columns("Arate")
            Me.columnFbonus = MyBase.Columns("Fbonus")
            Me.columnRateReached = MyBase.Columns("RateReached")
            Me.columnSValuebonus = MyBase.Columns("SValuebonus")
            Me.columnMembersRate = MyBase.Columns("MembersRate")
            Me.columnMembersRatebonus = MyBase.Columns("MembersRatebonus")
            Me.columnRateSValue = MyBase.Columns("RateSValue")
            Me.columnRateValuebonus = MyBase.Columns("RateValuebonus")
            Me.columnSixSoneQ = MyBase.Columns("SixSoneQ")
            Me.columnSixSoneQbonus = MyBase.Columns("SixSoneQbonus")
            Me.columnHighestOverTime = MyBase.Columns("HighestOverTime")
            Me.columnSmoney10 = MyBase.Columns("Smoney10")
            Me.columnEditH10 = MyBase.Columns("EditH10")
            Me.columnCsmoney10 = MyBase.Columns("Csmoney10")
            Me.columnSmoney9 = MyBase.Columns("Smoney9")
            Me.columnEditH9 = MyBase.Columns("EditH9")
            Me.columnCsmoney9 = MyBase.Columns("Csmoney9")
            Me.columnSmoney8 = MyBase.Columns("Smoney8")
            Me.columnEditH8 = MyBase.Columns("EditH8")
            Me.columnCsmoney8 = MyBase.Columns("Csmoney8")
            Me.columnArate9 = MyBase.Columns("Arate9")
            Me.columnArate8 = MyBase.Columns("Arate8")
            Me.columnExpectations = MyBase.Columns("Expectations")
            Me.columnARatePay = MyBase.Columns("ARatePay")
            Me.columnAOvalue = MyBase.Columns("AOvalue")
            Me.columnASvalue = MyBase.Columns("ASvalue")
            Me.columnDate10 = MyBase.Columns("Date10")
            Me.columnDate9 = MyBase.Columns("Date9")
            Me.columnDate8 = MyBase.Columns("Date8")
            Me.columnBD_Short_NAME = MyBase.Columns("BD_Short_NAME")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDept = New Global.System.Data.DataColumn("Dept", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDept)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnJob_Type = New Global.System.Data.DataColumn("Job_Type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_Type)
            Me.columnArate = New Global.System.Data.DataColumn("Arate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArate)
            Me.columnFbonus = New Global.System.Data.DataColumn("Fbonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFbonus)
            Me.columnRateReached = New Global.System.Data.DataColumn("RateReached", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateReached)
            Me.columnSValuebonus = New Global.System.Data.DataColumn("SValuebonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSValuebonus)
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
            Me.columnHighestOverTime = New Global.System.Data.DataColumn("HighestOverTime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighestOverTime)
            Me.columnSmoney10 = New Global.System.Data.DataColumn("Smoney10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoney10)
            Me.columnEditH10 = New Global.System.Data.DataColumn("EditH10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditH10)
            Me.columnCsmoney10 = New Global.System.Data.DataColumn("Csmoney10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCsmoney10)
            Me.columnSmoney9 = New Global.System.Data.DataColumn("Smoney9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoney9)
            Me.columnEditH9 = New Global.System.Data.DataColumn("EditH9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditH9)
            Me.columnCsmoney9 = New Global.System.Data.DataColumn("Csmoney9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCsmoney9)
            Me.columnSmoney8 = New Global.System.Data.DataColumn("Smoney8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoney8)
            Me.columnEditH8 = New Global.System.Data.DataColumn("EditH8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditH8)
            Me.columnCsmoney8 = New Global.System.Data.DataColumn("Csmoney8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCsmoney8)
            Me.columnArate9 = New Global.System.Data.DataColumn("Arate9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArate9)
            Me.columnArate8 = New Global.System.Data.DataColumn("Arate8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArate8)
            Me.columnExpectations = New Global.System.Data.DataColumn("Expectations", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnExpectations)
            Me.columnARatePay = New Global.System.Data.DataColumn("ARatePay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARatePay)
            Me.columnAOvalue = New Global.System.Data.DataColumn("AOvalue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAOvalue)
            Me.columnASvalue = New Global.System.Data.DataColumn("ASvalue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASvalue)
            Me.columnDate10 = New Global.System.Data.DataColumn("Date10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate10)
            Me.columnDate9 = New Global.System.Data.DataColumn("Date9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate9)
            Me.columnDate8 = New Global.System.Data.DataColumn("Date8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate8)
            Me.columnBD_Short_NAME = New Global.System.Data.DataColumn("BD_Short_NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBD_Short_NAME)
            Me.columnCode.Caption = "Column3"
            Me.columnJob_Type.Caption = "Column3"
            Me.columnArate.Caption = "Column3"
            Me.columnSValuebonus.Caption = "Column3"
            Me.columnMembersRatebonus.Caption = "Column3"
            Me.columnSixSoneQbonus.Caption = "Column3"
            Me.columnHighestOverTime.Caption = "Column3"
            Me.columnSmoney10.Caption = "Column3"
            Me.columnEditH10.Caption = "Column3"
            Me.columnCsmoney10.Caption = "Column3"
            Me.columnSmoney9.Caption = "Column3"
            Me.columnEditH9.Caption = "Column3"
            Me.columnCsmoney9.Caption = "Column3"
            Me.columnSmoney8.Caption = "Column3"
            Me.columnEditH8.Caption = "Column3"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCadresValueWorkerRow() As CadresValueWorkerRow
            Return CType(Me.NewRow,CadresValueWorkerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CadresValueWorkerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CadresValueWorkerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.CadresValueWorkerRowChangedEvent) Is Nothing) Then
                RaiseEvent CadresValueWorkerRowChanged(Me, New CadresValueWorkerRowChangeEvent(CType(e.Row,CadresValueWorkerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.CadresValueWorkerRowChangingEvent) Is Nothing) Then
                RaiseEvent CadresValueWorkerRowChanging(Me, New CadresValueWorkerRowChangeEvent(CType(e.Row,CadresValueWorkerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.CadresValueWorkerRowDeletedEvent) Is Nothing) Then
                RaiseEvent CadresValueWorkerRowDeleted(Me, New CadresValueWorkerRowChangeEvent(CType(e.Row,CadresValueWorkerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.CadresValueWorkerRowDeletingEvent) Is Nothing) Then
                RaiseEvent CadresValueWorkerRowDeleting(Me, New CadresValueWorkerRowChangeEvent(CType(e.Row,CadresValueWorkerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCadresValueWorkerRow(ByVal row As CadresValueWorkerRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet2 = New DataSet2
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "CadresValueWorkerDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MonthlyWorkDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDept As Global.System.Data.DataColumn
        
        Private columnname As Global.System.Data.DataColumn
        
        Private columncode As Global.System.Data.DataColumn
        
        Private columnadays As Global.System.Data.DataColumn
        
        Private columnarate As Global.System.Data.DataColumn
        
        Private columnbpaid As Global.System.Data.DataColumn
        
        Private columnbsalary As Global.System.Data.DataColumn
        
        Private columnfbonus As Global.System.Data.DataColumn
        
        Private columndallowance As Global.System.Data.DataColumn
        
        Private columnobonus As Global.System.Data.DataColumn
        
        Private columninspectionrate As Global.System.Data.DataColumn
        
        Private columnovertimem As Global.System.Data.DataColumn
        
        Private columnforcebonus As Global.System.Data.DataColumn
        
        Private columnppay As Global.System.Data.DataColumn
        
        Private columnActppay As Global.System.Data.DataColumn
        
        Private columnlastmonth As Global.System.Data.DataColumn
        
        Private columnlastActppay As Global.System.Data.DataColumn
        
        Private columnlastmonth2 As Global.System.Data.DataColumn
        
        Private columnlastActppay2 As Global.System.Data.DataColumn
        
        Private columnarate2 As Global.System.Data.DataColumn
        
        Private columnarate3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MonthlyWork"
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
        Public ReadOnly Property DeptColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDept
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property adaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnarate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bpaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbpaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bsalaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnbsalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fbonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfbonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property dallowanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndallowance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property obonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnobonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property inspectionrateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninspectionrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property overtimemColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnovertimem
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property forcebonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnforcebonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ppayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnppay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ActppayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnActppay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lastmonthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlastmonth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lastActppayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlastActppay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lastmonth2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlastmonth2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lastActppay2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnlastActppay2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arate2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnarate2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property arate3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnarate3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MonthlyWorkRow
            Get
                Return CType(Me.Rows(index),MonthlyWorkRow)
            End Get
        End Property
        
        Public Event MonthlyWorkRowChanging As MonthlyWorkRowChangeEventHandler
        
        Public Event MonthlyWorkRowChanged As MonthlyWorkRowChangeEventHandler
        
        Public Event MonthlyWorkRowDeleting As MonthlyWorkRowChangeEventHandler
        
        Public Event MonthlyWorkRowDeleted As MonthlyWorkRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMonthlyWorkRow(ByVal row As MonthlyWorkRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMonthlyWorkRow( _
                    ByVal Dept As String,  _
                    ByVal name As String,  _
                    ByVal code As String,  _
                    ByVal adays As String,  _
                    ByVal arate As Decimal,  _
                    ByVal bpaid As Double,  _
                    ByVal bsalary As Double,  _
                    ByVal fbonus As Double,  _
                    ByVal dallowance As Double,  _
                    ByVal obonus As Double,  _
                    ByVal inspectionrate As String,  _
                    ByVal overtimem As Double,  _
                    ByVal forcebonus As Double,  _
                    ByVal ppay As Double,  _
                    ByVal Actppay As Double,  _
                    ByVal lastmonth As Double,  _
                    ByVal lastActppay As Double,  _
                    ByVal lastmonth2 As Double,  _
                    ByVal lastActppay2 As Double,  _
                    ByVal arate2 As Decimal,  _
                    ByVal arate3 As Decimal) As MonthlyWorkRow
            Dim rowMonthlyWorkRow As MonthlyWorkRow = CType(Me.NewRow,MonthlyWorkRow)
            Dim columnValuesArray() As Object = New Object() {Dept, name, code, adays, arate, bpaid, bsalary, fbonus, dallowance, obonus, inspectionrate, overtimem, forcebonus, ppay, Actppay, lastmonth, lastActppay, lastmonth2, lastActppay2, arate2, arate3}
            rowMonthlyWorkRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMonthlyWorkRow)
            Return rowMonthlyWorkRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MonthlyWorkDataTable = CType(MyBase.Clone,MonthlyWorkDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MonthlyWorkDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDept = MyBase.Columns("dept")
            Me.columnname = MyBase.Columns("name")
            Me.columncode = MyBase.Columns("code")
            Me.columnadays = MyBase.Columns("adays")
            Me.columnarate = MyBase.Columns("arate")
            Me.columnbpaid = MyBase.Columns("bpaid")
            Me.columnbsalary = MyBase.Columns("bsalary")
            Me.columnfbonus = MyBase.Columns("fbonus")
            Me.columndallowance = MyBase.Columns("dallowance")
            Me.columnobonus = MyBase.Columns("obonus")
            Me.columninspectionrate = MyBase.Columns("inspectionrate")
            Me.columnovertimem = MyBase.Columns("overtimem")
            Me.columnforcebonus = MyBase.Columns("forcebonus")
            Me.columnppay = MyBase.Columns("ppay")
            Me.columnActppay = MyBase.Columns("Actppay")
            Me.columnlastmonth = MyBase.Columns("lastmonth")
            Me.columnlastActppay = MyBase.Columns("lastActppay")
            Me.columnlastmonth2 = MyBase.Columns("lastmonth2")
            Me.columnlastActppay2 = MyBase.Columns("lastActppay2")
            Me.columnarate2 = MyBase.Columns("arate2")
            Me.columnarate3 = MyBase.Columns("arate3")
        End Sub
        
    End Class
    
End Class
