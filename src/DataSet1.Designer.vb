Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DataSet1"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tablePayCharge As PayChargeDataTable
    
    Private tablePieceRateWorkers As PieceRateWorkersDataTable
    
    Private tableCadresValuebonus As CadresValuebonusDataTable
    
    Private tableMonthlySalaryOfCadres As MonthlySalaryOfCadresDataTable
    
    Private tableMonthlySalaryOfCadresWageData As MonthlySalaryOfCadresWageDataDataTable
    
    Private tableCadresValuebonusWageData As CadresValuebonusWageDataDataTable
    
    Private tablePieceRateWorkersWageData As PieceRateWorkersWageDataDataTable
    
    Private tableMasterPieceTotalData As MasterPieceTotalDataDataTable
    
    Private tableMasterMonthlyTotalData As MasterMonthlyTotalDataDataTable
    
    Private tableAdjustmentPPay As AdjustmentPPayDataTable
    
    Private tableMasterCadresTotalData As MasterCadresTotalDataDataTable
    
    Private tableTCinvestmentSupport As TCinvestmentSupportDataTable
    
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("PayCharge")) Is Nothing) Then
                MyBase.Tables.Add(New PayChargeDataTable(ds.Tables("PayCharge")))
            End If
            If (Not (ds.Tables("PieceRateWorkers")) Is Nothing) Then
                MyBase.Tables.Add(New PieceRateWorkersDataTable(ds.Tables("PieceRateWorkers")))
            End If
            If (Not (ds.Tables("CadresValuebonus")) Is Nothing) Then
                MyBase.Tables.Add(New CadresValuebonusDataTable(ds.Tables("CadresValuebonus")))
            End If
            If (Not (ds.Tables("MonthlySalaryOfCadres")) Is Nothing) Then
                MyBase.Tables.Add(New MonthlySalaryOfCadresDataTable(ds.Tables("MonthlySalaryOfCadres")))
            End If
            If (Not (ds.Tables("MonthlySalaryOfCadresWageData")) Is Nothing) Then
                MyBase.Tables.Add(New MonthlySalaryOfCadresWageDataDataTable(ds.Tables("MonthlySalaryOfCadresWageData")))
            End If
            If (Not (ds.Tables("CadresValuebonusWageData")) Is Nothing) Then
                MyBase.Tables.Add(New CadresValuebonusWageDataDataTable(ds.Tables("CadresValuebonusWageData")))
            End If
            If (Not (ds.Tables("PieceRateWorkersWageData")) Is Nothing) Then
                MyBase.Tables.Add(New PieceRateWorkersWageDataDataTable(ds.Tables("PieceRateWorkersWageData")))
            End If
            If (Not (ds.Tables("MasterPieceTotalData")) Is Nothing) Then
                MyBase.Tables.Add(New MasterPieceTotalDataDataTable(ds.Tables("MasterPieceTotalData")))
            End If
            If (Not (ds.Tables("MasterMonthlyTotalData")) Is Nothing) Then
                MyBase.Tables.Add(New MasterMonthlyTotalDataDataTable(ds.Tables("MasterMonthlyTotalData")))
            End If
            If (Not (ds.Tables("AdjustmentPPay")) Is Nothing) Then
                MyBase.Tables.Add(New AdjustmentPPayDataTable(ds.Tables("AdjustmentPPay")))
            End If
            If (Not (ds.Tables("MasterCadresTotalData")) Is Nothing) Then
                MyBase.Tables.Add(New MasterCadresTotalDataDataTable(ds.Tables("MasterCadresTotalData")))
            End If
            If (Not (ds.Tables("TCinvestmentSupport")) Is Nothing) Then
                MyBase.Tables.Add(New TCinvestmentSupportDataTable(ds.Tables("TCinvestmentSupport")))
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
    Public ReadOnly Property PayCharge() As PayChargeDataTable
        Get
            Return Me.tablePayCharge
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PieceRateWorkers() As PieceRateWorkersDataTable
        Get
            Return Me.tablePieceRateWorkers
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CadresValuebonus() As CadresValuebonusDataTable
        Get
            Return Me.tableCadresValuebonus
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonthlySalaryOfCadres() As MonthlySalaryOfCadresDataTable
        Get
            Return Me.tableMonthlySalaryOfCadres
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MonthlySalaryOfCadresWageData() As MonthlySalaryOfCadresWageDataDataTable
        Get
            Return Me.tableMonthlySalaryOfCadresWageData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CadresValuebonusWageData() As CadresValuebonusWageDataDataTable
        Get
            Return Me.tableCadresValuebonusWageData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PieceRateWorkersWageData() As PieceRateWorkersWageDataDataTable
        Get
            Return Me.tablePieceRateWorkersWageData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MasterPieceTotalData() As MasterPieceTotalDataDataTable
        Get
            Return Me.tableMasterPieceTotalData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MasterMonthlyTotalData() As MasterMonthlyTotalDataDataTable
        Get
            Return Me.tableMasterMonthlyTotalData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AdjustmentPPay() As AdjustmentPPayDataTable
        Get
            Return Me.tableAdjustmentPPay
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MasterCadresTotalData() As MasterCadresTotalDataDataTable
        Get
            Return Me.tableMasterCadresTotalData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TCinvestmentSupport() As TCinvestmentSupportDataTable
        Get
            Return Me.tableTCinvestmentSupport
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
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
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
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("PayCharge")) Is Nothing) Then
                MyBase.Tables.Add(New PayChargeDataTable(ds.Tables("PayCharge")))
            End If
            If (Not (ds.Tables("PieceRateWorkers")) Is Nothing) Then
                MyBase.Tables.Add(New PieceRateWorkersDataTable(ds.Tables("PieceRateWorkers")))
            End If
            If (Not (ds.Tables("CadresValuebonus")) Is Nothing) Then
                MyBase.Tables.Add(New CadresValuebonusDataTable(ds.Tables("CadresValuebonus")))
            End If
            If (Not (ds.Tables("MonthlySalaryOfCadres")) Is Nothing) Then
                MyBase.Tables.Add(New MonthlySalaryOfCadresDataTable(ds.Tables("MonthlySalaryOfCadres")))
            End If
            If (Not (ds.Tables("MonthlySalaryOfCadresWageData")) Is Nothing) Then
                MyBase.Tables.Add(New MonthlySalaryOfCadresWageDataDataTable(ds.Tables("MonthlySalaryOfCadresWageData")))
            End If
            If (Not (ds.Tables("CadresValuebonusWageData")) Is Nothing) Then
                MyBase.Tables.Add(New CadresValuebonusWageDataDataTable(ds.Tables("CadresValuebonusWageData")))
            End If
            If (Not (ds.Tables("PieceRateWorkersWageData")) Is Nothing) Then
                MyBase.Tables.Add(New PieceRateWorkersWageDataDataTable(ds.Tables("PieceRateWorkersWageData")))
            End If
            If (Not (ds.Tables("MasterPieceTotalData")) Is Nothing) Then
                MyBase.Tables.Add(New MasterPieceTotalDataDataTable(ds.Tables("MasterPieceTotalData")))
            End If
            If (Not (ds.Tables("MasterMonthlyTotalData")) Is Nothing) Then
                MyBase.Tables.Add(New MasterMonthlyTotalDataDataTable(ds.Tables("MasterMonthlyTotalData")))
            End If
            If (Not (ds.Tables("AdjustmentPPay")) Is Nothing) Then
                MyBase.Tables.Add(New AdjustmentPPayDataTable(ds.Tables("AdjustmentPPay")))
            End If
            If (Not (ds.Tables("MasterCadresTotalData")) Is Nothing) Then
                MyBase.Tables.Add(New MasterCadresTotalDataDataTable(ds.Tables("MasterCadresTotalData")))
            End If
            If (Not (ds.Tables("TCinvestmentSupport")) Is Nothing) Then
                MyBase.Tables.Add(New TCinvestmentSupportDataTable(ds.Tables("TCinvestmentSupport")))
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
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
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
        Me.tablePayCharge = CType(MyBase.Tables("PayCharge"),PayChargeDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePayCharge) Is Nothing) Then
                Me.tablePayCharge.InitVars
            End If
        End If
        Me.tablePieceRateWorkers = CType(MyBase.Tables("PieceRateWorkers"),PieceRateWorkersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePieceRateWorkers) Is Nothing) Then
                Me.tablePieceRateWorkers.InitVars
            End If
        End If
        Me.tableCadresValuebonus = CType(MyBase.Tables("CadresValuebonus"),CadresValuebonusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCadresValuebonus) Is Nothing) Then
                Me.tableCadresValuebonus.InitVars
            End If
        End If
        Me.tableMonthlySalaryOfCadres = CType(MyBase.Tables("MonthlySalaryOfCadres"),MonthlySalaryOfCadresDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonthlySalaryOfCadres) Is Nothing) Then
                Me.tableMonthlySalaryOfCadres.InitVars
            End If
        End If
        Me.tableMonthlySalaryOfCadresWageData = CType(MyBase.Tables("MonthlySalaryOfCadresWageData"),MonthlySalaryOfCadresWageDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMonthlySalaryOfCadresWageData) Is Nothing) Then
                Me.tableMonthlySalaryOfCadresWageData.InitVars
            End If
        End If
        Me.tableCadresValuebonusWageData = CType(MyBase.Tables("CadresValuebonusWageData"),CadresValuebonusWageDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCadresValuebonusWageData) Is Nothing) Then
                Me.tableCadresValuebonusWageData.InitVars
            End If
        End If
        Me.tablePieceRateWorkersWageData = CType(MyBase.Tables("PieceRateWorkersWageData"),PieceRateWorkersWageDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePieceRateWorkersWageData) Is Nothing) Then
                Me.tablePieceRateWorkersWageData.InitVars
            End If
        End If
        Me.tableMasterPieceTotalData = CType(MyBase.Tables("MasterPieceTotalData"),MasterPieceTotalDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMasterPieceTotalData) Is Nothing) Then
                Me.tableMasterPieceTotalData.InitVars
            End If
        End If
        Me.tableMasterMonthlyTotalData = CType(MyBase.Tables("MasterMonthlyTotalData"),MasterMonthlyTotalDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMasterMonthlyTotalData) Is Nothing) Then
                Me.tableMasterMonthlyTotalData.InitVars
            End If
        End If
        Me.tableAdjustmentPPay = CType(MyBase.Tables("AdjustmentPPay"),AdjustmentPPayDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAdjustmentPPay) Is Nothing) Then
                Me.tableAdjustmentPPay.InitVars
            End If
        End If
        Me.tableMasterCadresTotalData = CType(MyBase.Tables("MasterCadresTotalData"),MasterCadresTotalDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMasterCadresTotalData) Is Nothing) Then
                Me.tableMasterCadresTotalData.InitVars
            End If
        End If
        Me.tableTCinvestmentSupport = CType(MyBase.Tables("TCinvestmentSupport"),TCinvestmentSupportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTCinvestmentSupport) Is Nothing) Then
                Me.tableTCinvestmentSupport.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tablePayCharge = New PayChargeDataTable
        MyBase.Tables.Add(Me.tablePayCharge)
        Me.tablePieceRateWorkers = New PieceRateWorkersDataTable
        MyBase.Tables.Add(Me.tablePieceRateWorkers)
        Me.tableCadresValuebonus = New CadresValuebonusDataTable
        MyBase.Tables.Add(Me.tableCadresValuebonus)
        Me.tableMonthlySalaryOfCadres = New MonthlySalaryOfCadresDataTable
        MyBase.Tables.Add(Me.tableMonthlySalaryOfCadres)
        Me.tableMonthlySalaryOfCadresWageData = New MonthlySalaryOfCadresWageDataDataTable
        MyBase.Tables.Add(Me.tableMonthlySalaryOfCadresWageData)
        Me.tableCadresValuebonusWageData = New CadresValuebonusWageDataDataTable
        MyBase.Tables.Add(Me.tableCadresValuebonusWageData)
        Me.tablePieceRateWorkersWageData = New PieceRateWorkersWageDataDataTable
        MyBase.Tables.Add(Me.tablePieceRateWorkersWageData)
        Me.tableMasterPieceTotalData = New MasterPieceTotalDataDataTable
        MyBase.Tables.Add(Me.tableMasterPieceTotalData)
        Me.tableMasterMonthlyTotalData = New MasterMonthlyTotalDataDataTable
        MyBase.Tables.Add(Me.tableMasterMonthlyTotalData)
        Me.tableAdjustmentPPay = New AdjustmentPPayDataTable
        MyBase.Tables.Add(Me.tableAdjustmentPPay)
        Me.tableMasterCadresTotalData = New MasterCadresTotalDataDataTable
        MyBase.Tables.Add(Me.tableMasterCadresTotalData)
        Me.tableTCinvestmentSupport = New TCinvestmentSupportDataTable
        MyBase.Tables.Add(Me.tableTCinvestmentSupport)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePayCharge() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePieceRateWorkers() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCadresValuebonus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMonthlySalaryOfCadres() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMonthlySalaryOfCadresWageData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCadresValuebonusWageData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePieceRateWorkersWageData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMasterPieceTotalData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMasterMonthlyTotalData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAdjustmentPPay() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeMasterCadresTotalData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeTCinvestmentSupport() As Boolean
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
        Dim ds As DataSet1 = New DataSet1
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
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
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class PayChargeDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnSEQ As Global.System.Data.DataColumn
        
        Private columnDeptCode As Global.System.Data.DataColumn
        
        Private columnDEPT As Global.System.Data.DataColumn
        
        Private columnNAME As Global.System.Data.DataColumn
        
        Private columnCODE As Global.System.Data.DataColumn
        
        Private columnJob_TypeCode As Global.System.Data.DataColumn
        
        Private columnJOB_TYPE As Global.System.Data.DataColumn
        
        Private columnHire_Date1 As Global.System.Data.DataColumn
        
        Private columnHire_Date2 As Global.System.Data.DataColumn
        
        Private columnPayType As Global.System.Data.DataColumn
        
        Private columnFulldays As Global.System.Data.DataColumn
        
        Private columnAdays As Global.System.Data.DataColumn
        
        Private columnsdays As Global.System.Data.DataColumn
        
        Private columnArate As Global.System.Data.DataColumn
        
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
        
        Private columnDATE As Global.System.Data.DataColumn
        
        Private columnLeaveDate As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "PayCharge"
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
        Public ReadOnly Property DeptCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDeptCode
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
        Public ReadOnly Property Job_TypeCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJob_TypeCode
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
        
        Public Event PayChargeRowChanging As PayChargeRowChangeEventHandler
        
        Public Event PayChargeRowChanged As PayChargeRowChangeEventHandler
        
        Public Event PayChargeRowDeleting As PayChargeRowChangeEventHandler
        
        Public Event PayChargeRowDeleted As PayChargeRowChangeEventHandler
        
    End Class
    
End Class
