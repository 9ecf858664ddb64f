Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MasterPieceTotalDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As DataSet1 = New DataSet1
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
            attribute2.FixedValue = "MasterPieceTotalDataDataTable"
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
    Partial Public Class MasterMonthlyTotalDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDEPT As Global.System.Data.DataColumn
        
        Private columnmembers As Global.System.Data.DataColumn
        
        Private columnFulldays As Global.System.Data.DataColumn
        
        Private columnAdays As Global.System.Data.DataColumn
        
        Private columnArate As Global.System.Data.DataColumn
        
        Private columnBsalary As Global.System.Data.DataColumn
        
        Private columnFbonus As Global.System.Data.DataColumn
        
        Private columnDallowance As Global.System.Data.DataColumn
        
        Private columnOvertimeM As Global.System.Data.DataColumn
        
        Private columnBonus As Global.System.Data.DataColumn
        
        Private columnPpay As Global.System.Data.DataColumn
        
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
        
        Private columnDATE As Global.System.Data.DataColumn
        
        Private columnseq As Global.System.Data.DataColumn
        
        Private columnBpaid As Global.System.Data.DataColumn
        
        Private columnObonus As Global.System.Data.DataColumn
        
        Private columnInspectionRate As Global.System.Data.DataColumn
        
        Private columnForceBonus As Global.System.Data.DataColumn
        
        Private columnLastPpay As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MasterMonthlyTotalData"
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
        Public ReadOnly Property DEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT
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
        Public ReadOnly Property DallowanceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDallowance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OvertimeMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOvertimeM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPpay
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property GinsuranceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGinsurance
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property UcardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUcard
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BorrowingColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBorrowing
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OtherColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOther
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property WTotalColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWTotal
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property seqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property BpaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBpaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property InspectionRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInspectionRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ForceBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForceBonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastPpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColorColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColor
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MasterMonthlyTotalDataRow
            Get
                Return CType(Me.Rows(index),MasterMonthlyTotalDataRow)
            End Get
        End Property
        
        Public Event MasterMonthlyTotalDataRowChanging As MasterMonthlyTotalDataRowChangeEventHandler
        
        Public Event MasterMonthlyTotalDataRowChanged As MasterMonthlyTotalDataRowChangeEventHandler
        
        Public Event MasterMonthlyTotalDataRowDeleting As MasterMonthlyTotalDataRowChangeEventHandler
        
        Public Event MasterMonthlyTotalDataRowDeleted As MasterMonthlyTotalDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMasterMonthlyTotalDataRow(ByVal row As MasterMonthlyTotalDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMasterMonthlyTotalDataRow( _
                    ByVal DEPT As String,  _
                    ByVal members As Integer,  _
                    ByVal Fulldays As Decimal,  _
                    ByVal Adays As Decimal,  _
                    ByVal Arate As Decimal,  _
                    ByVal Bsalary As Decimal,  _
                    ByVal Fbonus As Decimal,  _
                    ByVal Dallowance As Decimal,  _
                    ByVal OvertimeM As Decimal,  _
                    ByVal Bonus As Integer,  _
                    ByVal Ppay As Decimal,  _
                    ByVal Fcard As Decimal,  _
                    ByVal Fcolthes As Decimal,  _
                    ByVal Meals As Decimal,  _
                    ByVal cabinet As Decimal,  _
                    ByVal CouplesRoom As Decimal,  _
                    ByVal Absenteeism As Decimal,  _
                    ByVal Late As Decimal,  _
                    ByVal NAttendance As Decimal,  _
                    ByVal Fine As Decimal,  _
                    ByVal SocialSecurity As Decimal,  _
                    ByVal Ginsurance As Decimal,  _
                    ByVal Ucard As Decimal,  _
                    ByVal Tax As Decimal,  _
                    ByVal Borrowing As Decimal,  _
                    ByVal Other As Decimal,  _
                    ByVal WTotal As Decimal,  _
                    ByVal Tpay As Decimal,  _
                    ByVal _DATE As String,  _
                    ByVal seq As Integer,  _
                    ByVal Bpaid As Decimal,  _
                    ByVal Obonus As Decimal,  _
                    ByVal InspectionRate As Decimal,  _
                    ByVal ForceBonus As Decimal,  _
                    ByVal LastPpay As Decimal,  _
                    ByVal Color As Integer) As MasterMonthlyTotalDataRow
            Dim rowMasterMonthlyTotalDataRow As MasterMonthlyTotalDataRow = CType(Me.NewRow,MasterMonthlyTotalDataRow)
            Dim columnValuesArray() As Object = New Object() {DEPT, members, Fulldays, Adays, Arate, Bsalary, Fbonus, Dallowance, OvertimeM, Bonus, Ppay, Fcard, Fcolthes, Meals, cabinet, CouplesRoom, Absenteeism, Late, NAttendance, Fine, SocialSecurity, Ginsurance, Ucard, Tax, Borrowing, Other, WTotal, Tpay, _DATE, seq, Bpaid, Obonus, InspectionRate, ForceBonus, LastPpay, Color}
            rowMasterMonthlyTotalDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMasterMonthlyTotalDataRow)
            Return rowMasterMonthlyTotalDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MasterMonthlyTotalDataDataTable = CType(MyBase.Clone,MasterMonthlyTotalDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MasterMonthlyTotalDataDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDEPT = MyBase.Columns("DEPT")
            Me.columnmembers = MyBase.Columns("members")
            Me.columnFulldays = MyBase.Columns("Fulldays")
            Me.columnAdays = MyBase.Columns("Adays")
            Me.columnArate = MyBase.Columns("Arate")
            Me.columnBsalary = MyBase.Columns("Bsalary")
            Me.columnFbonus = MyBase.Columns("Fbonus")
            Me.columnDallowance = MyBase.Columns("Dallowance")
            Me.columnOvertimeM = MyBase.Columns("OvertimeM")
            Me.columnBonus = MyBase.Columns("Bonus")
            Me.columnPpay = MyBase.Columns("Ppay")
            Me.columnFcard = MyBase.Columns("Fcard")
            Me.columnFcolthes = MyBase.Columns("Fcolthes")
            Me.columnMeals = MyBase.Columns("Meals")
            Me.columncabinet = MyBase.Columns("cabinet")
            Me.columnCouplesRoom = MyBase.Columns("CouplesRoom")
            Me.columnAbsenteeism = MyBase.Columns("Absenteeism")
            Me.columnLate = MyBase.Columns("Late")
            Me.columnNAttendance = MyBase.Columns("NAttendance")
            Me.columnFine = MyBase.Columns("Fine")
            Me.columnSocialSecurity = MyBase.Columns("SocialSecurity")
            Me.columnGinsurance = MyBase.Columns("Ginsurance")
            Me.columnUcard = MyBase.Columns("Ucard")
            Me.columnTax = MyBase.Columns("Tax")
            Me.columnBorrowing = MyBase.Columns("Borrowing")
            Me.columnOther = MyBase.Columns("Other")
            Me.columnWTotal = MyBase.Columns("WTotal")
            Me.columnTpay = MyBase.Columns("Tpay")
            Me.columnDATE = MyBase.Columns("DATE")
            Me.columnseq = MyBase.Columns("seq")
            Me.columnBpaid = MyBase.Columns("Bpaid")
            Me.columnObonus = MyBase.Columns("Obonus")
            Me.columnInspectionRate = MyBase.Columns("InspectionRate")
            Me.columnForceBonus = MyBase.Columns("ForceBonus")
            Me.columnLastPpay = MyBase.Columns("LastPpay")
            Me.columnColor = MyBase.Columns("Color")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDEPT = New Global.System.Data.DataColumn("DEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT)
            Me.columnmembers = New Global.System.Data.DataColumn("members", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmembers)
            Me.columnFulldays = New Global.System.Data.DataColumn("Fulldays", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFulldays)
            Me.columnAdays = New Global.System.Data.DataColumn("Adays", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdays)
            Me.columnArate = New Global.System.Data.DataColumn("Arate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnArate)
            Me.columnBsalary = New Global.System.Data.DataColumn("Bsalary", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBsalary)
            Me.columnFbonus = New Global.System.Data.DataColumn("Fbonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFbonus)
            Me.columnDallowance = New Global.System.Data.DataColumn("Dallowance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDallowance)
            Me.columnOvertimeM = New Global.System.Data.DataColumn("OvertimeM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvertimeM)
            Me.columnBonus = New Global.System.Data.DataColumn("Bonus", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonus)
            Me.columnPpay = New Global.System.Data.DataColumn("Ppay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPpay)
            Me.columnFcard = New Global.System.Data.DataColumn("Fcard", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFcard)
            Me.columnFcolthes = New Global.System.Data.DataColumn("Fcolthes", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFcolthes)
            Me.columnMeals = New Global.System.Data.DataColumn("Meals", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMeals)
            Me.columncabinet = New Global.System.Data.DataColumn("cabinet", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncabinet)
            Me.columnCouplesRoom = New Global.System.Data.DataColumn("CouplesRoom", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCouplesRoom)
            Me.columnAbsenteeism = New Global.System.Data.DataColumn("Absenteeism", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAbsenteeism)
            Me.columnLate = New Global.System.Data.DataColumn("Late", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLate)
            Me.columnNAttendance = New Global.System.Data.DataColumn("NAttendance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAttendance)
            Me.columnFine = New Global.System.Data.DataColumn("Fine", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFine)
            Me.columnSocialSecurity = New Global.System.Data.DataColumn("SocialSecurity", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSocialSecurity)
            Me.columnGinsurance = New Global.System.Data.DataColumn("Ginsurance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGinsurance)
            Me.columnUcard = New Global.System.Data.DataColumn("Ucard", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUcard)
            Me.columnTax = New Global.System.Data.DataColumn("Tax", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTax)
            Me.columnBorrowing = New Global.System.Data.DataColumn("Borrowing", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBorrowing)
            Me.columnOther = New Global.System.Data.DataColumn("Other", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOther)
            Me.columnWTotal = New Global.System.Data.DataColumn("WTotal", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWTotal)
            Me.columnTpay = New Global.System.Data.DataColumn("Tpay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpay)
            Me.columnDATE = New Global.System.Data.DataColumn("DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DATEColumn")
            Me.columnDATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDATE")
            Me.columnDATE.ExtendedProperties.Add("Generator_UserColumnName", "DATE")
            MyBase.Columns.Add(Me.columnDATE)
            Me.columnseq = New Global.System.Data.DataColumn("seq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseq)
            Me.columnBpaid = New Global.System.Data.DataColumn("Bpaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBpaid)
            Me.columnObonus = New Global.System.Data.DataColumn("Obonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObonus)
            Me.columnInspectionRate = New Global.System.Data.DataColumn("InspectionRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspectionRate)
            Me.columnForceBonus = New Global.System.Data.DataColumn("ForceBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForceBonus)
            Me.columnLastPpay = New Global.System.Data.DataColumn("LastPpay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPpay)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnDEPT.MaxLength = 30
            Me.columnDATE.MaxLength = 10
            Me.columnseq.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMasterMonthlyTotalDataRow() As MasterMonthlyTotalDataRow
            Return CType(Me.NewRow,MasterMonthlyTotalDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MasterMonthlyTotalDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MasterMonthlyTotalDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MasterMonthlyTotalDataRowChanged(Me, New MasterMonthlyTotalDataRowChangeEvent(CType(e.Row,MasterMonthlyTotalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MasterMonthlyTotalDataRowChanging(Me, New MasterMonthlyTotalDataRowChangeEvent(CType(e.Row,MasterMonthlyTotalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MasterMonthlyTotalDataRowDeleted(Me, New MasterMonthlyTotalDataRowChangeEvent(CType(e.Row,MasterMonthlyTotalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MasterMonthlyTotalDataRowDeleting(Me, New MasterMonthlyTotalDataRowChangeEvent(CType(e.Row,MasterMonthlyTotalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMasterMonthlyTotalDataRow(ByVal row As MasterMonthlyTotalDataRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
