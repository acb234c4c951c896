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
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Private tableFileInfo As FileInfoDataTable
    
    Private tableGroup As GroupDataTable
    
    Private tableRoute As RouteDataTable
    
    Private tableLString As LStringDataTable
    
    Private tableProjectData As ProjectDataDataTable
    
    Private tablePOI As POIDataTable
    
    Private tableGeo As GeoDataTable
    
    Private tableAddress As AddressDataTable
    
    Private tableContact As ContactDataTable
    
    Private tableFile As FileDataTable
    
    Private tableAlert As AlertDataTable
    
    Private tableProximity As ProximityDataTable
    
    Private tableMinSpeed As MinSpeedDataTable
    
    Private tableCircle As CircleDataTable
    
    Private tableBearingList As BearingListDataTable
    
    Private tableDateTimeList As DateTimeListDataTable
    
    Private tableSymbolList As SymbolListDataTable
    
    Private tableSymbol As SymbolDataTable
    
    Private tableCategory As CategoryDataTable
    
    Private tableAlertAudioList As AlertAudioListDataTable
    
    Private tableAlertAudio As AlertAudioDataTable
    
    Private tableMLFile As MLFileDataTable
    
    Private tableMultiNames As MultiNamesDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
            If (Not (ds.Tables("FileInfo")) Is Nothing) Then
                MyBase.Tables.Add(New FileInfoDataTable(ds.Tables("FileInfo")))
            End If
            If (Not (ds.Tables("Group")) Is Nothing) Then
                MyBase.Tables.Add(New GroupDataTable(ds.Tables("Group")))
            End If
            If (Not (ds.Tables("Route")) Is Nothing) Then
                MyBase.Tables.Add(New RouteDataTable(ds.Tables("Route")))
            End If
            If (Not (ds.Tables("LString")) Is Nothing) Then
                MyBase.Tables.Add(New LStringDataTable(ds.Tables("LString")))
            End If
            If (Not (ds.Tables("ProjectData")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectDataDataTable(ds.Tables("ProjectData")))
            End If
            If (Not (ds.Tables("POI")) Is Nothing) Then
                MyBase.Tables.Add(New POIDataTable(ds.Tables("POI")))
            End If
            If (Not (ds.Tables("Geo")) Is Nothing) Then
                MyBase.Tables.Add(New GeoDataTable(ds.Tables("Geo")))
            End If
            If (Not (ds.Tables("Address")) Is Nothing) Then
                MyBase.Tables.Add(New AddressDataTable(ds.Tables("Address")))
            End If
            If (Not (ds.Tables("Contact")) Is Nothing) Then
                MyBase.Tables.Add(New ContactDataTable(ds.Tables("Contact")))
            End If
            If (Not (ds.Tables("File")) Is Nothing) Then
                MyBase.Tables.Add(New FileDataTable(ds.Tables("File")))
            End If
            If (Not (ds.Tables("Alert")) Is Nothing) Then
                MyBase.Tables.Add(New AlertDataTable(ds.Tables("Alert")))
            End If
            If (Not (ds.Tables("Proximity")) Is Nothing) Then
                MyBase.Tables.Add(New ProximityDataTable(ds.Tables("Proximity")))
            End If
            If (Not (ds.Tables("MinSpeed")) Is Nothing) Then
                MyBase.Tables.Add(New MinSpeedDataTable(ds.Tables("MinSpeed")))
            End If
            If (Not (ds.Tables("Circle")) Is Nothing) Then
                MyBase.Tables.Add(New CircleDataTable(ds.Tables("Circle")))
            End If
            If (Not (ds.Tables("BearingList")) Is Nothing) Then
                MyBase.Tables.Add(New BearingListDataTable(ds.Tables("BearingList")))
            End If
            If (Not (ds.Tables("DateTimeList")) Is Nothing) Then
                MyBase.Tables.Add(New DateTimeListDataTable(ds.Tables("DateTimeList")))
            End If
            If (Not (ds.Tables("SymbolList")) Is Nothing) Then
                MyBase.Tables.Add(New SymbolListDataTable(ds.Tables("SymbolList")))
            End If
            If (Not (ds.Tables("Symbol")) Is Nothing) Then
                MyBase.Tables.Add(New SymbolDataTable(ds.Tables("Symbol")))
            End If
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("AlertAudioList")) Is Nothing) Then
                MyBase.Tables.Add(New AlertAudioListDataTable(ds.Tables("AlertAudioList")))
            End If
            If (Not (ds.Tables("AlertAudio")) Is Nothing) Then
                MyBase.Tables.Add(New AlertAudioDataTable(ds.Tables("AlertAudio")))
            End If
            If (Not (ds.Tables("MLFile")) Is Nothing) Then
                MyBase.Tables.Add(New MLFileDataTable(ds.Tables("MLFile")))
            End If
            If (Not (ds.Tables("MultiNames")) Is Nothing) Then
                MyBase.Tables.Add(New MultiNamesDataTable(ds.Tables("MultiNames")))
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FileInfo() As FileInfoDataTable
        Get
            Return Me.tableFileInfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Group() As GroupDataTable
        Get
            Return Me.tableGroup
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Route() As RouteDataTable
        Get
            Return Me.tableRoute
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LString() As LStringDataTable
        Get
            Return Me.tableLString
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ProjectData() As ProjectDataDataTable
        Get
            Return Me.tableProjectData
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property POI() As POIDataTable
        Get
            Return Me.tablePOI
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Geo() As GeoDataTable
        Get
            Return Me.tableGeo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Address() As AddressDataTable
        Get
            Return Me.tableAddress
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Contact() As ContactDataTable
        Get
            Return Me.tableContact
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property File() As FileDataTable
        Get
            Return Me.tableFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alert() As AlertDataTable
        Get
            Return Me.tableAlert
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Proximity() As ProximityDataTable
        Get
            Return Me.tableProximity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MinSpeed() As MinSpeedDataTable
        Get
            Return Me.tableMinSpeed
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Circle() As CircleDataTable
        Get
            Return Me.tableCircle
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BearingList() As BearingListDataTable
        Get
            Return Me.tableBearingList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DateTimeList() As DateTimeListDataTable
        Get
            Return Me.tableDateTimeList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SymbolList() As SymbolListDataTable
        Get
            Return Me.tableSymbolList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Symbol() As SymbolDataTable
        Get
            Return Me.tableSymbol
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Category() As CategoryDataTable
        Get
            Return Me.tableCategory
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlertAudioList() As AlertAudioListDataTable
        Get
            Return Me.tableAlertAudioList
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AlertAudio() As AlertAudioDataTable
        Get
            Return Me.tableAlertAudio
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MLFile() As MLFileDataTable
        Get
            Return Me.tableMLFile
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MultiNames() As MultiNamesDataTable
        Get
            Return Me.tableMultiNames
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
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
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As DataSet1 = CType(MyBase.Clone,DataSet1)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("FileInfo")) Is Nothing) Then
                MyBase.Tables.Add(New FileInfoDataTable(ds.Tables("FileInfo")))
            End If
            If (Not (ds.Tables("Group")) Is Nothing) Then
                MyBase.Tables.Add(New GroupDataTable(ds.Tables("Group")))
            End If
            If (Not (ds.Tables("Route")) Is Nothing) Then
                MyBase.Tables.Add(New RouteDataTable(ds.Tables("Route")))
            End If
            If (Not (ds.Tables("LString")) Is Nothing) Then
                MyBase.Tables.Add(New LStringDataTable(ds.Tables("LString")))
            End If
            If (Not (ds.Tables("ProjectData")) Is Nothing) Then
                MyBase.Tables.Add(New ProjectDataDataTable(ds.Tables("ProjectData")))
            End If
            If (Not (ds.Tables("POI")) Is Nothing) Then
                MyBase.Tables.Add(New POIDataTable(ds.Tables("POI")))
            End If
            If (Not (ds.Tables("Geo")) Is Nothing) Then
                MyBase.Tables.Add(New GeoDataTable(ds.Tables("Geo")))
            End If
            If (Not (ds.Tables("Address")) Is Nothing) Then
                MyBase.Tables.Add(New AddressDataTable(ds.Tables("Address")))
            End If
            If (Not (ds.Tables("Contact")) Is Nothing) Then
                MyBase.Tables.Add(New ContactDataTable(ds.Tables("Contact")))
            End If
            If (Not (ds.Tables("File")) Is Nothing) Then
                MyBase.Tables.Add(New FileDataTable(ds.Tables("File")))
            End If
            If (Not (ds.Tables("Alert")) Is Nothing) Then
                MyBase.Tables.Add(New AlertDataTable(ds.Tables("Alert")))
            End If
            If (Not (ds.Tables("Proximity")) Is Nothing) Then
                MyBase.Tables.Add(New ProximityDataTable(ds.Tables("Proximity")))
            End If
            If (Not (ds.Tables("MinSpeed")) Is Nothing) Then
                MyBase.Tables.Add(New MinSpeedDataTable(ds.Tables("MinSpeed")))
            End If
            If (Not (ds.Tables("Circle")) Is Nothing) Then
                MyBase.Tables.Add(New CircleDataTable(ds.Tables("Circle")))
            End If
            If (Not (ds.Tables("BearingList")) Is Nothing) Then
                MyBase.Tables.Add(New BearingListDataTable(ds.Tables("BearingList")))
            End If
            If (Not (ds.Tables("DateTimeList")) Is Nothing) Then
                MyBase.Tables.Add(New DateTimeListDataTable(ds.Tables("DateTimeList")))
            End If
            If (Not (ds.Tables("SymbolList")) Is Nothing) Then
                MyBase.Tables.Add(New SymbolListDataTable(ds.Tables("SymbolList")))
            End If
            If (Not (ds.Tables("Symbol")) Is Nothing) Then
                MyBase.Tables.Add(New SymbolDataTable(ds.Tables("Symbol")))
            End If
            If (Not (ds.Tables("Category")) Is Nothing) Then
                MyBase.Tables.Add(New CategoryDataTable(ds.Tables("Category")))
            End If
            If (Not (ds.Tables("AlertAudioList")) Is Nothing) Then
                MyBase.Tables.Add(New AlertAudioListDataTable(ds.Tables("AlertAudioList")))
            End If
            If (Not (ds.Tables("AlertAudio")) Is Nothing) Then
                MyBase.Tables.Add(New AlertAudioDataTable(ds.Tables("AlertAudio")))
            End If
            If (Not (ds.Tables("MLFile")) Is Nothing) Then
                MyBase.Tables.Add(New MLFileDataTable(ds.Tables("MLFile")))
            End If
            If (Not (ds.Tables("MultiNames")) Is Nothing) Then
                MyBase.Tables.Add(New MultiNamesDataTable(ds.Tables("MultiNames")))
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
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
