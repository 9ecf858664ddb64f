Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadresValuebonusWageDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnSEQ = New Global.System.Data.DataColumn("SEQ", GetType(Long), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ)
            Me.columnDEPT = New Global.System.Data.DataColumn("DEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT)
            Me.columnNAME = New Global.System.Data.DataColumn("NAME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNAME)
            Me.columnCODE = New Global.System.Data.DataColumn("CODE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCODE)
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
            Me.columnSelfEx = New Global.System.Data.DataColumn("SelfEx", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSelfEx)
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
            Me.columnLastPpay = New Global.System.Data.DataColumn("LastPpay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPpay)
            Me.columnTPay = New Global.System.Data.DataColumn("TPay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTPay)
            Me.columnDATE = New Global.System.Data.DataColumn("DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DATEColumn")
            Me.columnDATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDATE")
            Me.columnDATE.ExtendedProperties.Add("Generator_UserColumnName", "DATE")
            MyBase.Columns.Add(Me.columnDATE)
            Me.columnFcard = New Global.System.Data.DataColumn("Fcard", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFcard)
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
            Me.columnEditH = New Global.System.Data.DataColumn("EditH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditH)
            Me.columnLeaveDate = New Global.System.Data.DataColumn("LeaveDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaveDate)
            Me.columnEditSys = New Global.System.Data.DataColumn("EditSys", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditSys)
            Me.columnAmountbonus = New Global.System.Data.DataColumn("Amountbonus", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAmountbonus)
            Me.columnFullDayAverage = New Global.System.Data.DataColumn("FullDayAverage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFullDayAverage)
            Me.columnStandardAverage = New Global.System.Data.DataColumn("StandardAverage", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStandardAverage)
            Me.columnLastPayNoEdit = New Global.System.Data.DataColumn("LastPayNoEdit", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPayNoEdit)
            Me.columnLastPAyEditSys = New Global.System.Data.DataColumn("LastPAyEditSys", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPAyEditSys)
            Me.columnObonus = New Global.System.Data.DataColumn("Obonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObonus)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSEQ}, true))
            Me.columnSEQ.AllowDBNull = false
            Me.columnSEQ.Unique = true
            Me.columnDEPT.MaxLength = 30
            Me.columnNAME.MaxLength = 30
            Me.columnCODE.MaxLength = 30
            Me.columnJOB_TYPE.MaxLength = 30
            Me.columnPayType.MaxLength = 30
            Me.columnDATE.MaxLength = 10
            Me.columnFullDayAverage.Caption = "Column1"
            Me.columnStandardAverage.Caption = "Column1"
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewCadresValuebonusWageDataRow() As CadresValuebonusWageDataRow
            Return CType(Me.NewRow,CadresValuebonusWageDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New CadresValuebonusWageDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(CadresValuebonusWageDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent CadresValuebonusWageDataRowChanged(Me, New CadresValuebonusWageDataRowChangeEvent(CType(e.Row,CadresValuebonusWageDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent CadresValuebonusWageDataRowChanging(Me, New CadresValuebonusWageDataRowChangeEvent(CType(e.Row,CadresValuebonusWageDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent CadresValuebonusWageDataRowDeleted(Me, New CadresValuebonusWageDataRowChangeEvent(CType(e.Row,CadresValuebonusWageDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent CadresValuebonusWageDataRowDeleting(Me, New CadresValuebonusWageDataRowChangeEvent(CType(e.Row,CadresValuebonusWageDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveCadresValuebonusWageDataRow(ByVal row As CadresValuebonusWageDataRow)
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
            attribute2.FixedValue = "CadresValuebonusWageDataDataTable"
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
    Partial Public Class PieceRateWorkersWageDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSEQ As Global.System.Data.DataColumn
        
        Private columnDEPT As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnJOB_TYPE As Global.System.Data.DataColumn
        
        Private columnHire_Date1 As Global.System.Data.DataColumn
        
        Private columnHire_Date2 As Global.System.Data.DataColumn
        
        Private columnPayDate As Global.System.Data.DataColumn
        
        Private columnPayType As Global.System.Data.DataColumn
        
        Private columnFulldays As Global.System.Data.DataColumn
        
        Private columnAdays As Global.System.Data.DataColumn
        
        Private columnsdays As Global.System.Data.DataColumn
        
        Private columnArate As Global.System.Data.DataColumn
        
        Private columnFbonus As Global.System.Data.DataColumn
        
        Private columnTCinvestment As Global.System.Data.DataColumn
        
        Private columnTCinvestmentSupport As Global.System.Data.DataColumn
        
        Private columnSSubsidies As Global.System.Data.DataColumn
        
        Private columnPTIME As Global.System.Data.DataColumn
        
        Private columnAOvalue As Global.System.Data.DataColumn
        
        Private columnorgAOvalue As Global.System.Data.DataColumn
        
        Private columnASvalue As Global.System.Data.DataColumn
        
        Private columnARvalue As Global.System.Data.DataColumn
        
        Private columnRateReached As Global.System.Data.DataColumn
        
        Private columncomplement As Global.System.Data.DataColumn
        
        Private columnHighestOvertime As Global.System.Data.DataColumn
        
        Private columnSmoney As Global.System.Data.DataColumn
        
        Private columnSEMoney As Global.System.Data.DataColumn
        
        Private columnSERate As Global.System.Data.DataColumn
        
        Private columnOverhead As Global.System.Data.DataColumn
        
        Private columnOTCRate As Global.System.Data.DataColumn
        
        Private columnTpay As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnFcard As Global.System.Data.DataColumn
        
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
        
        Private columnEditH As Global.System.Data.DataColumn
        
        Private columnorgTCinvestment As Global.System.Data.DataColumn
        
        Private columnLeaveDate As Global.System.Data.DataColumn
        
        Private columnLastPpay As Global.System.Data.DataColumn
        
        Private columnEditSys As Global.System.Data.DataColumn
        
        Private columnHandRate As Global.System.Data.DataColumn
        
        Private columnFullDayAverage As Global.System.Data.DataColumn
        
        Private columnStandardAverage As Global.System.Data.DataColumn
        
        Private columnLastPayNoEdit As Global.System.Data.DataColumn
        
        Private columnEditSys100 As Global.System.Data.DataColumn
        
        Private columngroupYAYA As Global.System.Data.DataColumn
        
        Private columnLastPaySys As Global.System.Data.DataColumn
        
        Private columnObonus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PieceRateWorkersWageData"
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
        Public ReadOnly Property SEQColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQ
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Hire_Date2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHire_Date2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PayTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPayType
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
        Public ReadOnly Property sdaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsdays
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
        Public ReadOnly Property TCinvestmentSupportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCinvestmentSupport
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
        Public ReadOnly Property AOvalueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAOvalue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orgAOvalueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgAOvalue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ASvalueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnASvalue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ARvalueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnARvalue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateReachedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateReached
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
        Public ReadOnly Property SEMoneyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEMoney
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SERateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSERate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OverheadColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOverhead
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property OTCRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTCRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTpay
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FcardColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFcard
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
        Public ReadOnly Property EditHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orgTCinvestmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgTCinvestment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LeaveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaveDate
            End Get
        End Property
        
        Public Event PieceRateWorkersWageDataRowChanging As PieceRateWorkersWageDataRowChangeEventHandler
        
        Public Event PieceRateWorkersWageDataRowChanged As PieceRateWorkersWageDataRowChangeEventHandler
        
        Public Event PieceRateWorkersWageDataRowDeleting As PieceRateWorkersWageDataRowChangeEventHandler
        
        Public Event PieceRateWorkersWageDataRowDeleted As PieceRateWorkersWageDataRowChangeEventHandler
        
    End Class
    
End Class
