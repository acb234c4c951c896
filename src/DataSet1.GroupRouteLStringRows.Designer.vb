Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class GroupRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableGroup = CType(Me.Table,GroupDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID() As Integer
            Get
                Return CType(Me(Me.tableGroup.IDColumn),Integer)
            End Get
            Set
                Me(Me.tableGroup.IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name_Id() As Integer
            Get
                Return CType(Me(Me.tableGroup.Name_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableGroup.Name_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SymbolList_Id() As Integer
            Get
                Return CType(Me(Me.tableGroup.SymbolList_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableGroup.SymbolList_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CategoryList_Id() As Integer
            Get
                Return CType(Me(Me.tableGroup.CategoryList_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableGroup.CategoryList_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AlertAudioList_ID() As Integer
            Get
                Return CType(Me(Me.tableGroup.AlertAudioList_IDColumn),Integer)
            End Get
            Set
                Me(Me.tableGroup.AlertAudioList_IDColumn) = value
            End Set
        End Property
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class RouteRow
        Inherits Global.System.Data.DataRow
        
        Private tableRoute As RouteDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableRoute = CType(Me.Table,RouteDataTable)
        End Sub
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class LStringRow
        Inherits Global.System.Data.DataRow
        
        Private tableLString As LStringDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableLString = CType(Me.Table,LStringDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Name_Id() As Integer
            Get
                Return CType(Me(Me.tableLString.Name_IdColumn),Integer)
            End Get
            Set
                Me(Me.tableLString.Name_IdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SQ_Albanian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.SQ_AlbanianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SQ Albanian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.SQ_AlbanianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property AR_Arabic() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.AR_ArabicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'AR Arabic' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.AR_ArabicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HY_Armenian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.HY_ArmenianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'HY Armenian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.HY_ArmenianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EU_Basque() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.EU_BasqueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'EU Basque' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.EU_BasqueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BE_Belarusian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.BE_BelarusianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'BE Belarusian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.BE_BelarusianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BS_Bosnian_() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.BS_Bosnian_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'BS Bosnian ' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.BS_Bosnian_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BG_Bulgarian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.BG_BulgarianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'BG Bulgarian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.BG_BulgarianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _CA_Catalan__Valencian_() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString._CA_Catalan__Valencian_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'CA Catalan, Valencian ' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString._CA_Catalan__Valencian_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ZH_Chinese() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.ZH_ChineseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ZH Chinese' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.ZH_ChineseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HR_Croatian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.HR_CroatianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'HR Croatian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.HR_CroatianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CS_Czech() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.CS_CzechColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'CS Czech' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.CS_CzechColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DA_Danish__() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.DA_Danish__Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'DA Danish  ' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.DA_Danish__Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _NL_Dutch__Flemish() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString._NL_Dutch__FlemishColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'NL Dutch, Flemish' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString._NL_Dutch__FlemishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EN_English_() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.EN_English_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'EN English ' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.EN_English_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ET_Estonian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.ET_EstonianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ET Estonian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.ET_EstonianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FJ_Fijian_() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.FJ_Fijian_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'FJ Fijian ' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.FJ_Fijian_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FI_Finnish() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.FI_FinnishColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'FI Finnish' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.FI_FinnishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FR_French_() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.FR_French_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'FR French ' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.FR_French_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _GD_Gaelic__Scottish() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString._GD_Gaelic__ScottishColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'GD Gaelic, Scottish' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString._GD_Gaelic__ScottishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GL_Galician() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.GL_GalicianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'GL Galician' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.GL_GalicianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KA_Georgian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.KA_GeorgianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'KA Georgian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.KA_GeorgianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property DE_German() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.DE_GermanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'DE German' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.DE_GermanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property EL_Greek_() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.EL_Greek_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'EL Greek ' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.EL_Greek_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HT_Haitian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.HT_HaitianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'HT Haitian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.HT_HaitianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HE_Hebrew_() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.HE_Hebrew_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'HE Hebrew ' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.HE_Hebrew_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HI_Hindi() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.HI_HindiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'HI Hindi' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.HI_HindiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property HU_Hungarian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.HU_HungarianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'HU Hungarian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.HU_HungarianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IS_Icelandic() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.IS_IcelandicColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'IS Icelandic' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.IS_IcelandicColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ID_Indonesian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.ID_IndonesianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ID Indonesian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.ID_IndonesianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property GA_Irish() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.GA_IrishColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'GA Irish' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.GA_IrishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property IT_Italian_() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.IT_Italian_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'IT Italian ' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.IT_Italian_Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property JA_Japanese() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.JA_JapaneseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'JA Japanese' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.JA_JapaneseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KK_Kazakh_() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.KK_Kazakh_Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'KK Kazakh ' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.KK_Kazakh_Column) = value
            End Set
        End Property
        
    End Class
    
End Class
