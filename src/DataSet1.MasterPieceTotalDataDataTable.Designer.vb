Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class MasterPieceTotalDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnDept As Global.System.Data.DataColumn
        
        Private columnmembers As Global.System.Data.DataColumn
        
        Private columnAdays As Global.System.Data.DataColumn
        
        Private columnArate As Global.System.Data.DataColumn
        
        Private columnFbonus As Global.System.Data.DataColumn
        
        Private columnTCinvestment As Global.System.Data.DataColumn
        
        Private columnSSubsidies As Global.System.Data.DataColumn
        
        Private columnPTIME As Global.System.Data.DataColumn
        
        Private columnAOvalue As Global.System.Data.DataColumn
        
        Private columnRateReached As Global.System.Data.DataColumn
        
        Private columncomplement As Global.System.Data.DataColumn
        
        Private columnHighestOvertime As Global.System.Data.DataColumn
        
        Private columnSmoney As Global.System.Data.DataColumn
        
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
        
        Private columnDate As Global.System.Data.DataColumn
        
        Private columnFulldays As Global.System.Data.DataColumn
        
        Private columnseq As Global.System.Data.DataColumn
        
        Private columnorgTCinvestment As Global.System.Data.DataColumn
        
        Private columnTCinvestmentSupport As Global.System.Data.DataColumn
        
        Private columnEditSys As Global.System.Data.DataColumn
        
        Private columnEditH As Global.System.Data.DataColumn
        
        Private columnLastPpay As Global.System.Data.DataColumn
        
        Private columnColor As Global.System.Data.DataColumn
        
        Private columnObonus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "MasterPieceTotalData"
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
        Public ReadOnly Property DateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FulldaysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFulldays
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property seqColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnseq
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property orgTCinvestmentColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnorgTCinvestment
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property TCinvestmentSupportColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTCinvestmentSupport
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditSysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditSys
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditH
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ObonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnObonus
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As MasterPieceTotalDataRow
            Get
                Return CType(Me.Rows(index),MasterPieceTotalDataRow)
            End Get
        End Property
        
        Public Event MasterPieceTotalDataRowChanging As MasterPieceTotalDataRowChangeEventHandler
        
        Public Event MasterPieceTotalDataRowChanged As MasterPieceTotalDataRowChangeEventHandler
        
        Public Event MasterPieceTotalDataRowDeleting As MasterPieceTotalDataRowChangeEventHandler
        
        Public Event MasterPieceTotalDataRowDeleted As MasterPieceTotalDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMasterPieceTotalDataRow(ByVal row As MasterPieceTotalDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMasterPieceTotalDataRow(ByVal Dept As String, ByVal members As Integer, ByVal Adays As Decimal, ByVal Arate As Decimal, ByVal Fbonus As Decimal, ByVal TCinvestment As Decimal, ByVal SSubsidies As Decimal, ByVal PTIME As Decimal, ByVal AOvalue As Decimal, ByVal RateReached As Decimal, ByVal complement As Decimal, ByVal HighestOvertime As Decimal, ByVal Smoney As Decimal, ByVal Fcard As Decimal, ByVal Fcolthes As Decimal, ByVal Meals As Decimal, ByVal cabinet As Decimal, ByVal CouplesRoom As Decimal, ByVal Absenteeism As Decimal, ByVal Late As Decimal, ByVal NAttendance As Decimal, ByVal Fine As Decimal, ByVal SocialSecurity As Decimal, ByVal Ginsurance As Decimal, ByVal Ucard As Decimal, ByVal Tax As Decimal, ByVal Borrowing As Decimal, ByVal Other As Decimal, ByVal WTotal As Decimal, ByVal Tpay As Decimal, ByVal _Date As String, ByVal Fulldays As Decimal, ByVal seq As Integer, ByVal orgTCinvestment As Decimal, ByVal TCinvestmentSupport As Decimal, ByVal EditSys As Decimal, ByVal EditH As Decimal, ByVal LastPpay As Decimal, ByVal Color As Integer, ByVal Obonus As Decimal) As MasterPieceTotalDataRow
            Dim rowMasterPieceTotalDataRow As MasterPieceTotalDataRow = CType(Me.NewRow,MasterPieceTotalDataRow)
            Dim columnValuesArray() As Object = New Object() {Dept, members, Adays, Arate, Fbonus, TCinvestment, SSubsidies, PTIME, AOvalue, RateReached, complement, HighestOvertime, Smoney, Fcard, Fcolthes, Meals, cabinet, CouplesRoom, Absenteeism, Late, NAttendance, Fine, SocialSecurity, Ginsurance, Ucard, Tax, Borrowing, Other, WTotal, Tpay, _Date, Fulldays, seq, orgTCinvestment, TCinvestmentSupport, EditSys, EditH, LastPpay, Color, Obonus}
            rowMasterPieceTotalDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMasterPieceTotalDataRow)
            Return rowMasterPieceTotalDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MasterPieceTotalDataDataTable = CType(MyBase.Clone,MasterPieceTotalDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MasterPieceTotalDataDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnDept = MyBase.Columns("Dept")
            Me.columnmembers = MyBase.Columns("members")
            Me.columnAdays = MyBase.Columns("Adays")
            Me.columnArate = MyBase.Columns("Arate")
            Me.columnFbonus = MyBase.Columns("Fbonus")
            Me.columnTCinvestment = MyBase.Columns("TCinvestment")
            Me.columnSSubsidies = MyBase.Columns("SSubsidies")
            Me.columnPTIME = MyBase.Columns("PTIME")
            Me.columnAOvalue = MyBase.Columns("AOvalue")
            Me.columnRateReached = MyBase.Columns("RateReached")
            Me.columncomplement = MyBase.Columns("complement")
            Me.columnHighestOvertime = MyBase.Columns("HighestOvertime")
            Me.columnSmoney = MyBase.Columns("Smoney")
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
            Me.columnDate = MyBase.Columns("Date")
            Me.columnFulldays = MyBase.Columns("Fulldays")
            Me.columnseq = MyBase.Columns("seq")
            Me.columnorgTCinvestment = MyBase.Columns("orgTCinvestment")
            Me.columnTCinvestmentSupport = MyBase.Columns("TCinvestmentSupport")
            Me.columnEditSys = MyBase.Columns("EditSys")
            Me.columnEditH = MyBase.Columns("EditH")
            Me.columnLastPpay = MyBase.Columns("LastPpay")
            Me.columnColor = MyBase.Columns("Color")
            Me.columnObonus = MyBase.Columns("Obonus")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnDept = New Global.System.Data.DataColumn("Dept", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDept)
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
            Me.columnSSubsidies = New Global.System.Data.DataColumn("SSubsidies", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSSubsidies)
            Me.columnPTIME = New Global.System.Data.DataColumn("PTIME", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPTIME)
            Me.columnAOvalue = New Global.System.Data.DataColumn("AOvalue", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAOvalue)
            Me.columnRateReached = New Global.System.Data.DataColumn("RateReached", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRateReached)
            Me.columncomplement = New Global.System.Data.DataColumn("complement", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomplement)
            Me.columnHighestOvertime = New Global.System.Data.DataColumn("HighestOvertime", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighestOvertime)
            Me.columnSmoney = New Global.System.Data.DataColumn("Smoney", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSmoney)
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
            Me.columnDate = New Global.System.Data.DataColumn("Date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DateColumn")
            Me.columnDate.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDate")
            Me.columnDate.ExtendedProperties.Add("Generator_UserColumnName", "Date")
            MyBase.Columns.Add(Me.columnDate)
            Me.columnFulldays = New Global.System.Data.DataColumn("Fulldays", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFulldays)
            Me.columnseq = New Global.System.Data.DataColumn("seq", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnseq)
            Me.columnorgTCinvestment = New Global.System.Data.DataColumn("orgTCinvestment", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnorgTCinvestment)
            Me.columnTCinvestmentSupport = New Global.System.Data.DataColumn("TCinvestmentSupport", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTCinvestmentSupport)
            Me.columnEditSys = New Global.System.Data.DataColumn("EditSys", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditSys)
            Me.columnEditH = New Global.System.Data.DataColumn("EditH", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditH)
            Me.columnLastPpay = New Global.System.Data.DataColumn("LastPpay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPpay)
            Me.columnColor = New Global.System.Data.DataColumn("Color", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColor)
            Me.columnObonus = New Global.System.Data.DataColumn("Obonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObonus)
            Me.columnDept.Caption = ""
            Me.columnDept.MaxLength = 30
            Me.columnmembers.Caption = ""
            Me.columnAdays.Caption = ""
            Me.columnArate.Caption = ""
            Me.columnFbonus.Caption = ""
            Me.columnTCinvestment.Caption = ""
            Me.columnSSubsidies.Caption = ""
            Me.columnPTIME.Caption = ""
            Me.columnAOvalue.Caption = ""
            Me.columnRateReached.Caption = ""
            Me.columncomplement.Caption = ""
            Me.columnHighestOvertime.Caption = ""
            Me.columnSmoney.Caption = ""
            Me.columnFcard.Caption = ""
            Me.columnFcolthes.Caption = ""
            Me.columnMeals.Caption = ""
            Me.columncabinet.Caption = ""
            Me.columnCouplesRoom.Caption = ""
            Me.columnAbsenteeism.Caption = ""
            Me.columnLate.Caption = ""
            Me.columnNAttendance.Caption = ""
            Me.columnFine.Caption = ""
            Me.columnSocialSecurity.Caption = ""
            Me.columnGinsurance.Caption = ""
            Me.columnUcard.Caption = ""
            Me.columnTax.Caption = ""
            Me.columnBorrowing.Caption = ""
            Me.columnOther.Caption = ""
            Me.columnWTotal.Caption = ""
            Me.columnTpay.Caption = ""
            Me.columnDate.Caption = ""
            Me.columnDate.MaxLength = 10
            Me.columnFulldays.Caption = ""
            Me.columnseq.ReadOnly = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMasterPieceTotalDataRow() As MasterPieceTotalDataRow
            Return CType(Me.NewRow,MasterPieceTotalDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MasterPieceTotalDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MasterPieceTotalDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MasterPieceTotalDataRowChangedEvent) Is Nothing) Then
                RaiseEvent MasterPieceTotalDataRowChanged(Me, New MasterPieceTotalDataRowChangeEvent(CType(e.Row,MasterPieceTotalDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MasterPieceTotalDataRowChangingEvent) Is Nothing) Then
                RaiseEvent MasterPieceTotalDataRowChanging(Me, New MasterPieceTotalDataRowChangeEvent(CType(e.Row,MasterPieceTotalDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MasterPieceTotalDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent MasterPieceTotalDataRowDeleted(Me, New MasterPieceTotalDataRowChangeEvent(CType(e.Row,MasterPieceTotalDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MasterPieceTotalDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent MasterPieceTotalDataRowDeleting(Me, New MasterPieceTotalDataRowChangeEvent(CType(e.Row,MasterPieceTotalDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMasterPieceTotalDataRow(ByVal row As MasterPieceTotalDataRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
