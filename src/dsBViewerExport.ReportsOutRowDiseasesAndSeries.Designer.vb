Option Strict Off
Option Explicit On

Partial Public Class dsBViewerExport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DE_BTESTSRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_RA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_RAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_RA' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_RAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_RP() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_RPColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_RP' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_RPColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_SYMBOLS_TB() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_TBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_SYMBOLS_TB' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_SYMBOLS_TBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SEE_DR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SEE_DRColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SEE_DR' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SEE_DRColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DATE_DR_NOTIFIED() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.DATE_DR_NOTIFIEDColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DATE_DR_NOTIFIED' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.DATE_DR_NOTIFIEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property READ_DATE() As Date
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.READ_DATEColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'READ_DATE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.READ_DATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASESColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASESColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_EVENTRATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_EVENTRATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_EVENTRATION' in table 'DE_BTESTS' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_EVENTRATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_HIATAL_HERNIA() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_HIATAL_HERNIAColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_HIATAL_HERNIA' in table 'DE_BTESTS' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_HIATAL_HERNIAColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_BRONCHOVASCULAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_BRONCHOVASCULARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_BRONCHOVASCULAR' in table 'DE_BTESTS' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_BRONCHOVASCULARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_HYPERINFLATION() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_HYPERINFLATIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_HYPERINFLATION' in table 'DE_BTESTS' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_HYPERINFLATIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_BONY_CHEST_CAGE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_BONY_CHEST_CAGEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_BONY_CHEST_CAGE' in table 'DE_BTESTS' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_BONY_CHEST_CAGEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_FRACTURE_HEALED() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_FRACTURE_HEALEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_FRACTURE_HEALED' in table 'DE_BTESTS' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_FRACTURE_HEALEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_FRACTURE_NONHEALED() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_FRACTURE_NONHEALEDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_FRACTURE_NONHEALED' in table 'DE_BTESTS' is D"& _ 
                            "BNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_FRACTURE_NONHEALEDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_SCOLIOSIS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_SCOLIOSISColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_SCOLIOSIS' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_SCOLIOSISColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_VERTEBRAL_COLUMN() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_VERTEBRAL_COLUMNColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_VERTEBRAL_COLUMN' in table 'DE_BTESTS' is DBN"& _ 
                            "ull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_VERTEBRAL_COLUMNColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_AZYGOS_LOBE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_AZYGOS_LOBEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_AZYGOS_LOBE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_AZYGOS_LOBEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_LUNG_DENSITY() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_LUNG_DENSITYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_LUNG_DENSITY' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_LUNG_DENSITYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_INFILTRATE() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_INFILTRATEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_INFILTRATE' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_INFILTRATEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_NODULAR_LESION() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_NODULAR_LESIONColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_NODULAR_LESION' in table 'DE_BTESTS' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_NODULAR_LESIONColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_FOREIGN_BODY() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_FOREIGN_BODYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_FOREIGN_BODY' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_FOREIGN_BODYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_POST_SURGICAL() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_POST_SURGICALColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_POST_SURGICAL' in table 'DE_BTESTS' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_POST_SURGICALColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_CYST() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_CYSTColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_CYST' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_CYSTColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_AORTA_ANOMALY() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_AORTA_ANOMALYColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_AORTA_ANOMALY' in table 'DE_BTESTS' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_AORTA_ANOMALYColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_DISEASES_VASCULAR() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_DISEASES_VASCULARColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_DISEASES_VASCULAR' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_DISEASES_VASCULARColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OTHER_COMMENTS() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.OTHER_COMMENTSColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OTHER_COMMENTS' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.OTHER_COMMENTSColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Modality() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.ModalityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Modality' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.ModalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SeriesNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SeriesNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeriesNumber' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SeriesNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Laterality() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.LateralityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Laterality' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.LateralityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SeriesDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SeriesDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeriesDate' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SeriesDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SeriesTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SeriesTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeriesTime' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SeriesTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ProtocolName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.ProtocolNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ProtocolName' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.ProtocolNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SeriesDescription() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SeriesDescriptionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeriesDescription' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SeriesDescriptionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BodyPartExamined() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.BodyPartExaminedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BodyPartExamined' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.BodyPartExaminedColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
