Option Strict Off
Option Explicit On

Partial Public Class DataSet1
    Inherits Global.System.Data.DataSet
    
    Partial Public Class LStringDataTable
        Inherits Global.System.Data.TypedTableBase(Of LStringRow)
        
        Private columnName_Id As Global.System.Data.DataColumn
        
        Private columnSQ_Albanian As Global.System.Data.DataColumn
        
        Private columnAR_Arabic As Global.System.Data.DataColumn
        
        Private columnHY_Armenian As Global.System.Data.DataColumn
        
        Private columnEU_Basque As Global.System.Data.DataColumn
        
        Private columnBE_Belarusian As Global.System.Data.DataColumn
        
        Private columnBS_Bosnian_ As Global.System.Data.DataColumn
        
        Private columnBG_Bulgarian As Global.System.Data.DataColumn
        
        Private _columnCA_Catalan__Valencian_ As Global.System.Data.DataColumn
        
        Private columnZH_Chinese As Global.System.Data.DataColumn
        
        Private columnHR_Croatian As Global.System.Data.DataColumn
        
        Private columnCS_Czech As Global.System.Data.DataColumn
        
        Private columnDA_Danish__ As Global.System.Data.DataColumn
        
        Private _columnNL_Dutch__Flemish As Global.System.Data.DataColumn
        
        Private columnEN_English_ As Global.System.Data.DataColumn
        
        Private columnET_Estonian As Global.System.Data.DataColumn
        
        Private columnFJ_Fijian_ As Global.System.Data.DataColumn
        
        Private columnFI_Finnish As Global.System.Data.DataColumn
        
        Private columnFR_French_ As Global.System.Data.DataColumn
        
        Private _columnGD_Gaelic__Scottish As Global.System.Data.DataColumn
        
        Private columnGL_Galician As Global.System.Data.DataColumn
        
        Private columnKA_Georgian As Global.System.Data.DataColumn
        
        Private columnDE_German As Global.System.Data.DataColumn
        
        Private columnEL_Greek_ As Global.System.Data.DataColumn
        
        Private columnHT_Haitian As Global.System.Data.DataColumn
        
        Private columnHE_Hebrew_ As Global.System.Data.DataColumn
        
        Private columnHI_Hindi As Global.System.Data.DataColumn
        
        Private columnHU_Hungarian As Global.System.Data.DataColumn
        
        Private columnIS_Icelandic As Global.System.Data.DataColumn
        
        Private columnID_Indonesian As Global.System.Data.DataColumn
        
        Private columnGA_Irish As Global.System.Data.DataColumn
        
        Private columnIT_Italian_ As Global.System.Data.DataColumn
        
        Private columnJA_Japanese As Global.System.Data.DataColumn
        
        Private columnKK_Kazakh_ As Global.System.Data.DataColumn
        
        Private columnKO_Korean As Global.System.Data.DataColumn
        
        Private columnKU_Kurdish As Global.System.Data.DataColumn
        
        Private columnLA_Latin As Global.System.Data.DataColumn
        
        Private columnLV_Latvian As Global.System.Data.DataColumn
        
        Private columnLT_Lithuanian As Global.System.Data.DataColumn
        
        Private _columnLB_Luxembourgish__Letzeburgesch As Global.System.Data.DataColumn
        
        Private columnMK_Macedonian As Global.System.Data.DataColumn
        
        Private columnMO_Moldavian As Global.System.Data.DataColumn
        
        Private columnMN_Mongolian As Global.System.Data.DataColumn
        
        Private columnNO_Norwegian As Global.System.Data.DataColumn
        
        Private columnFA_Persian As Global.System.Data.DataColumn
        
        Private columnPL_Polish As Global.System.Data.DataColumn
        
        Private columnPT_Portuguese As Global.System.Data.DataColumn
        
        Private columnRO_Romanian As Global.System.Data.DataColumn
        
        Private columnRU_Russian As Global.System.Data.DataColumn
        
        Private columnSM_Samoan As Global.System.Data.DataColumn
        
        Private columnSR_Serbian As Global.System.Data.DataColumn
        
        Private columnSK_Slovak As Global.System.Data.DataColumn
        
        Private columnSL_Slovenian As Global.System.Data.DataColumn
        
        Private columnES_Spanish As Global.System.Data.DataColumn
        
        Private columnSV_Swedish As Global.System.Data.DataColumn
        
        Private columnTY_Tahitian As Global.System.Data.DataColumn
        
        Private columnTH_Thai As Global.System.Data.DataColumn
        
        Private columnTR_Turkish As Global.System.Data.DataColumn
        
        Private columnUK_Ukrainian As Global.System.Data.DataColumn
        
        Private columnVI_Vietnamese As Global.System.Data.DataColumn
        
        Private columnCY_Welsh As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "LString"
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
        Public ReadOnly Property Name_IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnName_Id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SQ_AlbanianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSQ_Albanian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property AR_ArabicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAR_Arabic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HY_ArmenianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHY_Armenian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EU_BasqueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEU_Basque
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BE_BelarusianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBE_Belarusian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BS_Bosnian_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnBS_Bosnian_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property BG_BulgarianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBG_Bulgarian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _CA_Catalan__Valencian_Column() As Global.System.Data.DataColumn
            Get
                Return Me._columnCA_Catalan__Valencian_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ZH_ChineseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnZH_Chinese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HR_CroatianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHR_Croatian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CS_CzechColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCS_Czech
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DA_Danish__Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDA_Danish__
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _NL_Dutch__FlemishColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnNL_Dutch__Flemish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EN_English_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEN_English_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ET_EstonianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnET_Estonian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FJ_Fijian_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFJ_Fijian_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FI_FinnishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFI_Finnish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FR_French_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnFR_French_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _GD_Gaelic__ScottishColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnGD_Gaelic__Scottish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GL_GalicianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGL_Galician
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KA_GeorgianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKA_Georgian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property DE_GermanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDE_German
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property EL_Greek_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnEL_Greek_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HT_HaitianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHT_Haitian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HE_Hebrew_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnHE_Hebrew_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HI_HindiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHI_Hindi
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property HU_HungarianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHU_Hungarian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IS_IcelandicColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnIS_Icelandic
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ID_IndonesianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnID_Indonesian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property GA_IrishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnGA_Irish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property IT_Italian_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnIT_Italian_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property JA_JapaneseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnJA_Japanese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KK_Kazakh_Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnKK_Kazakh_
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KO_KoreanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKO_Korean
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property KU_KurdishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnKU_Kurdish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LA_LatinColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLA_Latin
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LV_LatvianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLV_Latvian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property LT_LithuanianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLT_Lithuanian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property _LB_Luxembourgish__LetzeburgeschColumn() As Global.System.Data.DataColumn
            Get
                Return Me._columnLB_Luxembourgish__Letzeburgesch
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MK_MacedonianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMK_Macedonian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MO_MoldavianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMO_Moldavian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property MN_MongolianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMN_Mongolian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property NO_NorwegianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNO_Norwegian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property FA_PersianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFA_Persian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PL_PolishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPL_Polish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property PT_PortugueseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPT_Portuguese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RO_RomanianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRO_Romanian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property RU_RussianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRU_Russian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SM_SamoanColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSM_Samoan
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SR_SerbianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSR_Serbian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SK_SlovakColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSK_Slovak
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SL_SlovenianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSL_Slovenian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property ES_SpanishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnES_Spanish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property SV_SwedishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSV_Swedish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TY_TahitianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTY_Tahitian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TH_ThaiColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTH_Thai
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property TR_TurkishColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTR_Turkish
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property UK_UkrainianColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUK_Ukrainian
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property VI_VietnameseColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnVI_Vietnamese
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property CY_WelshColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnCY_Welsh
            End Get
        End Property
        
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
        Default Public ReadOnly Property Item(ByVal index As Integer) As LStringRow
            Get
                Return CType(Me.Rows(index),LStringRow)
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LStringRowChanging As LStringRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LStringRowChanged As LStringRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LStringRowDeleting As LStringRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Event LStringRowDeleted As LStringRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddLStringRow(ByVal row As LStringRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddLStringRow( _
                    ByVal SQ_Albanian As String,  _
                    ByVal AR_Arabic As String,  _
                    ByVal HY_Armenian As String,  _
                    ByVal EU_Basque As String,  _
                    ByVal BE_Belarusian As String,  _
                    ByVal BS_Bosnian_ As String,  _
                    ByVal BG_Bulgarian As String,  _
                    ByVal _CA_Catalan__Valencian_ As String,  _
                    ByVal ZH_Chinese As String,  _
                    ByVal HR_Croatian As String,  _
                    ByVal CS_Czech As String,  _
                    ByVal DA_Danish__ As String,  _
                    ByVal _NL_Dutch__Flemish As String,  _
                    ByVal EN_English_ As String,  _
                    ByVal ET_Estonian As String,  _
                    ByVal FJ_Fijian_ As String,  _
                    ByVal FI_Finnish As String,  _
                    ByVal FR_French_ As String,  _
                    ByVal _GD_Gaelic__Scottish As String,  _
                    ByVal GL_Galician As String,  _
                    ByVal KA_Georgian As String,  _
                    ByVal DE_German As String,  _
                    ByVal EL_Greek_ As String,  _
                    ByVal HT_Haitian As String,  _
                    ByVal HE_Hebrew_ As String,  _
                    ByVal HI_Hindi As String,  _
                    ByVal HU_Hungarian As String,  _
                    ByVal IS_Icelandic As String,  _
                    ByVal ID_Indonesian As String,  _
                    ByVal GA_Irish As String,  _
                    ByVal IT_Italian_ As String,  _
                    ByVal JA_Japanese As String,  _
                    ByVal KK_Kazakh_ As String,  _
                    ByVal KO_Korean As String,  _
                    ByVal KU_Kurdish As String,  _
                    ByVal LA_Latin As String,  _
                    ByVal LV_Latvian As String,  _
                    ByVal LT_Lithuanian As String,  _
                    ByVal _LB_Luxembourgish__Letzeburgesch As String,  _
                    ByVal MK_Macedonian As String,  _
                    ByVal MO_Moldavian As String,  _
                    ByVal MN_Mongolian As String,  _
                    ByVal NO_Norwegian As String,  _
                    ByVal FA_Persian As String,  _
                    ByVal PL_Polish As String,  _
                    ByVal PT_Portuguese As String,  _
                    ByVal RO_Romanian As String,  _
                    ByVal RU_Russian As String,  _
                    ByVal SM_Samoan As String,  _
                    ByVal SR_Serbian As String,  _
                    ByVal SK_Slovak As String,  _
                    ByVal SL_Slovenian As String,  _
                    ByVal ES_Spanish As String,  _
                    ByVal SV_Swedish As String,  _
                    ByVal TY_Tahitian As String,  _
                    ByVal TH_Thai As String,  _
                    ByVal TR_Turkish As String,  _
                    ByVal UK_Ukrainian As String,  _
                    ByVal VI_Vietnamese As String,  _
                    ByVal CY_Welsh As String) As LStringRow
            Dim rowLStringRow As LStringRow = CType(Me.NewRow,LStringRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, SQ_Albanian, AR_Arabic, HY_Armenian, EU_Basque, BE_Belarusian, BS_Bosnian_, BG_Bulgarian, _CA_Catalan__Valencian_, ZH_Chinese, HR_Croatian, CS_Czech, DA_Danish__, _NL_Dutch__Flemish, EN_English_, ET_Estonian, FJ_Fijian_, FI_Finnish, FR_French_, _GD_Gaelic__Scottish, GL_Galician, KA_Georgian, DE_German, EL_Greek_, HT_Haitian, HE_Hebrew_, HI_Hindi, HU_Hungarian, IS_Icelandic, ID_Indonesian, GA_Irish, IT_Italian_, JA_Japanese, KK_Kazakh_, KO_Korean, KU_Kurdish, LA_Latin, LV_Latvian, LT_Lithuanian, _LB_Luxembourgish__Letzeburgesch, MK_Macedonian, MO_Moldavian, MN_Mongolian, NO_Norwegian, FA_Persian, PL_Polish, PT_Portuguese, RO_Romanian, RU_Russian, SM_Samoan, SR_Serbian, SK_Slovak, SL_Slovenian, ES_Spanish, SV_Swedish, TY_Tahitian, TH_Thai, TR_Turkish, UK_Ukrainian, VI_Vietnamese, CY_Welsh}
            rowLStringRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowLStringRow)
            Return rowLStringRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByName_Id(ByVal Name_Id As Integer) As LStringRow
            Return CType(Me.Rows.Find(New Object() {Name_Id}),LStringRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As LStringDataTable = CType(MyBase.Clone,LStringDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New LStringDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnName_Id = MyBase.Columns("Name_Id")
            Me.columnSQ_Albanian = MyBase.Columns("SQ Albanian")
            Me.columnAR_Arabic = MyBase.Columns("AR Arabic")
            Me.columnHY_Armenian = MyBase.Columns("HY Armenian")
            Me.columnEU_Basque = MyBase.Columns("EU Basque")
            Me.columnBE_Belarusian = MyBase.Columns("BE Belarusian")
            Me.columnBS_Bosnian_ = MyBase.Columns("BS Bosnian ")
            Me.columnBG_Bulgarian = MyBase.Columns("BG Bulgarian")
            Me._columnCA_Catalan__Valencian_ = MyBase.Columns("CA Catalan, Valencian ")
            Me.columnZH_Chinese = MyBase.Columns("ZH Chinese")
            Me.columnHR_Croatian = MyBase.Columns("HR Croatian")
            Me.columnCS_Czech = MyBase.Columns("CS Czech")
            Me.columnDA_Danish__ = MyBase.Columns("DA Danish  ")
            Me._columnNL_Dutch__Flemish = MyBase.Columns("NL Dutch, Flemish")
            Me.columnEN_English_ = MyBase.Columns("EN English ")
            Me.columnET_Estonian = MyBase.Columns("ET Estonian")
            Me.columnFJ_Fijian_ = MyBase.Columns("FJ Fijian ")
            Me.columnFI_Finnish = MyBase.Columns("FI Finnish")
            Me.columnFR_French_ = MyBase.Columns("FR French ")
            Me._columnGD_Gaelic__Scottish = MyBase.Columns("GD Gaelic, Scottish")
            Me.columnGL_Galician = MyBase.Columns("GL Galician")
            Me.columnKA_Georgian = MyBase.Columns("KA Georgian")
            Me.columnDE_German = MyBase.Columns("DE German")
            Me.columnEL_Greek_ = MyBase.Columns("EL Greek ")
            Me.columnHT_Haitian = MyBase.Columns("HT Haitian")
            Me.columnHE_Hebrew_ = MyBase.Columns("HE Hebrew ")
            Me.columnHI_Hindi = MyBase.Columns("HI Hindi")
            Me.columnHU_Hungarian = MyBase.Columns("HU Hungarian")
            Me.columnIS_Icelandic = MyBase.Columns("IS Icelandic")
            Me.columnID_Indonesian = MyBase.Columns("ID Indonesian")
            Me.columnGA_Irish = MyBase.Columns("GA Irish")
            Me.columnIT_Italian_ = MyBase.Columns("IT Italian ")
            Me.columnJA_Japanese = MyBase.Columns("JA Japanese")
            Me.columnKK_Kazakh_ = MyBase.Columns("KK Kazakh ")
            Me.columnKO_Korean = MyBase.Columns("KO Korean")
            Me.columnKU_Kurdish = MyBase.Columns("KU Kurdish")
            Me.columnLA_Latin = MyBase.Columns("LA Latin")
            Me.columnLV_Latvian = MyBase.Columns("LV Latvian")
            Me.columnLT_Lithuanian = MyBase.Columns("LT Lithuanian")
            Me._columnLB_Luxembourgish__Letzeburgesch = MyBase.Columns("LB Luxembourgish, Letzeburgesch")
            Me.columnMK_Macedonian = MyBase.Columns("MK Macedonian")
            Me.columnMO_Moldavian = MyBase.Columns("MO Moldavian")
            Me.columnMN_Mongolian = MyBase.Columns("MN Mongolian")
            Me.columnNO_Norwegian = MyBase.Columns("NO Norwegian")
            Me.columnFA_Persian = MyBase.Columns("FA Persian")
            Me.columnPL_Polish = MyBase.Columns("PL Polish")
            Me.columnPT_Portuguese = MyBase.Columns("PT Portuguese")
            Me.columnRO_Romanian = MyBase.Columns("RO Romanian")
            Me.columnRU_Russian = MyBase.Columns("RU Russian")
            Me.columnSM_Samoan = MyBase.Columns("SM Samoan")
            Me.columnSR_Serbian = MyBase.Columns("SR Serbian")
            Me.columnSK_Slovak = MyBase.Columns("SK Slovak")
            Me.columnSL_Slovenian = MyBase.Columns("SL Slovenian")
            Me.columnES_Spanish = MyBase.Columns("ES Spanish")
            Me.columnSV_Swedish = MyBase.Columns("SV Swedish")
            Me.columnTY_Tahitian = MyBase.Columns("TY Tahitian")
            Me.columnTH_Thai = MyBase.Columns("TH Thai")
            Me.columnTR_Turkish = MyBase.Columns("TR Turkish")
            Me.columnUK_Ukrainian = MyBase.Columns("UK Ukrainian")
            Me.columnVI_Vietnamese = MyBase.Columns("VI Vietnamese")
            Me.columnCY_Welsh = MyBase.Columns("CY Welsh")
        End Sub
        
    End Class
    
End Class
