Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MasterPieceTotalDataRow
        Inherits Global.System.Data.DataRow
        
        Private tableMasterPieceTotalData As MasterPieceTotalDataDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMasterPieceTotalData = CType(Me.Table,MasterPieceTotalDataDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dept() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.DeptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Dept' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.DeptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property members() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.membersColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'members' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.membersColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Adays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.AdaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Adays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.AdaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.ArateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Arate' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.ArateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fbonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.FbonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.FbonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCinvestment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.TCinvestmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'TCinvestment' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.TCinvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SSubsidies() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.SSubsidiesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'SSubsidies' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.SSubsidiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property PTIME() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.PTIMEColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'PTIME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.PTIMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AOvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.AOvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'AOvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.AOvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RateReached() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.RateReachedColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'RateReached' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.RateReachedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property complement() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.complementColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'complement' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.complementColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property HighestOvertime() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.HighestOvertimeColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'HighestOvertime' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.HighestOvertimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.SmoneyColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Smoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.SmoneyColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fcard() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.FcardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Fcard' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.FcardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fcolthes() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.FcolthesColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Fcolthes' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.FcolthesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Meals() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.MealsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Meals' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.MealsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cabinet() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.cabinetColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'cabinet' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.cabinetColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CouplesRoom() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.CouplesRoomColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'CouplesRoom' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.CouplesRoomColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Absenteeism() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.AbsenteeismColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Absenteeism' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.AbsenteeismColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Late() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.LateColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Late' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.LateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property NAttendance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.NAttendanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'NAttendance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.NAttendanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fine() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.FineColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Fine' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.FineColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SocialSecurity() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.SocialSecurityColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'SocialSecurity' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.SocialSecurityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ginsurance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.GinsuranceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Ginsurance' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.GinsuranceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Ucard() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.UcardColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Ucard' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.UcardColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tax() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.TaxColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Tax' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.TaxColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Borrowing() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.BorrowingColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Borrowing' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.BorrowingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Other() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.OtherColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Other' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.OtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property WTotal() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.WTotalColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'WTotal' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.WTotalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Tpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.TpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Tpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.TpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Date() As String
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.DateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Date' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.DateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fulldays() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.FulldaysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Fulldays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.FulldaysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property seq() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.seqColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'seq' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.seqColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property orgTCinvestment() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.orgTCinvestmentColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'orgTCinvestment' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.orgTCinvestmentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCinvestmentSupport() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.TCinvestmentSupportColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'TCinvestmentSupport' 的值是 DBNul"& _ 
                            "l。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.TCinvestmentSupportColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditSys() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.EditSysColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'EditSys' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.EditSysColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.EditHColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'EditH' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.EditHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property LastPpay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.LastPpayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'LastPpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.LastPpayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Color() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.ColorColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Color' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.ColorColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Obonus() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableMasterPieceTotalData.ObonusColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MasterPieceTotalData' 中資料行 'Obonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMasterPieceTotalData.ObonusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeptNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.DeptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeptNull()
            Me(Me.tableMasterPieceTotalData.DeptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmembersNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.membersColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmembersNull()
            Me(Me.tableMasterPieceTotalData.membersColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdaysNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.AdaysColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdaysNull()
            Me(Me.tableMasterPieceTotalData.AdaysColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArateNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.ArateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArateNull()
            Me(Me.tableMasterPieceTotalData.ArateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFbonusNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.FbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFbonusNull()
            Me(Me.tableMasterPieceTotalData.FbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCinvestmentNull() As Boolean
            Return Me.IsNull(Me.tableMasterPieceTotalData.TCinvestmentColumn)
        End Function
        
    End Class
    
End Class
