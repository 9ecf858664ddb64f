Option Strict Off
Option Explicit On

Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class PieceTotalWorkerDataTable
        Inherits Global.System.Data.DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnmembers = New Global.System.Data.DataColumn("members", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmembers)
            Me.columnAdays = New Global.System.Data.DataColumn("Adays", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdays)
            Me.columnArate = New Global.System.Data.DataColumn("Arate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArate)
            Me.columnFbonus = New Global.System.Data.DataColumn("Fbonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFbonus)
            Me.columnTCinvestment = New Global.System.Data.DataColumn("TCinvestment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCinvestment)
            Me.columnSupport = New Global.System.Data.DataColumn("Support", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSupport)
            Me.columnAOvalue = New Global.System.Data.DataColumn("AOvalue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAOvalue)
            Me.columnASvalue = New Global.System.Data.DataColumn("ASvalue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASvalue)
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
            Me.columnRateReached9 = New Global.System.Data.DataColumn("RateReached9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateReached9)
            Me.columnHighestOvertime9 = New Global.System.Data.DataColumn("HighestOvertime9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighestOvertime9)
            Me.columnSmoney9 = New Global.System.Data.DataColumn("Smoney9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoney9)
            Me.columnEditH9 = New Global.System.Data.DataColumn("EditH9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditH9)
            Me.columnTpay9 = New Global.System.Data.DataColumn("Tpay9", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpay9)
            Me.columnRateReached8 = New Global.System.Data.DataColumn("RateReached8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateReached8)
            Me.columnHighestOvertime8 = New Global.System.Data.DataColumn("HighestOvertime8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighestOvertime8)
            Me.columnSmoney8 = New Global.System.Data.DataColumn("Smoney8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoney8)
            Me.columnEditH8 = New Global.System.Data.DataColumn("EditH8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditH8)
            Me.columnTpay8 = New Global.System.Data.DataColumn("Tpay8", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpay8)
            Me.columnDate10 = New Global.System.Data.DataColumn("Date10", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate10)
            Me.columnDate9 = New Global.System.Data.DataColumn("Date9", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate9)
            Me.columnDate8 = New Global.System.Data.DataColumn("Date8", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDate8)
            Me.columnDeptSort = New Global.System.Data.DataColumn("DeptSort", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDeptSort)
            Me.columnmember9 = New Global.System.Data.DataColumn("member9", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmember9)
            Me.columnmember8 = New Global.System.Data.DataColumn("member8", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmember8)
            Me.columnmembers.Caption = "Column1"
            Me.columnAdays.Caption = "Column1"
            Me.columnArate.Caption = "Column1"
            Me.columnFbonus.Caption = "Column1"
            Me.columnTCinvestment.Caption = "Column1"
            Me.columnSupport.Caption = "Column1"
            Me.columnAOvalue.Caption = "Column1"
            Me.columnASvalue.Caption = "Column1"
            Me.columnRateReached.Caption = "Column1"
            Me.columnHighestOvertime.Caption = "Column1"
            Me.columnSmoney10.Caption = "Column1"
            Me.columnEditH10.Caption = "Column1"
            Me.columnTpay10.Caption = "Column1"
            Me.columnRateReached9.Caption = "Column1"
            Me.columnHighestOvertime9.Caption = "Column1"
            Me.columnSmoney9.Caption = "Column1"
            Me.columnEditH9.Caption = "Column1"
            Me.columnTpay9.Caption = "Column1"
            Me.columnRateReached8.Caption = "Column1"
            Me.columnHighestOvertime8.Caption = "Column1"
            Me.columnSmoney8.Caption = "Column1"
            Me.columnEditH8.Caption = "Column1"
            Me.columnTpay8.Caption = "Column1"
            Me.columnDate10.Caption = "Column1"
            Me.columnDate9.Caption = "Column1"
            Me.columnDate8.Caption = "Column1"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewPieceTotalWorkerRow() As PieceTotalWorkerRow
            Return CType(Me.NewRow,PieceTotalWorkerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New PieceTotalWorkerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(PieceTotalWorkerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent PieceTotalWorkerRowChanged(Me, New PieceTotalWorkerRowChangeEvent(CType(e.Row,PieceTotalWorkerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent PieceTotalWorkerRowChanging(Me, New PieceTotalWorkerRowChangeEvent(CType(e.Row,PieceTotalWorkerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent PieceTotalWorkerRowDeleted(Me, New PieceTotalWorkerRowChangeEvent(CType(e.Row,PieceTotalWorkerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent PieceTotalWorkerRowDeleting(Me, New PieceTotalWorkerRowChangeEvent(CType(e.Row,PieceTotalWorkerRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovePieceTotalWorkerRow(ByVal row As PieceTotalWorkerRow)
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
            attribute2.FixedValue = "PieceTotalWorkerDataTable"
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
    Partial Public Class ProcessAverageDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnADays As Global.System.Data.DataColumn
        
        Private columnADay As Global.System.Data.DataColumn
        
        Private columnTCinvestment As Global.System.Data.DataColumn
        
        Private columnFbonus As Global.System.Data.DataColumn
        
        Private columnSSubsidies As Global.System.Data.DataColumn
        
        Private columnPTIME As Global.System.Data.DataColumn
        
        Private columnHighestOvertime As Global.System.Data.DataColumn
        
        Private columnEditH As Global.System.Data.DataColumn
        
        Private columnSmoney As Global.System.Data.DataColumn
        
        Private columnavgdays As Global.System.Data.DataColumn
        
        Private columnavgjij As Global.System.Data.DataColumn
        
        Private columnavgsmoney As Global.System.Data.DataColumn
        
        Private columnavgsmoneym As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ProcessAverage"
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
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ADayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnADay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCinvestmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCinvestment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FbonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFbonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SSubsidiesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSSubsidies
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PTIMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPTIME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HighestOvertimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighestOvertime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SmoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmoney
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avgdaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavgdays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avgjijColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavgjij
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avgsmoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavgsmoney
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property avgsmoneymColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavgsmoneym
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProcessAverageRow
            Get
                Return CType(Me.Rows(index),ProcessAverageRow)
            End Get
        End Property
        
        Public Event ProcessAverageRowChanging As ProcessAverageRowChangeEventHandler
        
        Public Event ProcessAverageRowChanged As ProcessAverageRowChangeEventHandler
        
        Public Event ProcessAverageRowDeleting As ProcessAverageRowChangeEventHandler
        
        Public Event ProcessAverageRowDeleted As ProcessAverageRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddProcessAverageRow(ByVal row As ProcessAverageRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddProcessAverageRow(ByVal _Date As String, ByVal ADays As Double, ByVal ADay As Double, ByVal TCinvestment As Double, ByVal Fbonus As Double, ByVal SSubsidies As Double, ByVal PTIME As Double, ByVal HighestOvertime As Double, ByVal EditH As Double, ByVal Smoney As Double, ByVal avgdays As Double, ByVal avgjij As Double, ByVal avgsmoney As Double, ByVal avgsmoneym As Double) As ProcessAverageRow
            Dim rowProcessAverageRow As ProcessAverageRow = CType(Me.NewRow,ProcessAverageRow)
            Dim columnValuesArray() As Object = New Object() {_Date, ADays, ADay, TCinvestment, Fbonus, SSubsidies, PTIME, HighestOvertime, EditH, Smoney, avgdays, avgjij, avgsmoney, avgsmoneym}
            rowProcessAverageRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowProcessAverageRow)
            Return rowProcessAverageRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProcessAverageDataTable = CType(MyBase.Clone,ProcessAverageDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ProcessAverageDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDate = MyBase.Columns("Date")
            Me.columnADays = MyBase.Columns("ADays")
            Me.columnADay = MyBase.Columns("ADay")
            Me.columnTCinvestment = MyBase.Columns("TCinvestment")
            Me.columnFbonus = MyBase.Columns("Fbonus")
            Me.columnSSubsidies = MyBase.Columns("SSubsidies")
            Me.columnPTIME = MyBase.Columns("PTIME")
            Me.columnHighestOvertime = MyBase.Columns("HighestOvertime")
            Me.columnEditH = MyBase.Columns("EditH")
            Me.columnSmoney = MyBase.Columns("Smoney")
            Me.columnavgdays = MyBase.Columns("avgdays")
            Me.columnavgjij = MyBase.Columns("avgjij")
            Me.columnavgsmoney = MyBase.Columns("avgsmoney")
            Me.columnavgsmoneym = MyBase.Columns("avgsmoneym")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnADays = New Global.System.Data.DataColumn("ADays", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADays)
            Me.columnADay = New Global.System.Data.DataColumn("ADay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnADay)
            Me.columnTCinvestment = New Global.System.Data.DataColumn("TCinvestment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCinvestment)
            Me.columnFbonus = New Global.System.Data.DataColumn("Fbonus", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFbonus)
            Me.columnSSubsidies = New Global.System.Data.DataColumn("SSubsidies", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSubsidies)
            Me.columnPTIME = New Global.System.Data.DataColumn("PTIME", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTIME)
            Me.columnHighestOvertime = New Global.System.Data.DataColumn("HighestOvertime", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighestOvertime)
            Me.columnEditH = New Global.System.Data.DataColumn("EditH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditH)
            Me.columnSmoney = New Global.System.Data.DataColumn("Smoney", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoney)
            Me.columnavgdays = New Global.System.Data.DataColumn("avgdays", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavgdays)
            Me.columnavgjij = New Global.System.Data.DataColumn("avgjij", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavgjij)
            Me.columnavgsmoney = New Global.System.Data.DataColumn("avgsmoney", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavgsmoney)
            Me.columnavgsmoneym = New Global.System.Data.DataColumn("avgsmoneym", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnavgsmoneym)
            Me.columnDate.Caption = "MONTH"
            Me.columnADays.Caption = "Days"
            Me.columnADay.Caption = "People"
            Me.columnTCinvestment.Caption = "RealitYwage"
            Me.columnFbonus.Caption = "Bonus"
            Me.columnSSubsidies.Caption = "SmallSingle"
            Me.columnPTIME.Caption = "Timework"
            Me.columnHighestOvertime.Caption = "Overtime"
            Me.columnEditH.Caption = "Hand"
            Me.columnSmoney.Caption = "true"
            Me.columnavgdays.Caption = "Every/days"
            Me.columnavgjij.Caption = "EverydaysPeople"
            Me.columnavgsmoney.Caption = "TrueEverydaysPeople"
            Me.columnavgsmoneym.Caption = "TrueEverydaysMonth"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewProcessAverageRow() As ProcessAverageRow
            Return CType(Me.NewRow,ProcessAverageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ProcessAverageRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ProcessAverageRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent ProcessAverageRowChanged(Me, New ProcessAverageRowChangeEvent(CType(e.Row,ProcessAverageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent ProcessAverageRowChanging(Me, New ProcessAverageRowChangeEvent(CType(e.Row,ProcessAverageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent ProcessAverageRowDeleted(Me, New ProcessAverageRowChangeEvent(CType(e.Row,ProcessAverageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent ProcessAverageRowDeleting(Me, New ProcessAverageRowChangeEvent(CType(e.Row,ProcessAverageRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveProcessAverageRow(ByVal row As ProcessAverageRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
