Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class MonthlySalaryOfCadresWageDataRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetInspectionRateNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.InspectionRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOvertimeMNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.OvertimeMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOvertimeMNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.OvertimeMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBonusNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.BonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBonusNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.BonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPpayNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.PpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPpayNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.PpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLastPpayNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.LastPpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLastPpayNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.LastPpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTpayNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.TpayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTpayNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.TpayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_DATENull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_DATENull()
            Me(Me.tableMonthlySalaryOfCadresWageData.DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFcardNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.FcardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFcardNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.FcardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFcolthesNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.FcolthesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFcolthesNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.FcolthesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMealsNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.MealsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMealsNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.MealsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscabinetNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.cabinetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcabinetNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.cabinetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCouplesRoomNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.CouplesRoomColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCouplesRoomNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.CouplesRoomColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAbsenteeismNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.AbsenteeismColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAbsenteeismNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.AbsenteeismColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLateNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.LateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLateNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.LateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNAttendanceNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.NAttendanceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNAttendanceNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.NAttendanceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFineNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.FineColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFineNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.FineColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSocialSecurityNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.SocialSecurityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSocialSecurityNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.SocialSecurityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGinsuranceNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.GinsuranceColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGinsuranceNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.GinsuranceColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsUcardNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.UcardColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetUcardNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.UcardColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTaxNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.TaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTaxNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.TaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBorrowingNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.BorrowingColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBorrowingNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.BorrowingColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOtherNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.OtherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOtherNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.OtherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsWTotalNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.WTotalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetWTotalNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.WTotalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsForceBonusNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.ForceBonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetForceBonusNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.ForceBonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditHNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.EditHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditHNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.EditHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLeaveDateNull() As Boolean
            Return Me.IsNull(Me.tableMonthlySalaryOfCadresWageData.LeaveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLeaveDateNull()
            Me(Me.tableMonthlySalaryOfCadresWageData.LeaveDateColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class CadresValuebonusWageDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableCadresValuebonusWageData As CadresValuebonusWageDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableCadresValuebonusWageData = CType(Me.Table,CadresValuebonusWageDataDataTable)
        End Sub

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SEQ() As Long
            Get
                Return CType(Me(Me.tableCadresValuebonusWageData.SEQColumn),Long)
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.SEQColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property DEPT() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.DEPTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'DEPT' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.DEPTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'NAME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CODE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.CODEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'CODE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.CODEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property JOB_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.JOB_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'JOB_TYPE' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.JOB_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Hire_Date1() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.Hire_Date1Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Hire_Date1' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.Hire_Date1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Hire_Date2() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.Hire_Date2Column),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Hire_Date2' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.Hire_Date2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PayDate() As Date
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.PayDateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'PayDate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.PayDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PayType() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.PayTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'PayType' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.PayTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fulldays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.FulldaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Fulldays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.FulldaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Adays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.AdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Adays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.AdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property sdays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.sdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'sdays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.sdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Arate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.ArateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Arate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.ArateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Expectations() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.ExpectationsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Expectations' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.ExpectationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SelfEx() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.SelfExColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'SelfEx' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.SelfExColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Bsalary() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.BsalaryColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Bsalary' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.BsalaryColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.FbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.FbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ARatePay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.ARatePayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'ARatePay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.ARatePayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AOvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.AOvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'AOvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.AOvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ASvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.ASvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'ASvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.ASvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ARvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.ARvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'ARvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.ARvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RateReached() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.RateReachedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'RateReached' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.RateReachedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SValuebonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.SValuebonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'SValuebonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.SValuebonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NOMembers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.NOMembersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'NOMembers' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.NOMembersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Smembers() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.SmembersColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'Smembers' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.SmembersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property BDSValue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValuebonusWageData.BDSValueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValuebonusWageData' 中資料行 'BDSValue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValuebonusWageData.BDSValueColumn) = value
            End Set
        End Property
    End Class
    
End Class
