Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class CadresValuebonusWageDataDataTable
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
        
        Private columnExpectations As Global.System.Data.DataColumn
        
        Private columnSelfEx As Global.System.Data.DataColumn
        
        Private columnBsalary As Global.System.Data.DataColumn
        
        Private columnFbonus As Global.System.Data.DataColumn
        
        Private columnARatePay As Global.System.Data.DataColumn
        
        Private columnAOvalue As Global.System.Data.DataColumn
        
        Private columnASvalue As Global.System.Data.DataColumn
        
        Private columnARvalue As Global.System.Data.DataColumn
        
        Private columnRateReached As Global.System.Data.DataColumn
        
        Private columnSValuebonus As Global.System.Data.DataColumn
        
        Private columnNOMembers As Global.System.Data.DataColumn
        
        Private columnSmembers As Global.System.Data.DataColumn
        
        Private columnBDSValue As Global.System.Data.DataColumn
        
        Private columnMembersRate As Global.System.Data.DataColumn
        
        Private columnMembersRatebonus As Global.System.Data.DataColumn
        
        Private columnRateSValue As Global.System.Data.DataColumn
        
        Private columnRateValuebonus As Global.System.Data.DataColumn
        
        Private columnSixSoneQ As Global.System.Data.DataColumn
        
        Private columnSixSoneQbonus As Global.System.Data.DataColumn
        
        Private columncomplement As Global.System.Data.DataColumn
        
        Private columnHighestOvertime As Global.System.Data.DataColumn
        
        Private columnSmoney As Global.System.Data.DataColumn
        
        Private columnLastPpay As Global.System.Data.DataColumn
        
        Private columnTPay As Global.System.Data.DataColumn
        
        Private columnDATE As Global.System.Data.DataColumn
        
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
        
        Private columnLeaveDate As Global.System.Data.DataColumn
        
        Private columnEditSys As Global.System.Data.DataColumn
        
        Private columnAmountbonus As Global.System.Data.DataColumn
        
        Private columnFullDayAverage As Global.System.Data.DataColumn
        
        Private columnStandardAverage As Global.System.Data.DataColumn
        
        Private columnLastPayNoEdit As Global.System.Data.DataColumn
        
        Private columnLastPAyEditSys As Global.System.Data.DataColumn
        
        Private columnObonus As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "CadresValuebonusWageData"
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
        Public ReadOnly Property ExpectationsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnExpectations
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property SelfExColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSelfEx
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
        Public ReadOnly Property SValuebonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSValuebonus
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NOMembersColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNOMembers
            End Get
        End Property
        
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
        Public ReadOnly Property LastPpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPpay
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
        Public ReadOnly Property LeaveDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLeaveDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EditSysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEditSys
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AmountbonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAmountbonus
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastPayNoEditColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPayNoEdit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LastPAyEditSysColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPAyEditSys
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As CadresValuebonusWageDataRow
            Get
                Return CType(Me.Rows(index),CadresValuebonusWageDataRow)
            End Get
        End Property
        
        Public Event CadresValuebonusWageDataRowChanging As CadresValuebonusWageDataRowChangeEventHandler
        
        Public Event CadresValuebonusWageDataRowChanged As CadresValuebonusWageDataRowChangeEventHandler
        
        Public Event CadresValuebonusWageDataRowDeleting As CadresValuebonusWageDataRowChangeEventHandler
        
        Public Event CadresValuebonusWageDataRowDeleted As CadresValuebonusWageDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddCadresValuebonusWageDataRow(ByVal row As CadresValuebonusWageDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddCadresValuebonusWageDataRow( _
                    ByVal SEQ As Long,  _
                    ByVal DEPT As String,  _
                    ByVal NAME As String,  _
                    ByVal CODE As String,  _
                    ByVal JOB_TYPE As String,  _
                    ByVal Hire_Date1 As Date,  _
                    ByVal Hire_Date2 As Date,  _
                    ByVal PayDate As Date,  _
                    ByVal PayType As String,  _
                    ByVal Fulldays As Decimal,  _
                    ByVal Adays As Decimal,  _
                    ByVal sdays As Decimal,  _
                    ByVal Arate As Decimal,  _
                    ByVal Expectations As Decimal,  _
                    ByVal SelfEx As Decimal,  _
                    ByVal Bsalary As Decimal,  _
                    ByVal Fbonus As Decimal,  _
                    ByVal ARatePay As Decimal,  _
                    ByVal AOvalue As Decimal,  _
                    ByVal ASvalue As Decimal,  _
                    ByVal ARvalue As Decimal,  _
                    ByVal RateReached As Decimal,  _
                    ByVal SValuebonus As Decimal,  _
                    ByVal NOMembers As Decimal,  _
                    ByVal Smembers As Decimal,  _
                    ByVal BDSValue As Decimal,  _
                    ByVal MembersRate As Decimal,  _
                    ByVal MembersRatebonus As Decimal,  _
                    ByVal RateSValue As Decimal,  _
                    ByVal RateValuebonus As Decimal,  _
                    ByVal SixSoneQ As Decimal,  _
                    ByVal SixSoneQbonus As Decimal,  _
                    ByVal complement As Decimal,  _
                    ByVal HighestOvertime As Decimal,  _
                    ByVal Smoney As Decimal,  _
                    ByVal LastPpay As Decimal,  _
                    ByVal TPay As Decimal,  _
                    ByVal _DATE As String,  _
                    ByVal Fcard As Decimal,  _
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
                    ByVal EditH As Double,  _
                    ByVal LeaveDate As String,  _
                    ByVal EditSys As Decimal,  _
                    ByVal Amountbonus As String,  _
                    ByVal FullDayAverage As Decimal,  _
                    ByVal StandardAverage As Decimal,  _
                    ByVal LastPayNoEdit As Decimal,  _
                    ByVal LastPAyEditSys As Decimal,  _
                    ByVal Obonus As Decimal) As CadresValuebonusWageDataRow
            Dim rowCadresValuebonusWageDataRow As CadresValuebonusWageDataRow = CType(Me.NewRow,CadresValuebonusWageDataRow)
            Dim columnValuesArray() As Object = New Object() {SEQ, DEPT, NAME, CODE, JOB_TYPE, Hire_Date1, Hire_Date2, PayDate, PayType, Fulldays, Adays, sdays, Arate, Expectations, SelfEx, Bsalary, Fbonus, ARatePay, AOvalue, ASvalue, ARvalue, RateReached, SValuebonus, NOMembers, Smembers, BDSValue, MembersRate, MembersRatebonus, RateSValue, RateValuebonus, SixSoneQ, SixSoneQbonus, complement, HighestOvertime, Smoney, LastPpay, TPay, _DATE, Fcard, Meals, cabinet, CouplesRoom, Absenteeism, Late, NAttendance, Fine, SocialSecurity, Ginsurance, Ucard, Tax, Borrowing, Other, WTotal, EditH, LeaveDate, EditSys, Amountbonus, FullDayAverage, StandardAverage, LastPayNoEdit, LastPAyEditSys, Obonus}
            rowCadresValuebonusWageDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowCadresValuebonusWageDataRow)
            Return rowCadresValuebonusWageDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySEQ(ByVal SEQ As Long) As CadresValuebonusWageDataRow
            Return CType(Me.Rows.Find(New Object() {SEQ}),CadresValuebonusWageDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As CadresValuebonusWageDataDataTable = CType(MyBase.Clone,CadresValuebonusWageDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New CadresValuebonusWageDataDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnSEQ = MyBase.Columns("SEQ")
            Me.columnDEPT = MyBase.Columns("DEPT")
            Me.columnNAME = MyBase.Columns("NAME")
            Me.columnCODE = MyBase.Columns("CODE")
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
            Me.columnSelfEx = MyBase.Columns("SelfEx")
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
            Me.columnLastPpay = MyBase.Columns("LastPpay")
            Me.columnTPay = MyBase.Columns("TPay")
            Me.columnDATE = MyBase.Columns("DATE")
            Me.columnFcard = MyBase.Columns("Fcard")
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
            Me.columnEditH = MyBase.Columns("EditH")
            Me.columnLeaveDate = MyBase.Columns("LeaveDate")
            Me.columnEditSys = MyBase.Columns("EditSys")
            Me.columnAmountbonus = MyBase.Columns("Amountbonus")
            Me.columnFullDayAverage = MyBase.Columns("FullDayAverage")
            Me.columnStandardAverage = MyBase.Columns("StandardAverage")
            Me.columnLastPayNoEdit = MyBase.Columns("LastPayNoEdit")
            Me.columnLastPAyEditSys = MyBase.Columns("LastPAyEditSys")
            Me.columnObonus = MyBase.Columns("Obonus")
        End Sub
        
    End Class
    
End Class
