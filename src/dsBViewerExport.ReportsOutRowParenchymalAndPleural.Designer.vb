Partial Public Class dsBViewerExport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DE_BTESTSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property UNREAD_OTHER_COMMENT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.UNREAD_OTHER_COMMENTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'UNREAD_OTHER_COMMENT' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.UNREAD_OTHER_COMMENTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Q2A() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.Q2AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q2A' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.Q2AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMALL_OPAC_PRI_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SMALL_OPAC_PRI_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMALL_OPAC_PRI_TYPE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SMALL_OPAC_PRI_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMALL_OPAC_SEC_TYPE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SMALL_OPAC_SEC_TYPEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMALL_OPAC_SEC_TYPE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SMALL_OPAC_SEC_TYPEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMALL_OPAC_ZONE_UR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SMALL_OPAC_ZONE_URColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMALL_OPAC_ZONE_UR' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SMALL_OPAC_ZONE_URColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMALL_OPAC_ZONE_UL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SMALL_OPAC_ZONE_ULColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMALL_OPAC_ZONE_UL' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SMALL_OPAC_ZONE_ULColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMALL_OPAC_ZONE_MR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SMALL_OPAC_ZONE_MRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMALL_OPAC_ZONE_MR' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SMALL_OPAC_ZONE_MRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMALL_OPAC_ZONE_ML() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SMALL_OPAC_ZONE_MLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMALL_OPAC_ZONE_ML' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SMALL_OPAC_ZONE_MLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMALL_OPAC_ZONE_LR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SMALL_OPAC_ZONE_LRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMALL_OPAC_ZONE_LR' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SMALL_OPAC_ZONE_LRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMALL_OPAC_ZONE_LL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SMALL_OPAC_ZONE_LLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMALL_OPAC_ZONE_LL' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SMALL_OPAC_ZONE_LLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SMALL_OPAC_CATEGORY() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SMALL_OPAC_CATEGORYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SMALL_OPAC_CATEGORY' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SMALL_OPAC_CATEGORYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property LARGE_OPAC_STAGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.LARGE_OPAC_STAGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'LARGE_OPAC_STAGE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.LARGE_OPAC_STAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Q3A() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.Q3AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q3A' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.Q3AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_SITE_PROFILE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_SITE_PROFILEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_SITE_PROFILE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_SITE_PROFILEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_SITE_FACE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_SITE_FACEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_SITE_FACE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_SITE_FACEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_SITE_DIAPHRAGM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_SITE_DIAPHRAGMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_SITE_DIAPHRAGM' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_SITE_DIAPHRAGMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_SITE_OTHER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_SITE_OTHERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_SITE_OTHER' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_SITE_OTHERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_CALC_PROFILE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_CALC_PROFILEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_CALC_PROFILE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_CALC_PROFILEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_CALC_FACE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_CALC_FACEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_CALC_FACE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_CALC_FACEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_CALC_DIAPHRAGM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_CALC_DIAPHRAGMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_CALC_DIAPHRAGM' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_CALC_DIAPHRAGMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_CALC_OTHER() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_CALC_OTHERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_CALC_OTHER' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_CALC_OTHERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_EXTENT_R() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_EXTENT_RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_EXTENT_R' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_EXTENT_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_EXTENT_R_123() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_EXTENT_R_123Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_EXTENT_R_123' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_EXTENT_R_123Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_EXTENT_L() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_EXTENT_LColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_EXTENT_L' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_EXTENT_LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_EXTENT_L_123() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_EXTENT_L_123Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_EXTENT_L_123' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_EXTENT_L_123Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_WIDTH_R() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_WIDTH_RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_WIDTH_R' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_WIDTH_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_WIDTH_R_ABC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_WIDTH_R_ABCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_WIDTH_R_ABC' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_WIDTH_R_ABCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_WIDTH_L() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_WIDTH_LColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_WIDTH_L' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_WIDTH_LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PLEURAL_WIDTH_L_ABC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PLEURAL_WIDTH_L_ABCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PLEURAL_WIDTH_L_ABC' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PLEURAL_WIDTH_L_ABCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Q3C() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.Q3CColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q3C' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.Q3CColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFUSE_SITE_PROFILE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.DIFFUSE_SITE_PROFILEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFFUSE_SITE_PROFILE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.DIFFUSE_SITE_PROFILEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFUSE_SITE_FACE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.DIFFUSE_SITE_FACEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFFUSE_SITE_FACE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.DIFFUSE_SITE_FACEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFUSE_CALC_PROFILE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.DIFFUSE_CALC_PROFILEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFFUSE_CALC_PROFILE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.DIFFUSE_CALC_PROFILEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFUSE_CALC_FACE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.DIFFUSE_CALC_FACEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFFUSE_CALC_FACE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.DIFFUSE_CALC_FACEColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
