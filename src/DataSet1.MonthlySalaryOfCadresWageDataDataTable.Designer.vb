Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MonthlySalaryOfCadresWageDataDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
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
        Public ReadOnly Property LastPpayColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLastPpay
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
        Public ReadOnly Property ForceBonusColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnForceBonus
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As MonthlySalaryOfCadresWageDataRow
            Get
                Return CType(Me.Rows(index),MonthlySalaryOfCadresWageDataRow)
            End Get
        End Property
        
        Public Event MonthlySalaryOfCadresWageDataRowChanging As MonthlySalaryOfCadresWageDataRowChangeEventHandler
        
        Public Event MonthlySalaryOfCadresWageDataRowChanged As MonthlySalaryOfCadresWageDataRowChangeEventHandler
        
        Public Event MonthlySalaryOfCadresWageDataRowDeleting As MonthlySalaryOfCadresWageDataRowChangeEventHandler
        
        Public Event MonthlySalaryOfCadresWageDataRowDeleted As MonthlySalaryOfCadresWageDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddMonthlySalaryOfCadresWageDataRow(ByVal row As MonthlySalaryOfCadresWageDataRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddMonthlySalaryOfCadresWageDataRow( _
                    ByVal SEQ As Long,  _
                    ByVal DEPT As String,  _
                    ByVal NAME As String,  _
                    ByVal CODE As String,  _
                    ByVal JOB_TYPE As String,  _
                    ByVal Hire_Date1 As Date,  _
                    ByVal Hire_Date2 As Date,  _
                    ByVal PayType As String,  _
                    ByVal Fulldays As Decimal,  _
                    ByVal Adays As Decimal,  _
                    ByVal sdays As Decimal,  _
                    ByVal Arate As Decimal,  _
                    ByVal Bpaid As Decimal,  _
                    ByVal Bsalary As Decimal,  _
                    ByVal Fbonus As Decimal,  _
                    ByVal Dallowance As Decimal,  _
                    ByVal Obonus As Decimal,  _
                    ByVal InspectionRate As Decimal,  _
                    ByVal OvertimeM As Decimal,  _
                    ByVal Bonus As Decimal,  _
                    ByVal Ppay As Decimal,  _
                    ByVal LastPpay As Decimal,  _
                    ByVal Tpay As Decimal,  _
                    ByVal _DATE As String,  _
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
                    ByVal ForceBonus As Decimal,  _
                    ByVal EditH As Double,  _
                    ByVal LeaveDate As String) As MonthlySalaryOfCadresWageDataRow
            Dim rowMonthlySalaryOfCadresWageDataRow As MonthlySalaryOfCadresWageDataRow = CType(Me.NewRow,MonthlySalaryOfCadresWageDataRow)
            Dim columnValuesArray() As Object = New Object() {SEQ, DEPT, NAME, CODE, JOB_TYPE, Hire_Date1, Hire_Date2, PayType, Fulldays, Adays, sdays, Arate, Bpaid, Bsalary, Fbonus, Dallowance, Obonus, InspectionRate, OvertimeM, Bonus, Ppay, LastPpay, Tpay, _DATE, Fcard, Fcolthes, Meals, cabinet, CouplesRoom, Absenteeism, Late, NAttendance, Fine, SocialSecurity, Ginsurance, Ucard, Tax, Borrowing, Other, WTotal, ForceBonus, EditH, LeaveDate}
            rowMonthlySalaryOfCadresWageDataRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowMonthlySalaryOfCadresWageDataRow)
            Return rowMonthlySalaryOfCadresWageDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function FindBySEQ(ByVal SEQ As Long) As MonthlySalaryOfCadresWageDataRow
            Return CType(Me.Rows.Find(New Object() {SEQ}),MonthlySalaryOfCadresWageDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As MonthlySalaryOfCadresWageDataDataTable = CType(MyBase.Clone,MonthlySalaryOfCadresWageDataDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New MonthlySalaryOfCadresWageDataDataTable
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
            Me.columnPayType = MyBase.Columns("PayType")
            Me.columnFulldays = MyBase.Columns("Fulldays")
            Me.columnAdays = MyBase.Columns("Adays")
            Me.columnsdays = MyBase.Columns("sdays")
            Me.columnArate = MyBase.Columns("Arate")
            Me.columnBpaid = MyBase.Columns("Bpaid")
            Me.columnBsalary = MyBase.Columns("Bsalary")
            Me.columnFbonus = MyBase.Columns("Fbonus")
            Me.columnDallowance = MyBase.Columns("Dallowance")
            Me.columnObonus = MyBase.Columns("Obonus")
            Me.columnInspectionRate = MyBase.Columns("InspectionRate")
            Me.columnOvertimeM = MyBase.Columns("OvertimeM")
            Me.columnBonus = MyBase.Columns("Bonus")
            Me.columnPpay = MyBase.Columns("Ppay")
            Me.columnLastPpay = MyBase.Columns("LastPpay")
            Me.columnTpay = MyBase.Columns("Tpay")
            Me.columnDATE = MyBase.Columns("DATE")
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
            Me.columnForceBonus = MyBase.Columns("ForceBonus")
            Me.columnEditH = MyBase.Columns("EditH")
            Me.columnLeaveDate = MyBase.Columns("LeaveDate")
        End Sub
        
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
            Me.columnBpaid = New Global.System.Data.DataColumn("Bpaid", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBpaid)
            Me.columnBsalary = New Global.System.Data.DataColumn("Bsalary", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBsalary)
            Me.columnFbonus = New Global.System.Data.DataColumn("Fbonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFbonus)
            Me.columnDallowance = New Global.System.Data.DataColumn("Dallowance", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDallowance)
            Me.columnObonus = New Global.System.Data.DataColumn("Obonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnObonus)
            Me.columnInspectionRate = New Global.System.Data.DataColumn("InspectionRate", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInspectionRate)
            Me.columnOvertimeM = New Global.System.Data.DataColumn("OvertimeM", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOvertimeM)
            Me.columnBonus = New Global.System.Data.DataColumn("Bonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBonus)
            Me.columnPpay = New Global.System.Data.DataColumn("Ppay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPpay)
            Me.columnLastPpay = New Global.System.Data.DataColumn("LastPpay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLastPpay)
            Me.columnTpay = New Global.System.Data.DataColumn("Tpay", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTpay)
            Me.columnDATE = New Global.System.Data.DataColumn("DATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.columnDATE.ExtendedProperties.Add("Generator_ColumnPropNameInTable", "DATEColumn")
            Me.columnDATE.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "columnDATE")
            Me.columnDATE.ExtendedProperties.Add("Generator_UserColumnName", "DATE")
            MyBase.Columns.Add(Me.columnDATE)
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
            Me.columnForceBonus = New Global.System.Data.DataColumn("ForceBonus", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnForceBonus)
            Me.columnEditH = New Global.System.Data.DataColumn("EditH", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEditH)
            Me.columnLeaveDate = New Global.System.Data.DataColumn("LeaveDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLeaveDate)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSEQ}, true))
            Me.columnSEQ.AllowDBNull = false
            Me.columnSEQ.Unique = true
            Me.columnDEPT.MaxLength = 30
            Me.columnNAME.MaxLength = 30
            Me.columnCODE.MaxLength = 30
            Me.columnJOB_TYPE.MaxLength = 30
            Me.columnPayType.MaxLength = 10
            Me.columnDATE.MaxLength = 10
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewMonthlySalaryOfCadresWageDataRow() As MonthlySalaryOfCadresWageDataRow
            Return CType(Me.NewRow,MonthlySalaryOfCadresWageDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New MonthlySalaryOfCadresWageDataRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(MonthlySalaryOfCadresWageDataRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.MonthlySalaryOfCadresWageDataRowChangedEvent) Is Nothing) Then
                RaiseEvent MonthlySalaryOfCadresWageDataRowChanged(Me, New MonthlySalaryOfCadresWageDataRowChangeEvent(CType(e.Row,MonthlySalaryOfCadresWageDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.MonthlySalaryOfCadresWageDataRowChangingEvent) Is Nothing) Then
                RaiseEvent MonthlySalaryOfCadresWageDataRowChanging(Me, New MonthlySalaryOfCadresWageDataRowChangeEvent(CType(e.Row,MonthlySalaryOfCadresWageDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.MonthlySalaryOfCadresWageDataRowDeletedEvent) Is Nothing) Then
                RaiseEvent MonthlySalaryOfCadresWageDataRowDeleted(Me, New MonthlySalaryOfCadresWageDataRowChangeEvent(CType(e.Row,MonthlySalaryOfCadresWageDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.MonthlySalaryOfCadresWageDataRowDeletingEvent) Is Nothing) Then
                RaiseEvent MonthlySalaryOfCadresWageDataRowDeleting(Me, New MonthlySalaryOfCadresWageDataRowChangeEvent(CType(e.Row,MonthlySalaryOfCadresWageDataRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveMonthlySalaryOfCadresWageDataRow(ByVal row As MonthlySalaryOfCadresWageDataRow)
            Me.Rows.Remove(row)
        End Sub
        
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
            attribute2.FixedValue = "MonthlySalaryOfCadresWageDataDataTable"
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
    
End Class
