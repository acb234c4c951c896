Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableFileInfo = CType(MyBase.Tables("FileInfo"),FileInfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFileInfo) Is Nothing) Then
                Me.tableFileInfo.InitVars
            End If
        End If
        Me.tableGroup = CType(MyBase.Tables("Group"),GroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGroup) Is Nothing) Then
                Me.tableGroup.InitVars
            End If
        End If
        Me.tableRoute = CType(MyBase.Tables("Route"),RouteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRoute) Is Nothing) Then
                Me.tableRoute.InitVars
            End If
        End If
        Me.tableLString = CType(MyBase.Tables("LString"),LStringDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLString) Is Nothing) Then
                Me.tableLString.InitVars
            End If
        End If
        Me.tableProjectData = CType(MyBase.Tables("ProjectData"),ProjectDataDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProjectData) Is Nothing) Then
                Me.tableProjectData.InitVars
            End If
        End If
        Me.tablePOI = CType(MyBase.Tables("POI"),POIDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePOI) Is Nothing) Then
                Me.tablePOI.InitVars
            End If
        End If
        Me.tableGeo = CType(MyBase.Tables("Geo"),GeoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeo) Is Nothing) Then
                Me.tableGeo.InitVars
            End If
        End If
        Me.tableAddress = CType(MyBase.Tables("Address"),AddressDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAddress) Is Nothing) Then
                Me.tableAddress.InitVars
            End If
        End If
        Me.tableContact = CType(MyBase.Tables("Contact"),ContactDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContact) Is Nothing) Then
                Me.tableContact.InitVars
            End If
        End If
        Me.tableFile = CType(MyBase.Tables("File"),FileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFile) Is Nothing) Then
                Me.tableFile.InitVars
            End If
        End If
        Me.tableAlert = CType(MyBase.Tables("Alert"),AlertDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlert) Is Nothing) Then
                Me.tableAlert.InitVars
            End If
        End If
        Me.tableProximity = CType(MyBase.Tables("Proximity"),ProximityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableProximity) Is Nothing) Then
                Me.tableProximity.InitVars
            End If
        End If
        Me.tableMinSpeed = CType(MyBase.Tables("MinSpeed"),MinSpeedDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMinSpeed) Is Nothing) Then
                Me.tableMinSpeed.InitVars
            End If
        End If
        Me.tableCircle = CType(MyBase.Tables("Circle"),CircleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCircle) Is Nothing) Then
                Me.tableCircle.InitVars
            End If
        End If
        Me.tableBearingList = CType(MyBase.Tables("BearingList"),BearingListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBearingList) Is Nothing) Then
                Me.tableBearingList.InitVars
            End If
        End If
        Me.tableDateTimeList = CType(MyBase.Tables("DateTimeList"),DateTimeListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDateTimeList) Is Nothing) Then
                Me.tableDateTimeList.InitVars
            End If
        End If
        Me.tableSymbolList = CType(MyBase.Tables("SymbolList"),SymbolListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSymbolList) Is Nothing) Then
                Me.tableSymbolList.InitVars
            End If
        End If
        Me.tableSymbol = CType(MyBase.Tables("Symbol"),SymbolDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSymbol) Is Nothing) Then
                Me.tableSymbol.InitVars
            End If
        End If
        Me.tableCategory = CType(MyBase.Tables("Category"),CategoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCategory) Is Nothing) Then
                Me.tableCategory.InitVars
            End If
        End If
        Me.tableAlertAudioList = CType(MyBase.Tables("AlertAudioList"),AlertAudioListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlertAudioList) Is Nothing) Then
                Me.tableAlertAudioList.InitVars
            End If
        End If
        Me.tableAlertAudio = CType(MyBase.Tables("AlertAudio"),AlertAudioDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlertAudio) Is Nothing) Then
                Me.tableAlertAudio.InitVars
            End If
        End If
        Me.tableMLFile = CType(MyBase.Tables("MLFile"),MLFileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMLFile) Is Nothing) Then
                Me.tableMLFile.InitVars
            End If
        End If
        Me.tableMultiNames = CType(MyBase.Tables("MultiNames"),MultiNamesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMultiNames) Is Nothing) Then
                Me.tableMultiNames.InitVars
            End If
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "DataSet1"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/DataSet1.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableFileInfo = New FileInfoDataTable()
        MyBase.Tables.Add(Me.tableFileInfo)
        Me.tableGroup = New GroupDataTable()
        MyBase.Tables.Add(Me.tableGroup)
        Me.tableRoute = New RouteDataTable()
        MyBase.Tables.Add(Me.tableRoute)
        Me.tableLString = New LStringDataTable()
        MyBase.Tables.Add(Me.tableLString)
        Me.tableProjectData = New ProjectDataDataTable()
        MyBase.Tables.Add(Me.tableProjectData)
        Me.tablePOI = New POIDataTable()
        MyBase.Tables.Add(Me.tablePOI)
        Me.tableGeo = New GeoDataTable()
        MyBase.Tables.Add(Me.tableGeo)
        Me.tableAddress = New AddressDataTable()
        MyBase.Tables.Add(Me.tableAddress)
        Me.tableContact = New ContactDataTable()
        MyBase.Tables.Add(Me.tableContact)
        Me.tableFile = New FileDataTable()
        MyBase.Tables.Add(Me.tableFile)
        Me.tableAlert = New AlertDataTable()
        MyBase.Tables.Add(Me.tableAlert)
        Me.tableProximity = New ProximityDataTable()
        MyBase.Tables.Add(Me.tableProximity)
        Me.tableMinSpeed = New MinSpeedDataTable()
        MyBase.Tables.Add(Me.tableMinSpeed)
        Me.tableCircle = New CircleDataTable()
        MyBase.Tables.Add(Me.tableCircle)
        Me.tableBearingList = New BearingListDataTable()
        MyBase.Tables.Add(Me.tableBearingList)
        Me.tableDateTimeList = New DateTimeListDataTable()
        MyBase.Tables.Add(Me.tableDateTimeList)
        Me.tableSymbolList = New SymbolListDataTable()
        MyBase.Tables.Add(Me.tableSymbolList)
        Me.tableSymbol = New SymbolDataTable()
        MyBase.Tables.Add(Me.tableSymbol)
        Me.tableCategory = New CategoryDataTable()
        MyBase.Tables.Add(Me.tableCategory)
        Me.tableAlertAudioList = New AlertAudioListDataTable()
        MyBase.Tables.Add(Me.tableAlertAudioList)
        Me.tableAlertAudio = New AlertAudioDataTable()
        MyBase.Tables.Add(Me.tableAlertAudio)
        Me.tableMLFile = New MLFileDataTable()
        MyBase.Tables.Add(Me.tableMLFile)
        Me.tableMultiNames = New MultiNamesDataTable()
        MyBase.Tables.Add(Me.tableMultiNames)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFileInfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRoute() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLString() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProjectData() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePOI() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGeo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAddress() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeContact() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlert() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeProximity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMinSpeed() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCircle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeBearingList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDateTimeList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSymbolList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSymbol() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCategory() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlertAudioList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlertAudio() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMLFile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMultiNames() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As DataSet1 = New DataSet1()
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
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class FileInfoDataTable
        Inherits Global.System.Data.TypedTableBase(Of FileInfoRow)
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileInfoRowChanging As FileInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileInfoRowChanged As FileInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileInfoRowDeleting As FileInfoRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event FileInfoRowDeleted As FileInfoRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "FileInfo"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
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
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Default Public ReadOnly Property Item(ByVal index As Integer) As FileInfoRow
            Get
                Return CType(Me.Rows(index),FileInfoRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddFileInfoRow(ByVal row As FileInfoRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddFileInfoRow() As FileInfoRow
            Dim rowFileInfoRow As FileInfoRow = CType(Me.NewRow,FileInfoRow)
            Dim columnValuesArray() As Object = New Object() {}
            rowFileInfoRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowFileInfoRow)
            Return rowFileInfoRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As FileInfoDataTable = CType(MyBase.Clone,FileInfoDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New FileInfoDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewFileInfoRow() As FileInfoRow
            Return CType(Me.NewRow,FileInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New FileInfoRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(FileInfoRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.FileInfoRowChangedEvent) Is Nothing) Then
                RaiseEvent FileInfoRowChanged(Me, New FileInfoRowChangeEvent(CType(e.Row,FileInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.FileInfoRowChangingEvent) Is Nothing) Then
                RaiseEvent FileInfoRowChanging(Me, New FileInfoRowChangeEvent(CType(e.Row,FileInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.FileInfoRowDeletedEvent) Is Nothing) Then
                RaiseEvent FileInfoRowDeleted(Me, New FileInfoRowChangeEvent(CType(e.Row,FileInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.FileInfoRowDeletingEvent) Is Nothing) Then
                RaiseEvent FileInfoRowDeleting(Me, New FileInfoRowChangeEvent(CType(e.Row,FileInfoRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveFileInfoRow(ByVal row As FileInfoRow)
            Me.Rows.Remove(row)
        End Sub
        
    End Class
    
End Class
