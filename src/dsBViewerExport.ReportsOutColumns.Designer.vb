Partial Public Class dsBViewerExport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DE_BTESTSDataTable
        Inherits Global.System.Data.TypedTableBase(Of DE_BTESTSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_SITE_DIAPHRAGMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_SITE_DIAPHRAGM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_SITE_OTHERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_SITE_OTHER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_CALC_PROFILEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_CALC_PROFILE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_CALC_FACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_CALC_FACE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_CALC_DIAPHRAGMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_CALC_DIAPHRAGM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_CALC_OTHERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_CALC_OTHER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_EXTENT_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_EXTENT_R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_EXTENT_R_123Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_EXTENT_R_123
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_EXTENT_LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_EXTENT_L
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_EXTENT_L_123Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_EXTENT_L_123
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_WIDTH_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_WIDTH_R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_WIDTH_R_ABCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_WIDTH_R_ABC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_WIDTH_LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_WIDTH_L
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_WIDTH_L_ABCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_WIDTH_L_ABC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Q3CColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ3C
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFUSE_SITE_PROFILEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFUSE_SITE_PROFILE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFUSE_SITE_FACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFUSE_SITE_FACE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFUSE_CALC_PROFILEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFUSE_CALC_PROFILE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFUSE_CALC_FACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFUSE_CALC_FACE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFUSE_EXTENT_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFUSE_EXTENT_R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFUSE_EXTENT_R_123Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFUSE_EXTENT_R_123
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFUSE_EXTENT_LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFUSE_EXTENT_L
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFUSE_EXTENT_L_123Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFUSE_EXTENT_L_123
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFUSE_WIDTH_RColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFUSE_WIDTH_R
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFUSE_WIDTH_R_ABCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFUSE_WIDTH_R_ABC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFUSE_WIDTH_LColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFUSE_WIDTH_L
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DIFFUSE_WIDTH_L_ABCColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDIFFUSE_WIDTH_L_ABC
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Q4AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ4A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_AAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_AA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_ATColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_AT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_AXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_AX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_BUColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_BU
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_CAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_CA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_CGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_CG
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_CNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_CN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_COColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_CO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_CPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_CP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_CVColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_CV
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_DIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_DI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_EFColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_EF
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_EMColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_EM
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_ESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_ES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_FRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_FR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_HIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_HI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_HOColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_HO
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_IDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_ID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_IHColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_IH
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_KLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_KL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_MEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_ME
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_PAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_PA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_PBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_PB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_PIColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_PI
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_PXColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_PX
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_RAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_RA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_RPColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_RP
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_SYMBOLS_TBColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_SYMBOLS_TB
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEE_DRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEE_DR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property DATE_DR_NOTIFIEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDATE_DR_NOTIFIED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property READ_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREAD_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASESColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_EVENTRATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_EVENTRATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_HIATAL_HERNIAColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_HIATAL_HERNIA
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_BRONCHOVASCULARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_BRONCHOVASCULAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_HYPERINFLATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_HYPERINFLATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_BONY_CHEST_CAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_BONY_CHEST_CAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_FRACTURE_HEALEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_FRACTURE_HEALED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_FRACTURE_NONHEALEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_FRACTURE_NONHEALED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_SCOLIOSISColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_SCOLIOSIS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_VERTEBRAL_COLUMNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_VERTEBRAL_COLUMN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_AZYGOS_LOBEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_AZYGOS_LOBE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_LUNG_DENSITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_LUNG_DENSITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_INFILTRATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_INFILTRATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_NODULAR_LESIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_NODULAR_LESION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_FOREIGN_BODYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_FOREIGN_BODY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_POST_SURGICALColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_POST_SURGICAL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_CYSTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_CYST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_AORTA_ANOMALYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_AORTA_ANOMALY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_DISEASES_VASCULARColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_DISEASES_VASCULAR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property OTHER_COMMENTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnOTHER_COMMENTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ModalityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnModality
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SeriesNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeriesNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LateralityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLaterality
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SeriesDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeriesDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SeriesTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeriesTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ProtocolNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnProtocolName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SeriesDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeriesDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BodyPartExaminedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBodyPartExamined
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PatientPositionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientPosition
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PatientOrientationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientOrientation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InstanceNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstanceNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContentDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ContentTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnContentTime
            End Get
        End Property
        
    End Class
    
End Class
