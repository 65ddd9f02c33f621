Option Strict Off
Option Explicit On

Partial Public Class dsBViewerExport
    Inherits Global.System.Data.DataSet
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Partial Public Class DE_BTESTSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFUSE_EXTENT_R() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.DIFFUSE_EXTENT_RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFFUSE_EXTENT_R' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.DIFFUSE_EXTENT_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFUSE_EXTENT_R_123() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.DIFFUSE_EXTENT_R_123Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFFUSE_EXTENT_R_123' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.DIFFUSE_EXTENT_R_123Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFUSE_EXTENT_L() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.DIFFUSE_EXTENT_LColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFFUSE_EXTENT_L' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.DIFFUSE_EXTENT_LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFUSE_EXTENT_L_123() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.DIFFUSE_EXTENT_L_123Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFFUSE_EXTENT_L_123' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.DIFFUSE_EXTENT_L_123Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFUSE_WIDTH_R() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.DIFFUSE_WIDTH_RColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFFUSE_WIDTH_R' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.DIFFUSE_WIDTH_RColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFUSE_WIDTH_R_ABC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.DIFFUSE_WIDTH_R_ABCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFFUSE_WIDTH_R_ABC' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.DIFFUSE_WIDTH_R_ABCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFUSE_WIDTH_L() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.DIFFUSE_WIDTH_LColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFFUSE_WIDTH_L' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.DIFFUSE_WIDTH_LColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DIFFUSE_WIDTH_L_ABC() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.DIFFUSE_WIDTH_L_ABCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DIFFUSE_WIDTH_L_ABC' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.DIFFUSE_WIDTH_L_ABCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Q4A() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.Q4AColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Q4A' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.Q4AColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_AA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_AAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_AA' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_AAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_AT() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_ATColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_AT' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_ATColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_AX() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_AXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_AX' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_AXColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_BU() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_BUColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_BU' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_BUColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_CA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_CA' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_CG() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CGColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_CG' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CGColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_CN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_CN' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_CO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_COColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_CO' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_COColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_CP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_CP' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_CV() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CVColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_CV' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_CVColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_DI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_DIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_DI' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_DIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_EF() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_EFColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_EF' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_EFColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_EM() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_EMColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_EM' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_EMColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_ES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_ESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_ES' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_ESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_FR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_FRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_FR' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_FRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_HI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_HIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_HI' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_HIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_HO() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_HOColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_HO' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_HOColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_ID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_IDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_ID' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_IDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_IH() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_IHColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_IH' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_IHColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_KL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_KLColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_KL' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_KLColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_ME() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_MEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_ME' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_MEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_PA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_PAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_PA' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_PAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_PB() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_PBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_PB' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_PBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_PI() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_PIColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_PI' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_PIColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_PX() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_PXColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_PX' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_PXColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
