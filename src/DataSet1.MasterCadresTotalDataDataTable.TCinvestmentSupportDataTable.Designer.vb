Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MasterCadresTotalDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property EDITHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEDITH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RateValuebonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRateValuebonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObonus
            End Get
        End Property
        
        ''' <summary>
        ''' Browsable(false) hides this from designer property grids. The value is the number of
        ''' rows, deleted ones included, as held by Rows.
        ''' </summary>
        <Global.System.ComponentModel.Browsable(false),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the stored row to the typed row. An index outside 0 to Count - 1 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MasterCadresTotalDataRow
            Get
                Return CType(Me.Rows(index),MasterCadresTotalDataRow)
            End Get
        End Property
        
        ''' <summary>
        ''' The row must come from this table's NewRow or NewMasterCadresTotalDataRow. Adding a row
        ''' that already belongs to a table throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMasterCadresTotalDataRow(ByVal row As MasterCadresTotalDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMasterCadresTotalDataRow( _
                    ByVal seq As Integer,  _
                    ByVal DEPT As String,  _
                    ByVal job_type As String,  _
                    ByVal members As Integer,  _
                    ByVal Fulldays As Decimal,  _
                    ByVal Adays As Decimal,  _
                    ByVal Arate As Decimal,  _
                    ByVal Bsalary As Decimal,  _
                    ByVal Fbonus As Decimal,  _
                    ByVal ARatePay As Decimal,  _
                    ByVal AOvalue As Decimal,  _
                    ByVal RateReached As Decimal,  _
                    ByVal SValuebonus As Decimal,  _
                    ByVal MembersRatebonus As Decimal,  _
                    ByVal RateSValue As Decimal,  _
                    ByVal SixSoneQbonus As Decimal,  _
                    ByVal HighestOvertime As Decimal,  _
                    ByVal Smoney As Decimal,  _
                    ByVal LastPpay As Decimal,  _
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
                    ByVal EDITH As Decimal,  _
                    ByVal _DATE As String,  _
                    ByVal RateValuebonus As Decimal,  _
                    ByVal Obonus As Decimal) As MasterCadresTotalDataRow
            Dim rowMasterCadresTotalDataRow As MasterCadresTotalDataRow = CType(Me.NewRow,MasterCadresTotalDataRow)
            ' ItemArray assigns by position, so this order must match the order of Columns.Add in
            ' InitClass. There are 40 values for 40 columns. Swapping two Decimal arguments
            ' silently stores each amount in the other's column. A String placed where a Decimal
            ' is expected fails conversion instead.
            Dim columnValuesArray() As Object = New Object() {seq, DEPT, job_type, members, Fulldays, Adays, Arate, Bsalary, Fbonus, ARatePay, AOvalue, RateReached, SValuebonus, MembersRatebonus, RateSValue, SixSoneQbonus, HighestOvertime, Smoney, LastPpay, Fcard, Fcolthes, Meals, cabinet, CouplesRoom, Absenteeism, Late, NAttendance, Fine, SocialSecurity, Ginsurance, Ucard, Tax, Borrowing, Other, WTotal, Tpay, EDITH, _DATE, RateValuebonus, Obonus}
            ' Values are checked as they are set. A DEPT of 31 characters, for example, throws
            ' here, before the row is added.
            rowMasterCadresTotalDataRow.ItemArray = columnValuesArray
            ' Adding the row raises RowChanging and RowChanged, and through the overrides below
            ' also the typed events.
            Me.Rows.Add(rowMasterCadresTotalDataRow)
            Return rowMasterCadresTotalDataRow
        End Function
        
        ''' <summary>
        ''' Enumerates the row objects held in Rows. Callers cast each item to
        ''' MasterCadresTotalDataRow.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        ''' <summary>
        ''' The base Clone builds the copy through CreateInstance. InitVars then points the copy's
        ''' column fields at the copy's own columns.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MasterCadresTotalDataDataTable = CType(MyBase.Clone,MasterCadresTotalDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        ''' <summary>
        ''' Lets the base Clone and other copies produce this typed class instead of a plain
        ''' DataTable.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MasterCadresTotalDataDataTable()
        End Function
        
        ''' <summary>
        ''' Rebinds each typed column field to the column of the same name in this table's Columns
        ''' collection. A name missing from the collection leaves the field Nothing, and its
        ''' accessor then returns Nothing. These names must stay in step with InitClass.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnseq = MyBase.Columns("seq")
            Me.columnDEPT = MyBase.Columns("DEPT")
            Me.columnjob_type = MyBase.Columns("job_type")
            Me.columnmembers = MyBase.Columns("members")
            Me.columnFulldays = MyBase.Columns("Fulldays")
            Me.columnAdays = MyBase.Columns("Adays")
            Me.columnArate = MyBase.Columns("Arate")
            Me.columnBsalary = MyBase.Columns("Bsalary")
            Me.columnFbonus = MyBase.Columns("Fbonus")
            Me.columnARatePay = MyBase.Columns("ARatePay")
            Me.columnAOvalue = MyBase.Columns("AOvalue")
            Me.columnRateReached = MyBase.Columns("RateReached")
            Me.columnSValuebonus = MyBase.Columns("SValuebonus")
            Me.columnMembersRatebonus = MyBase.Columns("MembersRatebonus")
            Me.columnRateSValue = MyBase.Columns("RateSValue")
            Me.columnSixSoneQbonus = MyBase.Columns("SixSoneQbonus")
            Me.columnHighestOvertime = MyBase.Columns("HighestOvertime")
            Me.columnSmoney = MyBase.Columns("Smoney")
            Me.columnLastPpay = MyBase.Columns("LastPpay")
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
            Me.columnEDITH = MyBase.Columns("EDITH")
            Me.columnDATE = MyBase.Columns("DATE")
            Me.columnRateValuebonus = MyBase.Columns("RateValuebonus")
            Me.columnObonus = MyBase.Columns("Obonus")
        End Sub
        
        ''' <summary>
        ''' Builds the schema of a freshly constructed table. The order of the Columns.Add calls
        ''' fixes each column's position, and AddMasterCadresTotalDataRow relies on those positions.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnseq = New Global.System.Data.DataColumn("seq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseq)
            Me.columnDEPT = New Global.System.Data.DataColumn("DEPT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDEPT)
            Me.columnjob_type = New Global.System.Data.DataColumn("job_type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnjob_type)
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
            Me.columnARatePay = New Global.System.Data.DataColumn("ARatePay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnARatePay)
            Me.columnAOvalue = New Global.System.Data.DataColumn("AOvalue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAOvalue)
            Me.columnRateReached = New Global.System.Data.DataColumn("RateReached", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateReached)
            Me.columnSValuebonus = New Global.System.Data.DataColumn("SValuebonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSValuebonus)
            Me.columnMembersRatebonus = New Global.System.Data.DataColumn("MembersRatebonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMembersRatebonus)
            Me.columnRateSValue = New Global.System.Data.DataColumn("RateSValue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateSValue)
            Me.columnSixSoneQbonus = New Global.System.Data.DataColumn("SixSoneQbonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSixSoneQbonus)
            Me.columnHighestOvertime = New Global.System.Data.DataColumn("HighestOvertime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighestOvertime)
            Me.columnSmoney = New Global.System.Data.DataColumn("Smoney", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoney)
            Me.columnLastPpay = New Global.System.Data.DataColumn("LastPpay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPpay)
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
            Me.columnEDITH = New Global.System.Data.DataColumn("EDITH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEDITH)
            ' DATE is held as text, not as a date. Sorting and comparing are by characters. The
            ' argument is named _DATE in the Add method because Date is a Visual Basic keyword and
            ' names are not case-sensitive.
            Me.columnDATE = New Global.System.Data.DataColumn("DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            ' These extended properties record the generated member names for the DATE column,
            ' DATEColumn and columnDATE.
            Me.columnDATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DATEColumn")
            Me.columnDATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDATE")
            Me.columnDATE.ExtendedProperties.Add("Generator_UserColumnName", "DATE")
            MyBase.Columns.Add(Me.columnDATE)
            Me.columnRateValuebonus = New Global.System.Data.DataColumn("RateValuebonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateValuebonus)
            Me.columnObonus = New Global.System.Data.DataColumn("Obonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObonus)
            ' Once a row is in the table, changing its seq throws.
            Me.columnseq.ReadOnly = true
            ' Longer strings are rejected with an exception, not truncated. DEPT takes up to 30
            ' characters, while job_type and DATE take up to 10.
            Me.columnDEPT.MaxLength = 30
            Me.columnjob_type.MaxLength = 10
            Me.columnDATE.MaxLength = 10
        End Sub
        
        ''' <summary>
        ''' The new row is detached and holds the column defaults. It is not part of the table until
        ''' AddMasterCadresTotalDataRow is called.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMasterCadresTotalDataRow() As MasterCadresTotalDataRow
            Return CType(Me.NewRow,MasterCadresTotalDataRow)
        End Function
        
        ''' <summary>
        ''' Makes NewRow return MasterCadresTotalDataRow. The casts in Item and in the event
        ''' overrides depend on this.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MasterCadresTotalDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MasterCadresTotalDataRow)
        End Function
        
        ''' <summary>
        ''' The base handler runs first, so handlers of the untyped RowChanged event are called
        ''' before the typed event is raised.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent MasterCadresTotalDataRowChanged(Me, New MasterCadresTotalDataRowChangeEvent(CType(e.Row,MasterCadresTotalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent MasterCadresTotalDataRowChanging(Me, New MasterCadresTotalDataRowChangeEvent(CType(e.Row,MasterCadresTotalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent MasterCadresTotalDataRowDeleted(Me, New MasterCadresTotalDataRowChangeEvent(CType(e.Row,MasterCadresTotalDataRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent MasterCadresTotalDataRowDeleting(Me, New MasterCadresTotalDataRowChangeEvent(CType(e.Row,MasterCadresTotalDataRow), e.Action))
        End Sub
        
        ''' <summary>
        ''' Rows.Remove takes the row out at once instead of marking it Deleted. Nothing is left for
        ''' change tracking to report as a deletion.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMasterCadresTotalDataRow(ByVal row As MasterCadresTotalDataRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Builds the XML schema type for this table and registers the dataset schema in xs. If xs
        ''' already holds a byte-identical schema under the same target namespace, the type is
        ''' returned without adding a second copy.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            ' Decimal.MaxValue is how XmlSchemaAny expresses an unbounded MaxOccurs. Any number of
            ' XSD elements, including none, may appear.
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            ' At least one diffgram element is required. MaxOccurs keeps its default of 1.
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            ' Fixes the namespace attribute to this dataset's namespace, so the type matches only
            ' that namespace.
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "MasterCadresTotalDataDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The comparison runs only when xs already has schemas for this target namespace.
            ' Otherwise control falls through to xs.Add below.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    ' s1 is written once and kept as the reference. s2 is refilled for each
                    ' candidate schema.
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' SetLength(0) empties s2 before each write, so a shorter candidate never
                        ' keeps trailing bytes from a longer one written earlier.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Streams of different length skip the byte loop and the next candidate is
                        ' tried. Only equal lengths are compared byte by byte.
                        If (s1.Length = s2.Length) Then
                            ' Both streams were just written and sit at their ends, so they are
                            ' rewound before reading.
                            s1.Position = 0
                            s2.Position = 0
                            
                            ' The loop body is empty because both ReadByte calls in the condition
                            ' advance the streams.
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                ' Returning here leaves xs unchanged.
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
            ' Reached when no schema for the namespace existed yet, or when none of the existing
            ' ones matched.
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
    Partial Public Class TCinvestmentSupportDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        ''' <summary>
        ''' BeginInit and EndInit bracket InitClass, so column setup is applied as one
        ''' initialization step.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            ' This name is the table's key inside the dataset and in XML written from it.
            Me.TableName = "TCinvestmentSupport"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        ''' <summary>
        ''' Copies settings from an existing table that belongs to a dataset. table.DataSet must not
        ''' be Nothing, because all three comparisons read from it.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only where the source differs from
            ' its dataset. Matching values are left unset so they keep following the dataset.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Prefix and MinimumCapacity are always copied.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        ''' <summary>
        ''' The columns come from the serialized data, so InitVars only binds the typed fields to
        ''' them. InitClass would add a second set of columns.
        ''' </summary>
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
        Public ReadOnly Property CODEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCODE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NAMEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNAME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Type_codeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Type_nameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnType_name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property V_NOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnV_NO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ProcessColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcess
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Process_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProcess_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CpGxsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCpGxs
            End Get
        End Property
        
        ''' <summary>
        ''' CountColumn returns the table's column field for the count, while the Count property
        ''' returns the number of rows. The two are unrelated.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property CountColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCount
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property PriceColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPrice
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Trans_CodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrans_Code
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Trans_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTrans_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SupportRateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSupportRate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE
            End Get
        End Property
        
        ''' <summary>
        ''' Count is hidden from designer property grids. It returns Rows.Count, not a value from
        ''' the Count column.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        ''' <summary>
        ''' Casts the stored row to TCinvestmentSupportRow. An index outside 0 to Count - 1 throws.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TCinvestmentSupportRow
            Get
                Return CType(Me.Rows(index),TCinvestmentSupportRow)
            End Get
        End Property
        
        Public Event TCinvestmentSupportRowChanging As TCinvestmentSupportRowChangeEventHandler
        
        Public Event TCinvestmentSupportRowChanged As TCinvestmentSupportRowChangeEventHandler
        
    End Class
    
End Class
