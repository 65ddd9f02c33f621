Option Strict Off
Option Explicit On

Partial Public Class dsBViewerExport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DE_BTESTSRow
        Inherits Global.System.Data.DataRow
        
        ''' <summary>
        ''' Every property in this class follows one pattern. The getter reads the row's default
        ''' version through the DataRow indexer and casts it to String, and the setter writes back
        ''' through the same indexer. The attributes only make the debugger step over these members
        ''' and do not change runtime behavior.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PatientPosition() As String
            Get
                ' A read through the indexer returns the proposed value while the row is between
                ' BeginEdit and EndEdit, and the current value otherwise. On a deleted row the
                ' read throws DeletedRowInaccessibleException. That exception is not caught here,
                ' so it reaches the caller without being turned into StrongTypingException.
                Try 
                    ' Under VB conversion rules, CType of DBNull to String throws
                    ' InvalidCastException. A column left empty therefore fails here instead of
                    ' returning Nothing or an empty string. An empty string stored in the column
                    ' reads back normally, and only DBNull fails.
                    Return CType(Me(Me.tableDE_BTESTS.PatientPositionColumn),String)
                Catch e As Global.System.InvalidCastException
                    ' The cast failure is rethrown as StrongTypingException, with the original
                    ' exception kept as InnerException, so callers can catch one data-layer type
                    ' for every column. DataRow.IsNull on the same column tests for the empty case
                    ' without relying on the exception.
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientPosition' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                ' The assignment goes through the DataRow indexer, so ColumnChanging and
                ' ColumnChanged fire and column rules such as MaxLength or ReadOnly are enforced
                ' there. Any failure reaches the caller unchanged. This setter does not trim,
                ' parse or check the text itself.
                Me(Me.tableDE_BTESTS.PatientPositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PatientOrientation() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PatientOrientationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PatientOrientation' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PatientOrientationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InstanceNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.InstanceNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstanceNumber' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.InstanceNumberColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' ContentDate and ContentTime are separate text columns, and nothing here joins or checks
        ''' them together. A row can hold a date with a DBNull time. Reading the date succeeds, and
        ''' the failure appears only when the time is read.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContentDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.ContentDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContentDate' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.ContentDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ContentTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.ContentTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContentTime' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.ContentTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcquisitionNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.AcquisitionNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquisitionNumber' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.AcquisitionNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImageType() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.ImageTypeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageType' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.ImageTypeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InstanceCreationDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.InstanceCreationDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstanceCreationDate' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.InstanceCreationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InstanceCreationTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.InstanceCreationTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstanceCreationTime' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.InstanceCreationTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcquisitionDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.AcquisitionDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquisitionDate' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.AcquisitionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcquisitionTime() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.AcquisitionTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquisitionTime' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.AcquisitionTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SamplesPerPixel() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SamplesPerPixelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SamplesPerPixel' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SamplesPerPixelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PhotometricInterpretation() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PhotometricInterpretationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhotometricInterpretation' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PhotometricInterpretationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Rows is held as text, so callers must convert it before doing arithmetic. Compared as
        ''' strings, values are ordered by character, so "1024" sorts before "512".
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rows() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.RowsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rows' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.RowsColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' Columns is text as well. With Option Strict Off, an implicit numeric use of a
        ''' non-numeric value throws InvalidCastException where the value is used, not when this
        ''' property is read or written.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Columns() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.ColumnsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Columns' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.ColumnsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PixelAspectRatio() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PixelAspectRatioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PixelAspectRatio' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PixelAspectRatioColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' BitsAllocated, BitsStored and HighBit are independent text columns. Nothing in this
        ''' class checks how they relate, so a row can hold values that disagree with each other.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BitsAllocated() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.BitsAllocatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BitsAllocated' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.BitsAllocatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BitsStored() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.BitsStoredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BitsStored' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.BitsStoredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HighBit() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.HighBitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HighBit' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.HighBitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PixelREpresentation() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.PixelREpresentationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PixelREpresentation' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.PixelREpresentationColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' WindowCenter and WindowWidth are text, and parsing them depends on culture. Under a
        ''' culture whose decimal separator is a comma, Double.Parse reads "40.5" as 405, so an
        ''' invariant culture is needed when converting.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WindowCenter() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.WindowCenterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WindowCenter' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.WindowCenterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WindowWidth() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.WindowWidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WindowWidth' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.WindowWidthColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' StudyInstanceUID, SeriesInstanceUID and SOPInstanceUID are written independently.
        ''' Nothing here links the three values, so changing one leaves the others as they were.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StudyInstanceUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.StudyInstanceUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudyInstanceUID' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.StudyInstanceUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SeriesInstanceUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SeriesInstanceUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeriesInstanceUID' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SeriesInstanceUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SOPInstanceUID() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.SOPInstanceUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOPInstanceUID' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.SOPInstanceUIDColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AETitle is stored exactly as given; this property applies no length or character rule of
        ''' its own.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AETitle() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.AETitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AETitle' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.AETitleColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AdjustedWindowWidth and AdjustedWindowCenter are separate columns from WindowWidth and
        ''' WindowCenter. Writing one pair leaves the other pair untouched, so both may be present
        ''' on the same row with different values.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AdjustedWindowWidth() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.AdjustedWindowWidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdjustedWindowWidth' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.AdjustedWindowWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AdjustedWindowCenter() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.AdjustedWindowCenterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdjustedWindowCenter' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.AdjustedWindowCenterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxGrayscaleValue() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.MaxGrayscaleValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxGrayscaleValue' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.MaxGrayscaleValueColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' AdjustedGamma is text and has the same culture-dependent parsing as the window values
        ''' when it holds a fractional number.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AdjustedGamma() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.AdjustedGammaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdjustedGamma' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.AdjustedGammaColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' TimeStudyFirstOpened and TimeReportApproved are plain text, and this class does not
        ''' require one to precede the other. Comparing them as strings gives time order only when
        ''' both use the same fixed-width layout.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeStudyFirstOpened() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.TimeStudyFirstOpenedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStudyFirstOpened' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.TimeStudyFirstOpenedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeReportApproved() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.TimeReportApprovedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeReportApproved' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.TimeReportApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InstitutionName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.InstitutionNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstitutionName' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.InstitutionNameColumn) = value
            End Set
        End Property
        
        ''' <summary>
        ''' The client name and address fields are read one at a time. A single DBNull field makes
        ''' its own read throw even when the other fields are filled. Checking IsNull per field, or
        ''' catching StrongTypingException per field, lets a partly filled address be assembled.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientName' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.ClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientStreetAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.ClientStreetAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientStreetAddress' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.ClientStreetAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCity' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.ClientCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientState() As String
            Get
                Try 
                    Return CType(Me(Me.tableDE_BTESTS.ClientStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientState' in table 'DE_BTESTS' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableDE_BTESTS.ClientStateColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
