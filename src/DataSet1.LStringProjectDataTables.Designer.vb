Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LStringDataTable
        Inherits Global.System.Data.TypedTableBase(Of LStringRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            ' Columns are added in this order, which is also the position order used by ItemArray.
            ' Inserting a language in the middle shifts every later position. Name_Id stays at
            ' index 0.
            Me.columnName_Id = New Global.System.Data.DataColumn("Name_Id", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnName_Id)
            Me.columnSQ_Albanian = New Global.System.Data.DataColumn("SQ Albanian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSQ_Albanian)
            Me.columnAR_Arabic = New Global.System.Data.DataColumn("AR Arabic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAR_Arabic)
            Me.columnHY_Armenian = New Global.System.Data.DataColumn("HY Armenian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHY_Armenian)
            Me.columnEU_Basque = New Global.System.Data.DataColumn("EU Basque", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEU_Basque)
            Me.columnBE_Belarusian = New Global.System.Data.DataColumn("BE Belarusian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBE_Belarusian)
            ' Column names are matched exactly, trailing spaces included. "BS Bosnian" without the
            ' space, or "DA Danish" with one space instead of two, will not find the column.
            Me.columnBS_Bosnian_ = New Global.System.Data.DataColumn("BS Bosnian ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBS_Bosnian_)
            Me.columnBG_Bulgarian = New Global.System.Data.DataColumn("BG Bulgarian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBG_Bulgarian)
            ' These names contain a comma, so the member name gets a leading underscore and a
            ' doubled underscore. The two extended properties record the member name and the user
            ' name together so the pairing is kept when the class is regenerated.
            Me._columnCA_Catalan__Valencian_ = New Global.System.Data.DataColumn("CA Catalan, Valencian ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnCA_Catalan__Valencian_.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnCA_Catalan__Valencian_")
            Me._columnCA_Catalan__Valencian_.ExtendedProperties.Add("Generator_UserColumnName", "CA Catalan, Valencian ")
            MyBase.Columns.Add(Me._columnCA_Catalan__Valencian_)
            Me.columnZH_Chinese = New Global.System.Data.DataColumn("ZH Chinese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnZH_Chinese)
            Me.columnHR_Croatian = New Global.System.Data.DataColumn("HR Croatian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHR_Croatian)
            Me.columnCS_Czech = New Global.System.Data.DataColumn("CS Czech", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCS_Czech)
            Me.columnDA_Danish__ = New Global.System.Data.DataColumn("DA Danish  ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDA_Danish__)
            Me._columnNL_Dutch__Flemish = New Global.System.Data.DataColumn("NL Dutch, Flemish", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnNL_Dutch__Flemish.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnNL_Dutch__Flemish")
            Me._columnNL_Dutch__Flemish.ExtendedProperties.Add("Generator_UserColumnName", "NL Dutch, Flemish")
            MyBase.Columns.Add(Me._columnNL_Dutch__Flemish)
            Me.columnEN_English_ = New Global.System.Data.DataColumn("EN English ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEN_English_)
            Me.columnET_Estonian = New Global.System.Data.DataColumn("ET Estonian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnET_Estonian)
            Me.columnFJ_Fijian_ = New Global.System.Data.DataColumn("FJ Fijian ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFJ_Fijian_)
            Me.columnFI_Finnish = New Global.System.Data.DataColumn("FI Finnish", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFI_Finnish)
            Me.columnFR_French_ = New Global.System.Data.DataColumn("FR French ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFR_French_)
            Me._columnGD_Gaelic__Scottish = New Global.System.Data.DataColumn("GD Gaelic, Scottish", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnGD_Gaelic__Scottish.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnGD_Gaelic__Scottish")
            Me._columnGD_Gaelic__Scottish.ExtendedProperties.Add("Generator_UserColumnName", "GD Gaelic, Scottish")
            MyBase.Columns.Add(Me._columnGD_Gaelic__Scottish)
            Me.columnGL_Galician = New Global.System.Data.DataColumn("GL Galician", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGL_Galician)
            Me.columnKA_Georgian = New Global.System.Data.DataColumn("KA Georgian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKA_Georgian)
            Me.columnDE_German = New Global.System.Data.DataColumn("DE German", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDE_German)
            Me.columnEL_Greek_ = New Global.System.Data.DataColumn("EL Greek ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEL_Greek_)
            Me.columnHT_Haitian = New Global.System.Data.DataColumn("HT Haitian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHT_Haitian)
            Me.columnHE_Hebrew_ = New Global.System.Data.DataColumn("HE Hebrew ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHE_Hebrew_)
            Me.columnHI_Hindi = New Global.System.Data.DataColumn("HI Hindi", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHI_Hindi)
            Me.columnHU_Hungarian = New Global.System.Data.DataColumn("HU Hungarian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHU_Hungarian)
            Me.columnIS_Icelandic = New Global.System.Data.DataColumn("IS Icelandic", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIS_Icelandic)
            Me.columnID_Indonesian = New Global.System.Data.DataColumn("ID Indonesian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnID_Indonesian)
            Me.columnGA_Irish = New Global.System.Data.DataColumn("GA Irish", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnGA_Irish)
            Me.columnIT_Italian_ = New Global.System.Data.DataColumn("IT Italian ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnIT_Italian_)
            Me.columnJA_Japanese = New Global.System.Data.DataColumn("JA Japanese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnJA_Japanese)
            Me.columnKK_Kazakh_ = New Global.System.Data.DataColumn("KK Kazakh ", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKK_Kazakh_)
            Me.columnKO_Korean = New Global.System.Data.DataColumn("KO Korean", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKO_Korean)
            Me.columnKU_Kurdish = New Global.System.Data.DataColumn("KU Kurdish", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnKU_Kurdish)
            Me.columnLA_Latin = New Global.System.Data.DataColumn("LA Latin", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLA_Latin)
            Me.columnLV_Latvian = New Global.System.Data.DataColumn("LV Latvian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLV_Latvian)
            Me.columnLT_Lithuanian = New Global.System.Data.DataColumn("LT Lithuanian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLT_Lithuanian)
            Me._columnLB_Luxembourgish__Letzeburgesch = New Global.System.Data.DataColumn("LB Luxembourgish, Letzeburgesch", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me._columnLB_Luxembourgish__Letzeburgesch.ExtendedProperties.Add("Generator_ColumnVarNameInTable", "_columnLB_Luxembourgish__Letzeburgesch")
            Me._columnLB_Luxembourgish__Letzeburgesch.ExtendedProperties.Add("Generator_UserColumnName", "LB Luxembourgish, Letzeburgesch")
            MyBase.Columns.Add(Me._columnLB_Luxembourgish__Letzeburgesch)
            Me.columnMK_Macedonian = New Global.System.Data.DataColumn("MK Macedonian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMK_Macedonian)
            Me.columnMO_Moldavian = New Global.System.Data.DataColumn("MO Moldavian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMO_Moldavian)
            Me.columnMN_Mongolian = New Global.System.Data.DataColumn("MN Mongolian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMN_Mongolian)
            Me.columnNO_Norwegian = New Global.System.Data.DataColumn("NO Norwegian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNO_Norwegian)
            Me.columnFA_Persian = New Global.System.Data.DataColumn("FA Persian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFA_Persian)
            Me.columnPL_Polish = New Global.System.Data.DataColumn("PL Polish", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPL_Polish)
            Me.columnPT_Portuguese = New Global.System.Data.DataColumn("PT Portuguese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPT_Portuguese)
            Me.columnRO_Romanian = New Global.System.Data.DataColumn("RO Romanian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRO_Romanian)
            Me.columnRU_Russian = New Global.System.Data.DataColumn("RU Russian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRU_Russian)
            Me.columnSM_Samoan = New Global.System.Data.DataColumn("SM Samoan", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSM_Samoan)
            Me.columnSR_Serbian = New Global.System.Data.DataColumn("SR Serbian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSR_Serbian)
            Me.columnSK_Slovak = New Global.System.Data.DataColumn("SK Slovak", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSK_Slovak)
            Me.columnSL_Slovenian = New Global.System.Data.DataColumn("SL Slovenian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSL_Slovenian)
            Me.columnES_Spanish = New Global.System.Data.DataColumn("ES Spanish", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnES_Spanish)
            Me.columnSV_Swedish = New Global.System.Data.DataColumn("SV Swedish", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSV_Swedish)
            Me.columnTY_Tahitian = New Global.System.Data.DataColumn("TY Tahitian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTY_Tahitian)
            Me.columnTH_Thai = New Global.System.Data.DataColumn("TH Thai", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTH_Thai)
            Me.columnTR_Turkish = New Global.System.Data.DataColumn("TR Turkish", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTR_Turkish)
            Me.columnUK_Ukrainian = New Global.System.Data.DataColumn("UK Ukrainian", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUK_Ukrainian)
            Me.columnVI_Vietnamese = New Global.System.Data.DataColumn("VI Vietnamese", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnVI_Vietnamese)
            Me.columnCY_Welsh = New Global.System.Data.DataColumn("CY Welsh", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCY_Welsh)
            ' Name_Id is the primary key (the True argument) and must be unique and non-null.
            ' Adding a row that repeats an existing Name_Id throws ConstraintException.
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnName_Id}, true))
            ' New rows take Name_Id from a counter that starts at 1 and uses the default step of
            ' 1, so the first three rows created get 1, 2 and 3. The value is taken when the row
            ' is created, so a row that is created but never added leaves a gap.
            Me.columnName_Id.AutoIncrement = true
            Me.columnName_Id.AutoIncrementSeed = 1
            Me.columnName_Id.AllowDBNull = false
            Me.columnName_Id.Unique = true
        End Sub
        
        ''' <summary>
        ''' Returns a detached row with Name_Id already assigned. It is not part of the table until
        ''' it is passed to Rows.Add.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewLStringRow() As LStringRow
            Return CType(Me.NewRow,LStringRow)
        End Function
        
        ''' <summary>
        ''' Every row the table creates goes through here, which is what lets the CType casts to
        ''' LStringRow elsewhere succeed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New LStringRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(LStringRow)
        End Function
        
        ''' <summary>
        ''' In each of these overrides the base handler runs first and the typed event follows. The
        ''' typed event receives the same row and the same action.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent LStringRowChanged(Me, New LStringRowChangeEvent(CType(e.Row,LStringRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent LStringRowChanging(Me, New LStringRowChangeEvent(CType(e.Row,LStringRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent LStringRowDeleted(Me, New LStringRowChangeEvent(CType(e.Row,LStringRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent LStringRowDeleting(Me, New LStringRowChangeEvent(CType(e.Row,LStringRow), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveLStringRow(ByVal row As LStringRow)
            Me.Rows.Remove(row)
        End Sub
        
        ''' <summary>
        ''' Schema hook for XmlSerializer. It describes the table as a lax any-element from the XSD
        ''' namespace, which may occur zero or more times, followed by exactly one diffgram element.
        ''' The namespace and tableTypeName attributes are fixed.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As DataSet1 = New DataSet1()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "LStringDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            ' The dataset schema is added to xs at most once. If a stored schema for the same
            ' target namespace serializes to the same bytes, the type is returned without adding
            ' it again, so repeated calls for several tables do not register duplicates.
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        ' s2 is reused for every candidate schema. Truncating it first keeps bytes
                        ' from the previous candidate out of the comparison.
                        s2.SetLength(0)
                        schema.Write(s2)
                        ' Candidates whose length differs are skipped without a byte comparison.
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
                    ' Both streams are closed on every path, including the early Return inside the
                    ' loop.
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            ' Reached when no stored schema matched, including when xs held nothing for this
            ' namespace.
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class ProjectDataDataTable
        Inherits Global.System.Data.TypedTableBase(Of ProjectDataRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            ' TableName "ProjectData" is the element name the rows are read from and written to in
            ' the dataset XML. Renaming it means existing XML files no longer load into this
            ' table.
            Me.TableName = "ProjectData"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            ' CaseSensitive, Locale and Namespace are copied only when they differ from the owning
            ' dataset's values. A table whose values matched keeps inheriting them from whichever
            ' dataset holds this one. Locale is compared by its culture name.
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            ' Only the prefix and capacity are copied here; the constructor itself copies no
            ' columns or rows.
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            ' Runs after the base constructor has restored the table from serialized data, so the
            ' column fields can be bound to the restored columns.
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Name_RuColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName_Ru
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Name_EnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName_En
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Folder_IconColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolder_Icon
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Folder_ImageColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFolder_Image
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                ' Rows.Count includes rows marked Deleted until AcceptChanges, so this can exceed
                ' the number of live records.
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As ProjectDataRow
            Get
                ' An index outside 0 to Count minus 1 throws IndexOutOfRangeException. A row
                ' marked Deleted is returned as it is, and reading its fields throws.
                Return CType(Me.Rows(index),ProjectDataRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectDataRowChanging As ProjectDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectDataRowChanged As ProjectDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectDataRowDeleting As ProjectDataRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event ProjectDataRowDeleted As ProjectDataRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddProjectDataRow(ByVal row As ProjectDataRow)
            ' The row must come from this table's NewRow and must not already belong to a table;
            ' otherwise Rows.Add throws ArgumentException.
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddProjectDataRow(ByVal Name_Ru As String, ByVal Name_En As String, ByVal Folder_Icon As String, ByVal Folder_Image As String) As ProjectDataRow
            Dim rowProjectDataRow As ProjectDataRow = CType(Me.NewRow,ProjectDataRow)
            ' ItemArray assigns by position, so this array must follow the column order Name_Ru,
            ' Name_En, Folder_Icon, Folder_Image. For example, swapping the two name arguments
            ' stores the English name in Name_Ru.
            Dim columnValuesArray() As Object = New Object() {Name_Ru, Name_En, Folder_Icon, Folder_Image}
            rowProjectDataRow.ItemArray = columnValuesArray
            ' Constraints and RowChanging handlers are checked at Rows.Add. If it throws, the row
            ' stays detached and nothing is returned.
            Me.Rows.Add(rowProjectDataRow)
            Return rowProjectDataRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ProjectDataDataTable = CType(MyBase.Clone,ProjectDataDataTable)
            ' MyBase.Clone builds a new table with the same schema. InitVars is called on it so
            ' the clone's column fields refer to its own columns rather than to this table's.
            cln.InitVars
            Return cln
        End Function
        
    End Class
    
End Class
