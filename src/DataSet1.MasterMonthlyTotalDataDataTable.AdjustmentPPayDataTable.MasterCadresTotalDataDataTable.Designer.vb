Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MasterMonthlyTotalDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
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
            attribute2.FixedValue = "MasterMonthlyTotalDataDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class AdjustmentPPayDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDept As Global.System.Data.DataColumn
        
        Private columnCode As Global.System.Data.DataColumn
        
        Private columnName As Global.System.Data.DataColumn
        
        Private columnJob_type As Global.System.Data.DataColumn
        
        Private columnArate As Global.System.Data.DataColumn
        
        Private columnState As Global.System.Data.DataColumn
        
        Private columnSmoney As Global.System.Data.DataColumn
        
        Private columnlastPpay As Global.System.Data.DataColumn
        
        Private columnAdjust As Global.System.Data.DataColumn
        
        Private columnSysAdJust As Global.System.Data.DataColumn
        
        Private columnHandRate As Global.System.Data.DataColumn
        
        Private columnASmoney As Global.System.Data.DataColumn
        
        Private columnFullDayAverage As Global.System.Data.DataColumn
        
        Private columnStandardAverage As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "AdjustmentPPay"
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
        Public ReadOnly Property CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Job_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ArateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnArate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SmoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSmoney
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property lastPpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlastPpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AdjustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjust
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SysAdJustColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSysAdJust
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property HandRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHandRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ASmoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASmoney
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FullDayAverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFullDayAverage
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StandardAverageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStandardAverage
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As AdjustmentPPayRow
            Get
                Return CType(Me.Rows(index),AdjustmentPPayRow)
            End Get
        End Property
        
        Public Event AdjustmentPPayRowChanging As AdjustmentPPayRowChangeEventHandler

        Public Event AdjustmentPPayRowChanged As AdjustmentPPayRowChangeEventHandler

        Public Event AdjustmentPPayRowDeleting As AdjustmentPPayRowChangeEventHandler

        Public Event AdjustmentPPayRowDeleted As AdjustmentPPayRowChangeEventHandler

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddAdjustmentPPayRow(ByVal row As AdjustmentPPayRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddAdjustmentPPayRow( _
                    ByVal Dept As String,  _
                    ByVal Code As String,  _
                    ByVal Name As String,  _
                    ByVal Job_type As String,  _
                    ByVal Arate As String,  _
                    ByVal State As String,  _
                    ByVal Smoney As Double,  _
                    ByVal lastPpay As Double,  _
                    ByVal Adjust As Double,  _
                    ByVal SysAdJust As Double,  _
                    ByVal HandRate As Double,  _
                    ByVal ASmoney As Double,  _
                    ByVal FullDayAverage As Decimal,  _
                    ByVal StandardAverage As String) As AdjustmentPPayRow
            Dim rowAdjustmentPPayRow As AdjustmentPPayRow = CType(Me.NewRow,AdjustmentPPayRow)
            Dim columnValuesArray() As Object = New Object() {Dept, Code, Name, Job_type, Arate, State, Smoney, lastPpay, Adjust, SysAdJust, HandRate, ASmoney, FullDayAverage, StandardAverage}
            rowAdjustmentPPayRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowAdjustmentPPayRow)
            Return rowAdjustmentPPayRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As AdjustmentPPayDataTable = CType(MyBase.Clone,AdjustmentPPayDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New AdjustmentPPayDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDept = MyBase.Columns("Dept")
            Me.columnCode = MyBase.Columns("Code")
            Me.columnName = MyBase.Columns("Name")
            Me.columnJob_type = MyBase.Columns("Job_type")
            Me.columnArate = MyBase.Columns("Arate")
            Me.columnState = MyBase.Columns("State")
            Me.columnSmoney = MyBase.Columns("Smoney")
            Me.columnlastPpay = MyBase.Columns("lastPpay")
            Me.columnAdjust = MyBase.Columns("Adjust")
            Me.columnSysAdJust = MyBase.Columns("SysAdJust")
            Me.columnHandRate = MyBase.Columns("HandRate")
            Me.columnASmoney = MyBase.Columns("ASmoney")
            Me.columnFullDayAverage = MyBase.Columns("FullDayAverage")
            Me.columnStandardAverage = MyBase.Columns("StandardAverage")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDept = New Global.System.Data.DataColumn("Dept", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDept)
            Me.columnCode = New Global.System.Data.DataColumn("Code", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCode)
            Me.columnName = New Global.System.Data.DataColumn("Name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName)
            Me.columnJob_type = New Global.System.Data.DataColumn("Job_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJob_type)
            Me.columnArate = New Global.System.Data.DataColumn("Arate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArate)
            Me.columnState = New Global.System.Data.DataColumn("State", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnState)
            Me.columnSmoney = New Global.System.Data.DataColumn("Smoney", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoney)
            Me.columnlastPpay = New Global.System.Data.DataColumn("lastPpay", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlastPpay)
            Me.columnAdjust = New Global.System.Data.DataColumn("Adjust", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjust)
            Me.columnSysAdJust = New Global.System.Data.DataColumn("SysAdJust", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSysAdJust)
            Me.columnHandRate = New Global.System.Data.DataColumn("HandRate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHandRate)
            Me.columnASmoney = New Global.System.Data.DataColumn("ASmoney", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnASmoney)
            Me.columnFullDayAverage = New Global.System.Data.DataColumn("FullDayAverage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullDayAverage)
            Me.columnStandardAverage = New Global.System.Data.DataColumn("StandardAverage", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandardAverage)
            Me.columnCode.Caption = "Column1"
            Me.columnName.Caption = "Column1"
            Me.columnJob_type.Caption = "Column1"
            Me.columnState.Caption = "Column1"
            Me.columnSmoney.Caption = "Column1"
            Me.columnlastPpay.Caption = "Column1"
            Me.columnAdjust.Caption = "Column1"
            Me.columnSysAdJust.Caption = "Column1"
            Me.columnHandRate.Caption = "Column1"
            Me.columnASmoney.Caption = "Column1"
            Me.columnFullDayAverage.Caption = "Column1"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewAdjustmentPPayRow() As AdjustmentPPayRow
            Return CType(Me.NewRow,AdjustmentPPayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New AdjustmentPPayRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(AdjustmentPPayRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent AdjustmentPPayRowChanged(Me, New AdjustmentPPayRowChangeEvent(CType(e.Row,AdjustmentPPayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent AdjustmentPPayRowChanging(Me, New AdjustmentPPayRowChangeEvent(CType(e.Row,AdjustmentPPayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent AdjustmentPPayRowDeleted(Me, New AdjustmentPPayRowChangeEvent(CType(e.Row,AdjustmentPPayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent AdjustmentPPayRowDeleting(Me, New AdjustmentPPayRowChangeEvent(CType(e.Row,AdjustmentPPayRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveAdjustmentPPayRow(ByVal row As AdjustmentPPayRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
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
            attribute2.FixedValue = "AdjustmentPPayDataTable"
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
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MasterCadresTotalDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnseq As Global.System.Data.DataColumn
        
        Private columnDEPT As Global.System.Data.DataColumn
        
        Private columnjob_type As Global.System.Data.DataColumn
        
        Private columnmembers As Global.System.Data.DataColumn
        
        Private columnFulldays As Global.System.Data.DataColumn
        
        Private columnAdays As Global.System.Data.DataColumn
        
        Private columnArate As Global.System.Data.DataColumn
        
        Private columnBsalary As Global.System.Data.DataColumn
        
        Private columnFbonus As Global.System.Data.DataColumn
        
        Private columnARatePay As Global.System.Data.DataColumn
        
        Private columnAOvalue As Global.System.Data.DataColumn
        
        Private columnRateReached As Global.System.Data.DataColumn
        
        Private columnSValuebonus As Global.System.Data.DataColumn
        
        Private columnMembersRatebonus As Global.System.Data.DataColumn
        
        Private columnRateSValue As Global.System.Data.DataColumn
        
        Private columnSixSoneQbonus As Global.System.Data.DataColumn
        
        Private columnHighestOvertime As Global.System.Data.DataColumn
        
        Private columnSmoney As Global.System.Data.DataColumn
        
        Private columnLastPpay As Global.System.Data.DataColumn
        
        Private columnFcard As Global.System.Data.DataColumn
        
        Private columnFcolthes As Global.System.Data.DataColumn
        
        Private columnMeals As Global.System.Data.DataColumn
        
        Private columncabinet As Global.System.Data.DataColumn
        
        Private columnCouplesRoom As Global.System.Data.DataColumn
        
        Private columnAbsenteeism As Global.System.Data.DataColumn
        
        Private columnLate As Global.System.Data.DataColumn
        
        Private columnNAttendance As Global.System.Data.DataColumn
        
        Private columnFine As Global.System.Data.DataColumn
        
        Private columnSocialSecurity As Global.System.Data.DataColumn
        
        Private columnGinsurance As Global.System.Data.DataColumn
        
        Private columnUcard As Global.System.Data.DataColumn
        
        Private columnTax As Global.System.Data.DataColumn
        
        Private columnBorrowing As Global.System.Data.DataColumn
        
        Private columnOther As Global.System.Data.DataColumn
        
        Private columnWTotal As Global.System.Data.DataColumn
        
        Private columnTpay As Global.System.Data.DataColumn
        
        Private columnEDITH As Global.System.Data.DataColumn
        
        Private columnDATE As Global.System.Data.DataColumn
        
        Private columnRateValuebonus As Global.System.Data.DataColumn
        
        Private columnObonus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MasterCadresTotalData"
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
        Public ReadOnly Property seqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property job_typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnjob_type
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property membersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmembers
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FulldaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFulldays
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
        Public ReadOnly Property BsalaryColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBsalary
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FbonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFbonus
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
        Public ReadOnly Property SixSoneQbonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSixSoneQbonus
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
        Public ReadOnly Property LastPpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FcardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFcard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FcolthesColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFcolthes
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property MealsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMeals
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cabinetColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncabinet
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CouplesRoomColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCouplesRoom
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AbsenteeismColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAbsenteeism
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAttendanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAttendance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FineColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFine
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SocialSecurityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSocialSecurity
            End Get
        End Property
        
        Public Event MasterCadresTotalDataRowChanging As MasterCadresTotalDataRowChangeEventHandler

        Public Event MasterCadresTotalDataRowChanged As MasterCadresTotalDataRowChangeEventHandler

        Public Event MasterCadresTotalDataRowDeleting As MasterCadresTotalDataRowChangeEventHandler

        Public Event MasterCadresTotalDataRowDeleted As MasterCadresTotalDataRowChangeEventHandler

    End Class
    
End Class
