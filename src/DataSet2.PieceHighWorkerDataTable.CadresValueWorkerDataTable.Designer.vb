Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PieceHighWorkerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As PieceHighWorkerRow
            Get
                Return CType(Me.Rows(index),PieceHighWorkerRow)
            End Get
        End Property
        
        Public Event PieceHighWorkerRowChanging As PieceHighWorkerRowChangeEventHandler
        
        Public Event PieceHighWorkerRowChanged As PieceHighWorkerRowChangeEventHandler
        
        Public Event PieceHighWorkerRowDeleting As PieceHighWorkerRowChangeEventHandler
        
        Public Event PieceHighWorkerRowDeleted As PieceHighWorkerRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddPieceHighWorkerRow(ByVal row As PieceHighWorkerRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddPieceHighWorkerRow( _
                    ByVal Dept As String,  _
                    ByVal Name As String,  _
                    ByVal Code As String,  _
                    ByVal Job_Type As String,  _
                    ByVal Adays As Decimal,  _
                    ByVal Hire_Date1 As Date,  _
                    ByVal Fbonus As Decimal,  _
                    ByVal ASvalue As Decimal,  _
                    ByVal Arate As Decimal,  _
                    ByVal RateReached As Decimal,  _
                    ByVal HighestOvertime As Decimal,  _
                    ByVal Smoney10 As Decimal,  _
                    ByVal EditH10 As Decimal,  _
                    ByVal Tpay10 As Decimal,  _
                    ByVal Smoney9 As Decimal,  _
                    ByVal EditH9 As Decimal,  _
                    ByVal Tpay9 As Decimal,  _
                    ByVal Smoney8 As Decimal,  _
                    ByVal EditH8 As Decimal,  _
                    ByVal Tpay8 As Decimal,  _
                    ByVal TCinvestment As Decimal,  _
                    ByVal TCinvestmentSupport As Decimal,  _
                    ByVal SSubsidies As Decimal,  _
                    ByVal PTIME As Decimal,  _
                    ByVal AOvalue As Decimal,  _
                    ByVal Arate9 As Decimal,  _
                    ByVal Arate8 As Decimal,  _
                    ByVal RateReached9 As Decimal,  _
                    ByVal RateReached8 As Decimal,  _
                    ByVal HighestOvertime9 As Decimal,  _
                    ByVal HighestOvertime8 As Decimal,  _
                    ByVal Money As Decimal,  _
                    ByVal Date10 As String,  _
                    ByVal Date9 As String,  _
                    ByVal Date8 As String) As PieceHighWorkerRow
            Dim rowPieceHighWorkerRow As PieceHighWorkerRow = CType(Me.NewRow,PieceHighWorkerRow)
            Dim columnValuesArray() As Object = New Object() {Dept, Name, Code, Job_Type, Adays, Hire_Date1, Fbonus, ASvalue, Arate, RateReached, HighestOvertime, Smoney10, EditH10, Tpay10, Smoney9, EditH9, Tpay9, Smoney8, EditH8, Tpay8, TCinvestment, TCinvestmentSupport, SSubsidies, PTIME, AOvalue, Arate9, Arate8, RateReached9, RateReached8, HighestOvertime9, HighestOvertime8, Money, Date10, Date9, Date8}
            rowPieceHighWorkerRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowPieceHighWorkerRow)
            Return rowPieceHighWorkerRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As PieceHighWorkerDataTable = CType(MyBase.Clone,PieceHighWorkerDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New PieceHighWorkerDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDept = MyBase.Columns("Dept")
            Me.columnName = MyBase.Columns("Name")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnJob_Type = MyBase.Columns("Job_Type")
            Me.columnAdays = MyBase.Columns("Adays")
            Me.columnHire_Date1 = MyBase.Columns("Hire_Date1")
            Me.columnFbonus = MyBase.Columns("Fbonus")
            Me.columnASvalue = MyBase.Columns("ASvalue")
            Me.columnArate = MyBase.Columns("Arate")
            Me.columnRateReached = MyBase.Columns("RateReached")
            Me.columnHighestOvertime = MyBase.Columns("HighestOvertime")
            Me.columnSmoney10 = MyBase.Columns("Smoney10")
            Me.columnEditH10 = MyBase.Columns("EditH10")
            Me.columnTpay10 = MyBase.Columns("Tpay10")
            Me.columnSmoney9 = MyBase.Columns("Smoney9")
            Me.columnEditH9 = MyBase.Columns("EditH9")
            Me.columnTpay9 = MyBase.Columns("Tpay9")
            Me.columnSmoney8 = MyBase.Columns("Smoney8")
            Me.columnEditH8 = MyBase.Columns("EditH8")
            Me.columnTpay8 = MyBase.Columns("Tpay8")
            Me.columnTCinvestment = MyBase.Columns("TCinvestment")
            Me.columnTCinvestmentSupport = MyBase.Columns("TCinvestmentSupport")
            Me.columnSSubsidies = MyBase.Columns("SSubsidies")
            Me.columnPTIME = MyBase.Columns("PTIME")
            Me.columnAOvalue = MyBase.Columns("AOvalue")
            Me.columnArate9 = MyBase.Columns("Arate9")
            Me.columnArate8 = MyBase.Columns("Arate8")
            Me.columnRateReached9 = MyBase.Columns("RateReached9")
            Me.columnRateReached8 = MyBase.Columns("RateReached8")
            Me.columnHighestOvertime9 = MyBase.Columns("HighestOvertime9")
            Me.columnHighestOvertime8 = MyBase.Columns("HighestOvertime8")
            Me.columnMoney = MyBase.Columns("Money")
            Me.columnDate10 = MyBase.Columns("Date10")
            Me.columnDate9 = MyBase.Columns("Date9")
            Me.columnDate8 = MyBase.Columns("Date8")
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
            Me.columnAdays = New Global.System.Data.DataColumn("Adays", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdays)
            Me.columnHire_Date1 = New Global.System.Data.DataColumn("Hire_Date1", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHire_Date1)
            Me.columnFbonus = New Global.System.Data.DataColumn("Fbonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFbonus)
            Me.columnASvalue = New Global.System.Data.DataColumn("ASvalue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASvalue)
            Me.columnArate = New Global.System.Data.DataColumn("Arate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArate)
            Me.columnRateReached = New Global.System.Data.DataColumn("RateReached", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateReached)
            Me.columnHighestOvertime = New Global.System.Data.DataColumn("HighestOvertime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighestOvertime)
            Me.columnSmoney10 = New Global.System.Data.DataColumn("Smoney10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoney10)
            Me.columnEditH10 = New Global.System.Data.DataColumn("EditH10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditH10)
            Me.columnTpay10 = New Global.System.Data.DataColumn("Tpay10", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpay10)
            Me.columnSmoney9 = New Global.System.Data.DataColumn("Smoney9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoney9)
            Me.columnEditH9 = New Global.System.Data.DataColumn("EditH9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditH9)
            Me.columnTpay9 = New Global.System.Data.DataColumn("Tpay9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpay9)
            Me.columnSmoney8 = New Global.System.Data.DataColumn("Smoney8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoney8)
            Me.columnEditH8 = New Global.System.Data.DataColumn("EditH8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditH8)
            Me.columnTpay8 = New Global.System.Data.DataColumn("Tpay8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpay8)
            Me.columnTCinvestment = New Global.System.Data.DataColumn("TCinvestment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCinvestment)
            Me.columnTCinvestmentSupport = New Global.System.Data.DataColumn("TCinvestmentSupport", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCinvestmentSupport)
            Me.columnSSubsidies = New Global.System.Data.DataColumn("SSubsidies", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSubsidies)
            Me.columnPTIME = New Global.System.Data.DataColumn("PTIME", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTIME)
            Me.columnAOvalue = New Global.System.Data.DataColumn("AOvalue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAOvalue)
            Me.columnArate9 = New Global.System.Data.DataColumn("Arate9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArate9)
            Me.columnArate8 = New Global.System.Data.DataColumn("Arate8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArate8)
            Me.columnRateReached9 = New Global.System.Data.DataColumn("RateReached9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateReached9)
            Me.columnRateReached8 = New Global.System.Data.DataColumn("RateReached8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateReached8)
            Me.columnHighestOvertime9 = New Global.System.Data.DataColumn("HighestOvertime9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighestOvertime9)
            Me.columnHighestOvertime8 = New Global.System.Data.DataColumn("HighestOvertime8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighestOvertime8)
            Me.columnMoney = New Global.System.Data.DataColumn("Money", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMoney)
            Me.columnDate10 = New Global.System.Data.DataColumn("Date10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate10)
            Me.columnDate9 = New Global.System.Data.DataColumn("Date9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate9)
            Me.columnDate8 = New Global.System.Data.DataColumn("Date8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate8)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPieceHighWorkerRow() As PieceHighWorkerRow
            Return CType(Me.NewRow,PieceHighWorkerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PieceHighWorkerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PieceHighWorkerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.PieceHighWorkerRowChangedEvent) Is Nothing) Then
                RaiseEvent PieceHighWorkerRowChanged(Me, New PieceHighWorkerRowChangeEvent(CType(e.Row,PieceHighWorkerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.PieceHighWorkerRowChangingEvent) Is Nothing) Then
                RaiseEvent PieceHighWorkerRowChanging(Me, New PieceHighWorkerRowChangeEvent(CType(e.Row,PieceHighWorkerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.PieceHighWorkerRowDeletedEvent) Is Nothing) Then
                RaiseEvent PieceHighWorkerRowDeleted(Me, New PieceHighWorkerRowChangeEvent(CType(e.Row,PieceHighWorkerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.PieceHighWorkerRowDeletingEvent) Is Nothing) Then
                RaiseEvent PieceHighWorkerRowDeleting(Me, New PieceHighWorkerRowChangeEvent(CType(e.Row,PieceHighWorkerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePieceHighWorkerRow(ByVal row As PieceHighWorkerRow)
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
            attribute2.FixedValue = "PieceHighWorkerDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CadresValueWorkerDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDept As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnJob_Type As Global.System.Data.DataColumn
        
        Private columnArate As Global.System.Data.DataColumn
        
        Private columnFbonus As Global.System.Data.DataColumn
        
        Private columnRateReached As Global.System.Data.DataColumn
        
        Private columnSValuebonus As Global.System.Data.DataColumn
        
        Private columnMembersRate As Global.System.Data.DataColumn
        
        Private columnMembersRatebonus As Global.System.Data.DataColumn
        
        Private columnRateSValue As Global.System.Data.DataColumn
        
        Private columnRateValuebonus As Global.System.Data.DataColumn
        
        Private columnSixSoneQ As Global.System.Data.DataColumn
        
        Private columnSixSoneQbonus As Global.System.Data.DataColumn
        
        Private columnHighestOverTime As Global.System.Data.DataColumn
        
        Private columnSmoney10 As Global.System.Data.DataColumn
        
        Private columnEditH10 As Global.System.Data.DataColumn
        
        Private columnCsmoney10 As Global.System.Data.DataColumn
        
        Private columnSmoney9 As Global.System.Data.DataColumn
        
        Private columnEditH9 As Global.System.Data.DataColumn
        
        Private columnCsmoney9 As Global.System.Data.DataColumn
        
        Private columnSmoney8 As Global.System.Data.DataColumn
        
        Private columnEditH8 As Global.System.Data.DataColumn
        
        Private columnCsmoney8 As Global.System.Data.DataColumn
        
        Private columnArate9 As Global.System.Data.DataColumn
        
        Private columnArate8 As Global.System.Data.DataColumn
        
        Private columnExpectations As Global.System.Data.DataColumn
        
        Private columnARatePay As Global.System.Data.DataColumn
        
        Private columnAOvalue As Global.System.Data.DataColumn
        
        Private columnASvalue As Global.System.Data.DataColumn
        
        Private columnDate10 As Global.System.Data.DataColumn
        
        Private columnDate9 As Global.System.Data.DataColumn
        
        Private columnDate8 As Global.System.Data.DataColumn
        
        Private columnBD_Short_NAME As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CadresValueWorker"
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
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Job_TypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_Type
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
        Public ReadOnly Property RateReachedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateReached
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SValuebonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSValuebonus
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
        Public ReadOnly Property HighestOverTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighestOverTime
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
        Public ReadOnly Property Csmoney10Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCsmoney10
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
        Public ReadOnly Property Csmoney9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCsmoney9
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
        Public ReadOnly Property Csmoney8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnCsmoney8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Arate9Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArate9
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Arate8Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnArate8
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ExpectationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpectations
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARatePayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARatePay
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
        Public ReadOnly Property BD_Short_NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBD_Short_NAME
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CadresValueWorkerRow
            Get
                Return CType(Me.Rows(index),CadresValueWorkerRow)
            End Get
        End Property
        
        Public Event CadresValueWorkerRowChanging As CadresValueWorkerRowChangeEventHandler
        
        Public Event CadresValueWorkerRowChanged As CadresValueWorkerRowChangeEventHandler
        
    End Class
    
End Class
