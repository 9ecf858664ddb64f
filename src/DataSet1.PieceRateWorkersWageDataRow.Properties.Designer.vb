Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet

    '''<summary>
    '''表示強型別資料列類別。
    '''</summary>
    Partial Public Class PieceRateWorkersWageDataRow
        Inherits Global.System.Data.DataRow

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Arate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.ArateColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Arate' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.ArateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fbonus() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.FbonusColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Fbonus' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.FbonusColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TCinvestment() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.TCinvestmentColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'TCinvestment' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.TCinvestmentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property TCinvestmentSupport() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.TCinvestmentSupportColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'TCinvestmentSupport' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.TCinvestmentSupportColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SSubsidies() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.SSubsidiesColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'SSubsidies' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.SSubsidiesColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property PTIME() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.PTIMEColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'PTIME' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.PTIMEColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property AOvalue() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.AOvalueColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'AOvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.AOvalueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property orgAOvalue() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.orgAOvalueColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'orgAOvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.orgAOvalueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ASvalue() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.ASvalueColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'ASvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.ASvalueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property ARvalue() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.ARvalueColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'ARvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.ARvalueColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property RateReached() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.RateReachedColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'RateReached' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.RateReachedColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property complement() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.complementColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'complement' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.complementColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HighestOvertime() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.HighestOvertimeColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'HighestOvertime' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.HighestOvertimeColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Smoney() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.SmoneyColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Smoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.SmoneyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SEMoney() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.SEMoneyColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'SEMoney' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.SEMoneyColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SERate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.SERateColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'SERate' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.SERateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Overhead() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.OverheadColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Overhead' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.OverheadColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property OTCRate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.OTCRateColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'OTCRate' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.OTCRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tpay() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.TpayColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Tpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.TpayColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property _Date() As String
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.DateColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Date' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePieceRateWorkersWageData.DateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fcard() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.FcardColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Fcard' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.FcardColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Meals() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.MealsColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Meals' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.MealsColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property cabinet() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.cabinetColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'cabinet' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.cabinetColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property CouplesRoom() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.CouplesRoomColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'CouplesRoom' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.CouplesRoomColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Absenteeism() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.AbsenteeismColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Absenteeism' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.AbsenteeismColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Late() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.LateColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Late' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.LateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property NAttendance() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.NAttendanceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'NAttendance' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.NAttendanceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Fine() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.FineColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Fine' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.FineColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property SocialSecurity() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.SocialSecurityColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'SocialSecurity' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.SocialSecurityColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Ginsurance() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.GinsuranceColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Ginsurance' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.GinsuranceColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Ucard() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.UcardColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Ucard' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.UcardColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Tax() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.TaxColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Tax' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.TaxColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Borrowing() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.BorrowingColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Borrowing' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.BorrowingColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property Other() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.OtherColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'Other' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.OtherColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property WTotal() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.WTotalColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'WTotal' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.WTotalColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EditH() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.EditHColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'EditH' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.EditHColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property orgTCinvestment() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.orgTCinvestmentColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'orgTCinvestment' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.orgTCinvestmentColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LeaveDate() As String
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.LeaveDateColumn), String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'LeaveDate' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As String)
                Me(Me.tablePieceRateWorkersWageData.LeaveDateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property LastPpay() As Double
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.LastPpayColumn), Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'LastPpay' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Double)
                Me(Me.tablePieceRateWorkersWageData.LastPpayColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property EditSys() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.EditSysColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'EditSys' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.EditSysColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property HandRate() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.HandRateColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'HandRate' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.HandRateColumn) = value
            End Set
        End Property

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()> _
        Public Property FullDayAverage() As Decimal
            Get
                Try
                    Return CType(Me(Me.tablePieceRateWorkersWageData.FullDayAverageColumn), Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'PieceRateWorkersWageData' 中資料行 'FullDayAverage' 的值是 DBNull。", e)
                End Try
            End Get
            Set(ByVal value As Decimal)
                Me(Me.tablePieceRateWorkersWageData.FullDayAverageColumn) = value
            End Set
        End Property

    End Class

End Class
