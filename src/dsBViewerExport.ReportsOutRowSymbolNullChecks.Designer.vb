Partial Public Class dsBViewerExport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DE_BTESTSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetQ4ANull()
            Me(Me.tableDE_BTESTS.Q4AColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_AANull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_AAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_AANull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_AAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_ATNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_ATColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_ATNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_ATColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_AXNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_AXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_AXNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_AXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_BUNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_BUColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_BUNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_BUColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_CANull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_CAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_CANull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_CGNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_CGColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_CGNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CGColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_CNNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_CNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_CNNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_CONull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_COColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_CONull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_COColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_CPNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_CPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_CPNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_CVNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_CVColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_CVNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CVColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_DINull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_DIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_DINull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_DIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_EFNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_EFColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_EFNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_EFColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_EMNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_EMColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_EMNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_EMColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_ESNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_ESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_ESNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_ESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_FRNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_FRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_FRNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_FRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_HINull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_HIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_HINull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_HIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_HONull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_HOColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_HONull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_HOColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_IDNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_IDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_IDNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_IDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_IHNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_IHColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_IHNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_IHColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_KLNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_KLColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_KLNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_KLColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_MENull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_MEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_MENull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_MEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_PANull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_PAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_PANull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_PAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_PBNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_PBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_PBNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_PBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_PINull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_PIColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_PINull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_PIColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_PXNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_PXColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_PXNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_PXColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_RANull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_RAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_RANull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_RAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_RPNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_RPColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_RPNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_RPColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_SYMBOLS_TBNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_SYMBOLS_TBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_SYMBOLS_TBNull()
            Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_TBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsSEE_DRNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.SEE_DRColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetSEE_DRNull()
            Me(Me.tableDE_BTESTS.SEE_DRColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsDATE_DR_NOTIFIEDNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.DATE_DR_NOTIFIEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetDATE_DR_NOTIFIEDNull()
            Me(Me.tableDE_BTESTS.DATE_DR_NOTIFIEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsREAD_DATENull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.READ_DATEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetREAD_DATENull()
            Me(Me.tableDE_BTESTS.READ_DATEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_DISEASESNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_DISEASESColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_DISEASESNull()
            Me(Me.tableDE_BTESTS.OTHER_DISEASESColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_DISEASES_EVENTRATIONNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_DISEASES_EVENTRATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_DISEASES_EVENTRATIONNull()
            Me(Me.tableDE_BTESTS.OTHER_DISEASES_EVENTRATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_DISEASES_HIATAL_HERNIANull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_DISEASES_HIATAL_HERNIAColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_DISEASES_HIATAL_HERNIANull()
            Me(Me.tableDE_BTESTS.OTHER_DISEASES_HIATAL_HERNIAColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_DISEASES_BRONCHOVASCULARNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_DISEASES_BRONCHOVASCULARColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_DISEASES_BRONCHOVASCULARNull()
            Me(Me.tableDE_BTESTS.OTHER_DISEASES_BRONCHOVASCULARColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_DISEASES_HYPERINFLATIONNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_DISEASES_HYPERINFLATIONColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_DISEASES_HYPERINFLATIONNull()
            Me(Me.tableDE_BTESTS.OTHER_DISEASES_HYPERINFLATIONColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_DISEASES_BONY_CHEST_CAGENull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_DISEASES_BONY_CHEST_CAGEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_DISEASES_BONY_CHEST_CAGENull()
            Me(Me.tableDE_BTESTS.OTHER_DISEASES_BONY_CHEST_CAGEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_DISEASES_FRACTURE_HEALEDNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_DISEASES_FRACTURE_HEALEDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetOTHER_DISEASES_FRACTURE_HEALEDNull()
            Me(Me.tableDE_BTESTS.OTHER_DISEASES_FRACTURE_HEALEDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsOTHER_DISEASES_FRACTURE_NONHEALEDNull() As Boolean
            Return Me.IsNull(Me.tableDE_BTESTS.OTHER_DISEASES_FRACTURE_NONHEALEDColumn)
        End Function
        
    End Class
    
End Class
