Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LStringRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KO_Korean() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.KO_KoreanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'KO Korean' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.KO_KoreanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property KU_Kurdish() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.KU_KurdishColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'KU Kurdish' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.KU_KurdishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LA_Latin() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.LA_LatinColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'LA Latin' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.LA_LatinColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LV_Latvian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.LV_LatvianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'LV Latvian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.LV_LatvianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property LT_Lithuanian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.LT_LithuanianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'LT Lithuanian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.LT_LithuanianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property _LB_Luxembourgish__Letzeburgesch() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString._LB_Luxembourgish__LetzeburgeschColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'LB Luxembourgish, Letzeburgesch' в таблице 'LString' равн"& _ 
                            "о DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString._LB_Luxembourgish__LetzeburgeschColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MK_Macedonian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.MK_MacedonianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MK Macedonian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.MK_MacedonianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MO_Moldavian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.MO_MoldavianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MO Moldavian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.MO_MoldavianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property MN_Mongolian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.MN_MongolianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'MN Mongolian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.MN_MongolianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property NO_Norwegian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.NO_NorwegianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'NO Norwegian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.NO_NorwegianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property FA_Persian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.FA_PersianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'FA Persian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.FA_PersianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PL_Polish() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.PL_PolishColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'PL Polish' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.PL_PolishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property PT_Portuguese() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.PT_PortugueseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'PT Portuguese' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.PT_PortugueseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RO_Romanian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.RO_RomanianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RO Romanian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.RO_RomanianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property RU_Russian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.RU_RussianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'RU Russian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.RU_RussianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SM_Samoan() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.SM_SamoanColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SM Samoan' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.SM_SamoanColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SR_Serbian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.SR_SerbianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SR Serbian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.SR_SerbianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SK_Slovak() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.SK_SlovakColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SK Slovak' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.SK_SlovakColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SL_Slovenian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.SL_SlovenianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SL Slovenian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.SL_SlovenianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ES_Spanish() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.ES_SpanishColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'ES Spanish' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.ES_SpanishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property SV_Swedish() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.SV_SwedishColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'SV Swedish' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.SV_SwedishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TY_Tahitian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.TY_TahitianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TY Tahitian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.TY_TahitianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TH_Thai() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.TH_ThaiColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TH Thai' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.TH_ThaiColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TR_Turkish() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.TR_TurkishColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'TR Turkish' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.TR_TurkishColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UK_Ukrainian() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.UK_UkrainianColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'UK Ukrainian' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.UK_UkrainianColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property VI_Vietnamese() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.VI_VietnameseColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'VI Vietnamese' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.VI_VietnameseColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property CY_Welsh() As String
            Get
                Try 
                    Return CType(Me(Me.tableLString.CY_WelshColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("Значение для столбца 'CY Welsh' в таблице 'LString' равно DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableLString.CY_WelshColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsSQ_AlbanianNull() As Boolean
            Return Me.IsNull(Me.tableLString.SQ_AlbanianColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetSQ_AlbanianNull()
            Me(Me.tableLString.SQ_AlbanianColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsAR_ArabicNull() As Boolean
            Return Me.IsNull(Me.tableLString.AR_ArabicColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetAR_ArabicNull()
            Me(Me.tableLString.AR_ArabicColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHY_ArmenianNull() As Boolean
            Return Me.IsNull(Me.tableLString.HY_ArmenianColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHY_ArmenianNull()
            Me(Me.tableLString.HY_ArmenianColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEU_BasqueNull() As Boolean
            Return Me.IsNull(Me.tableLString.EU_BasqueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetEU_BasqueNull()
            Me(Me.tableLString.EU_BasqueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBE_BelarusianNull() As Boolean
            Return Me.IsNull(Me.tableLString.BE_BelarusianColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBE_BelarusianNull()
            Me(Me.tableLString.BE_BelarusianColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBS_Bosnian_Null() As Boolean
            Return Me.IsNull(Me.tableLString.BS_Bosnian_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBS_Bosnian_Null()
            Me(Me.tableLString.BS_Bosnian_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsBG_BulgarianNull() As Boolean
            Return Me.IsNull(Me.tableLString.BG_BulgarianColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetBG_BulgarianNull()
            Me(Me.tableLString.BG_BulgarianColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_CA_Catalan__Valencian_Null() As Boolean
            Return Me.IsNull(Me.tableLString._CA_Catalan__Valencian_Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_CA_Catalan__Valencian_Null()
            Me(Me.tableLString._CA_Catalan__Valencian_Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsZH_ChineseNull() As Boolean
            Return Me.IsNull(Me.tableLString.ZH_ChineseColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetZH_ChineseNull()
            Me(Me.tableLString.ZH_ChineseColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsHR_CroatianNull() As Boolean
            Return Me.IsNull(Me.tableLString.HR_CroatianColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetHR_CroatianNull()
            Me(Me.tableLString.HR_CroatianColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsCS_CzechNull() As Boolean
            Return Me.IsNull(Me.tableLString.CS_CzechColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetCS_CzechNull()
            Me(Me.tableLString.CS_CzechColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsDA_Danish__Null() As Boolean
            Return Me.IsNull(Me.tableLString.DA_Danish__Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub SetDA_Danish__Null()
            Me(Me.tableLString.DA_Danish__Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function Is_NL_Dutch__FlemishNull() As Boolean
            Return Me.IsNull(Me.tableLString._NL_Dutch__FlemishColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub Set_NL_Dutch__FlemishNull()
            Me(Me.tableLString._NL_Dutch__FlemishColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function IsEN_English_Null() As Boolean
            Return Me.IsNull(Me.tableLString.EN_English_Column)
        End Function
        
    End Class
    
End Class
