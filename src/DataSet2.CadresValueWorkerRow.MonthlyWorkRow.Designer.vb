Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Partial Public Class CadresValueWorkerRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.Smoney10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Smoney10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.Smoney10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.EditH10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'EditH10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.EditH10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Csmoney10() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.Csmoney10Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Csmoney10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.Csmoney10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.Smoney9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Smoney9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.Smoney9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.EditH9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'EditH9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.EditH9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Csmoney9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.Csmoney9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Csmoney9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.Csmoney9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Smoney8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.Smoney8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Smoney8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.Smoney8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EditH8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.EditH8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'EditH8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.EditH8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Csmoney8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.Csmoney8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Csmoney8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.Csmoney8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate9() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.Arate9Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Arate9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.Arate9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Arate8() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.Arate8Column),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Arate8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.Arate8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Expectations() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.ExpectationsColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Expectations' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.ExpectationsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ARatePay() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.ARatePayColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'ARatePay' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.ARatePayColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AOvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.AOvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'AOvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.AOvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ASvalue() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.ASvalueColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'ASvalue' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.ASvalueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date10() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.Date10Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Date10' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.Date10Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date9() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.Date9Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Date9' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.Date9Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Date8() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.Date8Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'Date8' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.Date8Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BD_Short_NAME() As String
            Get
                Try 
                    Return CType(Me(Me.tableCadresValueWorker.BD_Short_NAMEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'CadresValueWorker' 中資料行 'BD_Short_NAME' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableCadresValueWorker.BD_Short_NAMEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDeptNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.DeptColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDeptNull()
            Me(Me.tableCadresValueWorker.DeptColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableCadresValueWorker.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCodeNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.CodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCodeNull()
            Me(Me.tableCadresValueWorker.CodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsJob_TypeNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.Job_TypeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetJob_TypeNull()
            Me(Me.tableCadresValueWorker.Job_TypeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArateNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.ArateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArateNull()
            Me(Me.tableCadresValueWorker.ArateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFbonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.FbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFbonusNull()
            Me(Me.tableCadresValueWorker.FbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateReachedNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.RateReachedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateReachedNull()
            Me(Me.tableCadresValueWorker.RateReachedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSValuebonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.SValuebonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSValuebonusNull()
            Me(Me.tableCadresValueWorker.SValuebonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMembersRateNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.MembersRateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMembersRateNull()
            Me(Me.tableCadresValueWorker.MembersRateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMembersRatebonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.MembersRatebonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMembersRatebonusNull()
            Me(Me.tableCadresValueWorker.MembersRatebonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateSValueNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.RateSValueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateSValueNull()
            Me(Me.tableCadresValueWorker.RateSValueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRateValuebonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.RateValuebonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRateValuebonusNull()
            Me(Me.tableCadresValueWorker.RateValuebonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSixSoneQNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.SixSoneQColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSixSoneQNull()
            Me(Me.tableCadresValueWorker.SixSoneQColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSixSoneQbonusNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.SixSoneQbonusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSixSoneQbonusNull()
            Me(Me.tableCadresValueWorker.SixSoneQbonusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsHighestOverTimeNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.HighestOverTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetHighestOverTimeNull()
            Me(Me.tableCadresValueWorker.HighestOverTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoney10Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.Smoney10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoney10Null()
            Me(Me.tableCadresValueWorker.Smoney10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditH10Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.EditH10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditH10Null()
            Me(Me.tableCadresValueWorker.EditH10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCsmoney10Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.Csmoney10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCsmoney10Null()
            Me(Me.tableCadresValueWorker.Csmoney10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoney9Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.Smoney9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoney9Null()
            Me(Me.tableCadresValueWorker.Smoney9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditH9Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.EditH9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditH9Null()
            Me(Me.tableCadresValueWorker.EditH9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCsmoney9Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.Csmoney9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCsmoney9Null()
            Me(Me.tableCadresValueWorker.Csmoney9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSmoney8Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.Smoney8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSmoney8Null()
            Me(Me.tableCadresValueWorker.Smoney8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEditH8Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.EditH8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEditH8Null()
            Me(Me.tableCadresValueWorker.EditH8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCsmoney8Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.Csmoney8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCsmoney8Null()
            Me(Me.tableCadresValueWorker.Csmoney8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArate9Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.Arate9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArate9Null()
            Me(Me.tableCadresValueWorker.Arate9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsArate8Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.Arate8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetArate8Null()
            Me(Me.tableCadresValueWorker.Arate8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsExpectationsNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.ExpectationsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetExpectationsNull()
            Me(Me.tableCadresValueWorker.ExpectationsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsARatePayNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.ARatePayColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetARatePayNull()
            Me(Me.tableCadresValueWorker.ARatePayColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAOvalueNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.AOvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAOvalueNull()
            Me(Me.tableCadresValueWorker.AOvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsASvalueNull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.ASvalueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetASvalueNull()
            Me(Me.tableCadresValueWorker.ASvalueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate10Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.Date10Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate10Null()
            Me(Me.tableCadresValueWorker.Date10Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate9Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.Date9Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate9Null()
            Me(Me.tableCadresValueWorker.Date9Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDate8Null() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.Date8Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDate8Null()
            Me(Me.tableCadresValueWorker.Date8Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBD_Short_NAMENull() As Boolean
            Return Me.IsNull(Me.tableCadresValueWorker.BD_Short_NAMEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBD_Short_NAMENull()
            Me(Me.tableCadresValueWorker.BD_Short_NAMEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class MonthlyWorkRow
        Inherits Global.System.Data.DataRow
        
        Private tableMonthlyWork As MonthlyWorkDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableMonthlyWork = CType(Me.Table,MonthlyWorkDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Dept() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.DeptColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'dept' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.DeptColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property name() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.nameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'name' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.nameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property code() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.codeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'code' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property adays() As String
            Get
                Try 
                    Return CType(Me(Me.tableMonthlyWork.adaysColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("資料表 'MonthlyWork' 中資料行 'adays' 的值是 DBNull。", e)
                End Try
            End Get
            Set
                Me(Me.tableMonthlyWork.adaysColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
