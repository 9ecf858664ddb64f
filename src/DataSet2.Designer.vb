Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet2"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataSet2
    Inherits Global.System.Data.DataSet
    
    Private tableSelectDibs As SelectDibsDataTable
    
    Private tablePayWorkLeave As PayWorkLeaveDataTable
    
    Private tableProcessAll As ProcessAllDataTable
    
    Private tablePieceHighWorker As PieceHighWorkerDataTable
    
    Private tableCadresValueWorker As CadresValueWorkerDataTable
    
    Private tableMonthlyWork As MonthlyWorkDataTable
    
    Private tablePieceTotalWorker As PieceTotalWorkerDataTable
    
    Private tableProcessAverage As ProcessAverageDataTable
    
    Private tableSeparationWageMerge As SeparationWageMergeDataTable
    
    Private tableThreeMonthTotal As ThreeMonthTotalDataTable
    
    Private tableOH_Workers As OH_WorkersDataTable
    
    Private tableOH_Month As OH_MonthDataTable
    
    Private tableOH_Cadres As OH_CadresDataTable
    
    Private tableOH_Percent As OH_PercentDataTable
    
    Private tableTurnoverCadresValuebonus As TurnoverCadresValuebonusDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("SelectDibs")) Is Nothing) Then
                MyBase.Tables.Add(New SelectDibsDataTable(ds.Tables("SelectDibs")))
            End If
            If (Not (ds.Tables("PayWorkLeave")) Is Nothing) Then
                MyBase.Tables.Add(New PayWorkLeaveDataTable(ds.Tables("PayWorkLeave")))
            End If
            If (Not (ds.Tables("ProcessAll")) Is Nothing) Then
                MyBase.Tables.Add(New ProcessAllDataTable(ds.Tables("ProcessAll")))
            End If
            If (Not (ds.Tables("PieceHighWorker")) Is Nothing) Then
                MyBase.Tables.Add(New PieceHighWorkerDataTable(ds.Tables("PieceHighWorker")))
            End If
            If (Not (ds.Tables("CadresValueWorker")) Is Nothing) Then
                MyBase.Tables.Add(New CadresValueWorkerDataTable(ds.Tables("CadresValueWorker")))
            End If
            If (Not (ds.Tables("MonthlyWork")) Is Nothing) Then
                MyBase.Tables.Add(New MonthlyWorkDataTable(ds.Tables("MonthlyWork")))
            End If
            If (Not (ds.Tables("PieceTotalWorker")) Is Nothing) Then
                MyBase.Tables.Add(New PieceTotalWorkerDataTable(ds.Tables("PieceTotalWorker")))
            End If
            If (Not (ds.Tables("ProcessAverage")) Is Nothing) Then
                MyBase.Tables.Add(New ProcessAverageDataTable(ds.Tables("ProcessAverage")))
            End If
            If (Not (ds.Tables("SeparationWageMerge")) Is Nothing) Then
                MyBase.Tables.Add(New SeparationWageMergeDataTable(ds.Tables("SeparationWageMerge")))
            End If
            If (Not (ds.Tables("ThreeMonthTotal")) Is Nothing) Then
                MyBase.Tables.Add(New ThreeMonthTotalDataTable(ds.Tables("ThreeMonthTotal")))
            End If
            If (Not (ds.Tables("OH_Workers")) Is Nothing) Then
                MyBase.Tables.Add(New OH_WorkersDataTable(ds.Tables("OH_Workers")))
            End If
            If (Not (ds.Tables("OH_Month")) Is Nothing) Then
                MyBase.Tables.Add(New OH_MonthDataTable(ds.Tables("OH_Month")))
            End If
            If (Not (ds.Tables("OH_Cadres")) Is Nothing) Then
                MyBase.Tables.Add(New OH_CadresDataTable(ds.Tables("OH_Cadres")))
            End If
            If (Not (ds.Tables("OH_Percent")) Is Nothing) Then
                MyBase.Tables.Add(New OH_PercentDataTable(ds.Tables("OH_Percent")))
            End If
            If (Not (ds.Tables("TurnoverCadresValuebonus")) Is Nothing) Then
                MyBase.Tables.Add(New TurnoverCadresValuebonusDataTable(ds.Tables("TurnoverCadresValuebonus")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SelectDibs() As SelectDibsDataTable
        Get
            Return Me.tableSelectDibs
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PayWorkLeave() As PayWorkLeaveDataTable
        Get
            Return Me.tablePayWorkLeave
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProcessAll() As ProcessAllDataTable
        Get
            Return Me.tableProcessAll
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PieceHighWorker() As PieceHighWorkerDataTable
        Get
            Return Me.tablePieceHighWorker
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CadresValueWorker() As CadresValueWorkerDataTable
        Get
            Return Me.tableCadresValueWorker
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonthlyWork() As MonthlyWorkDataTable
        Get
            Return Me.tableMonthlyWork
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PieceTotalWorker() As PieceTotalWorkerDataTable
        Get
            Return Me.tablePieceTotalWorker
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProcessAverage() As ProcessAverageDataTable
        Get
            Return Me.tableProcessAverage
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SeparationWageMerge() As SeparationWageMergeDataTable
        Get
            Return Me.tableSeparationWageMerge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ThreeMonthTotal() As ThreeMonthTotalDataTable
        Get
            Return Me.tableThreeMonthTotal
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OH_Workers() As OH_WorkersDataTable
        Get
            Return Me.tableOH_Workers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OH_Month() As OH_MonthDataTable
        Get
            Return Me.tableOH_Month
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OH_Cadres() As OH_CadresDataTable
        Get
            Return Me.tableOH_Cadres
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property OH_Percent() As OH_PercentDataTable
        Get
            Return Me.tableOH_Percent
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TurnoverCadresValuebonus() As TurnoverCadresValuebonusDataTable
        Get
            Return Me.tableTurnoverCadresValuebonus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet2 = CType(MyBase.Clone,DataSet2)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("SelectDibs")) Is Nothing) Then
                MyBase.Tables.Add(New SelectDibsDataTable(ds.Tables("SelectDibs")))
            End If
            If (Not (ds.Tables("PayWorkLeave")) Is Nothing) Then
                MyBase.Tables.Add(New PayWorkLeaveDataTable(ds.Tables("PayWorkLeave")))
            End If
            If (Not (ds.Tables("ProcessAll")) Is Nothing) Then
                MyBase.Tables.Add(New ProcessAllDataTable(ds.Tables("ProcessAll")))
            End If
            If (Not (ds.Tables("PieceHighWorker")) Is Nothing) Then
                MyBase.Tables.Add(New PieceHighWorkerDataTable(ds.Tables("PieceHighWorker")))
            End If
            If (Not (ds.Tables("CadresValueWorker")) Is Nothing) Then
                MyBase.Tables.Add(New CadresValueWorkerDataTable(ds.Tables("CadresValueWorker")))
            End If
            If (Not (ds.Tables("MonthlyWork")) Is Nothing) Then
                MyBase.Tables.Add(New MonthlyWorkDataTable(ds.Tables("MonthlyWork")))
            End If
            If (Not (ds.Tables("PieceTotalWorker")) Is Nothing) Then
                MyBase.Tables.Add(New PieceTotalWorkerDataTable(ds.Tables("PieceTotalWorker")))
            End If
            If (Not (ds.Tables("ProcessAverage")) Is Nothing) Then
                MyBase.Tables.Add(New ProcessAverageDataTable(ds.Tables("ProcessAverage")))
            End If
            If (Not (ds.Tables("SeparationWageMerge")) Is Nothing) Then
                MyBase.Tables.Add(New SeparationWageMergeDataTable(ds.Tables("SeparationWageMerge")))
            End If
            If (Not (ds.Tables("ThreeMonthTotal")) Is Nothing) Then
                MyBase.Tables.Add(New ThreeMonthTotalDataTable(ds.Tables("ThreeMonthTotal")))
            End If
            If (Not (ds.Tables("OH_Workers")) Is Nothing) Then
                MyBase.Tables.Add(New OH_WorkersDataTable(ds.Tables("OH_Workers")))
            End If
            If (Not (ds.Tables("OH_Month")) Is Nothing) Then
                MyBase.Tables.Add(New OH_MonthDataTable(ds.Tables("OH_Month")))
            End If
            If (Not (ds.Tables("OH_Cadres")) Is Nothing) Then
                MyBase.Tables.Add(New OH_CadresDataTable(ds.Tables("OH_Cadres")))
            End If
            If (Not (ds.Tables("OH_Percent")) Is Nothing) Then
                MyBase.Tables.Add(New OH_PercentDataTable(ds.Tables("OH_Percent")))
            End If
            If (Not (ds.Tables("TurnoverCadresValuebonus")) Is Nothing) Then
                MyBase.Tables.Add(New TurnoverCadresValuebonusDataTable(ds.Tables("TurnoverCadresValuebonus")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSelectDibs = CType(MyBase.Tables("SelectDibs"),SelectDibsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSelectDibs) Is Nothing) Then
                Me.tableSelectDibs.InitVars
            End If
        End If
        Me.tablePayWorkLeave = CType(MyBase.Tables("PayWorkLeave"),PayWorkLeaveDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayWorkLeave) Is Nothing) Then
                Me.tablePayWorkLeave.InitVars
            End If
        End If
        Me.tableProcessAll = CType(MyBase.Tables("ProcessAll"),ProcessAllDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProcessAll) Is Nothing) Then
                Me.tableProcessAll.InitVars
            End If
        End If
        Me.tablePieceHighWorker = CType(MyBase.Tables("PieceHighWorker"),PieceHighWorkerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePieceHighWorker) Is Nothing) Then
                Me.tablePieceHighWorker.InitVars
            End If
        End If
        Me.tableCadresValueWorker = CType(MyBase.Tables("CadresValueWorker"),CadresValueWorkerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCadresValueWorker) Is Nothing) Then
                Me.tableCadresValueWorker.InitVars
            End If
        End If
        Me.tableMonthlyWork = CType(MyBase.Tables("MonthlyWork"),MonthlyWorkDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonthlyWork) Is Nothing) Then
                Me.tableMonthlyWork.InitVars
            End If
        End If
        Me.tablePieceTotalWorker = CType(MyBase.Tables("PieceTotalWorker"),PieceTotalWorkerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePieceTotalWorker) Is Nothing) Then
                Me.tablePieceTotalWorker.InitVars
            End If
        End If
        Me.tableProcessAverage = CType(MyBase.Tables("ProcessAverage"),ProcessAverageDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProcessAverage) Is Nothing) Then
                Me.tableProcessAverage.InitVars
            End If
        End If
        Me.tableSeparationWageMerge = CType(MyBase.Tables("SeparationWageMerge"),SeparationWageMergeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSeparationWageMerge) Is Nothing) Then
                Me.tableSeparationWageMerge.InitVars
            End If
        End If
        Me.tableThreeMonthTotal = CType(MyBase.Tables("ThreeMonthTotal"),ThreeMonthTotalDataTable)
        If (initTable = true) Then
            If (Not (Me.tableThreeMonthTotal) Is Nothing) Then
                Me.tableThreeMonthTotal.InitVars
            End If
        End If
        Me.tableOH_Workers = CType(MyBase.Tables("OH_Workers"),OH_WorkersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOH_Workers) Is Nothing) Then
                Me.tableOH_Workers.InitVars
            End If
        End If
        Me.tableOH_Month = CType(MyBase.Tables("OH_Month"),OH_MonthDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOH_Month) Is Nothing) Then
                Me.tableOH_Month.InitVars
            End If
        End If
        Me.tableOH_Cadres = CType(MyBase.Tables("OH_Cadres"),OH_CadresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOH_Cadres) Is Nothing) Then
                Me.tableOH_Cadres.InitVars
            End If
        End If
        Me.tableOH_Percent = CType(MyBase.Tables("OH_Percent"),OH_PercentDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOH_Percent) Is Nothing) Then
                Me.tableOH_Percent.InitVars
            End If
        End If
        Me.tableTurnoverCadresValuebonus = CType(MyBase.Tables("TurnoverCadresValuebonus"),TurnoverCadresValuebonusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTurnoverCadresValuebonus) Is Nothing) Then
                Me.tableTurnoverCadresValuebonus.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet2"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet2.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableSelectDibs = New SelectDibsDataTable()
        MyBase.Tables.Add(Me.tableSelectDibs)
        Me.tablePayWorkLeave = New PayWorkLeaveDataTable()
        MyBase.Tables.Add(Me.tablePayWorkLeave)
        Me.tableProcessAll = New ProcessAllDataTable()
        MyBase.Tables.Add(Me.tableProcessAll)
        Me.tablePieceHighWorker = New PieceHighWorkerDataTable()
        MyBase.Tables.Add(Me.tablePieceHighWorker)
        Me.tableCadresValueWorker = New CadresValueWorkerDataTable()
        MyBase.Tables.Add(Me.tableCadresValueWorker)
        Me.tableMonthlyWork = New MonthlyWorkDataTable()
        MyBase.Tables.Add(Me.tableMonthlyWork)
        Me.tablePieceTotalWorker = New PieceTotalWorkerDataTable()
        MyBase.Tables.Add(Me.tablePieceTotalWorker)
        Me.tableProcessAverage = New ProcessAverageDataTable()
        MyBase.Tables.Add(Me.tableProcessAverage)
        Me.tableSeparationWageMerge = New SeparationWageMergeDataTable()
        MyBase.Tables.Add(Me.tableSeparationWageMerge)
        Me.tableThreeMonthTotal = New ThreeMonthTotalDataTable()
        MyBase.Tables.Add(Me.tableThreeMonthTotal)
        Me.tableOH_Workers = New OH_WorkersDataTable()
        MyBase.Tables.Add(Me.tableOH_Workers)
        Me.tableOH_Month = New OH_MonthDataTable()
        MyBase.Tables.Add(Me.tableOH_Month)
        Me.tableOH_Cadres = New OH_CadresDataTable()
        MyBase.Tables.Add(Me.tableOH_Cadres)
        Me.tableOH_Percent = New OH_PercentDataTable()
        MyBase.Tables.Add(Me.tableOH_Percent)
        Me.tableTurnoverCadresValuebonus = New TurnoverCadresValuebonusDataTable()
        MyBase.Tables.Add(Me.tableTurnoverCadresValuebonus)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSelectDibs() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePayWorkLeave() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProcessAll() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePieceHighWorker() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCadresValueWorker() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMonthlyWork() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePieceTotalWorker() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeProcessAverage() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeSeparationWageMerge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeThreeMonthTotal() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOH_Workers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOH_Month() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOH_Cadres() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOH_Percent() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTurnoverCadresValuebonus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet2 = New DataSet2()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema"),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class SelectDibsDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnBD_Name As Global.System.Data.DataColumn
        
        Private columndeptcode As Global.System.Data.DataColumn
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnDEPT As Global.System.Data.DataColumn
        
        Private columnJOB_TYPE As Global.System.Data.DataColumn
        
        Private columnhire_date1 As Global.System.Data.DataColumn
        
        Private columnsmoney As Global.System.Data.DataColumn
        
        Private columnjine100 As Global.System.Data.DataColumn
        
        Private columnjine50 As Global.System.Data.DataColumn
        
        Private columnjine20 As Global.System.Data.DataColumn
        
        Private columnjine10 As Global.System.Data.DataColumn
        
        Private columnjine5 As Global.System.Data.DataColumn
        
        Private columnjine1 As Global.System.Data.DataColumn
        
        Private columnDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "SelectDibs"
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
        Public ReadOnly Property BD_NameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBD_Name
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property deptcodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndeptcode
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
        Public ReadOnly Property DEPTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDEPT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property JOB_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJOB_TYPE
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SelectDibsRowChanging As SelectDibsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SelectDibsRowChanged As SelectDibsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SelectDibsRowDeleting As SelectDibsRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
        Public Event SelectDibsRowDeleted As SelectDibsRowChangeEventHandler
        
    End Class
    
End Class
