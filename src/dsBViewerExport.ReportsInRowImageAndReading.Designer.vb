Option Strict Off
Option Explicit On

Partial Public Class dsBViewerExport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtReportsInRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InstanceCreationDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.InstanceCreationDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstanceCreationDate' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.InstanceCreationDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InstanceCreationTime() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.InstanceCreationTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstanceCreationTime' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.InstanceCreationTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcquisitionDate() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.AcquisitionDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquisitionDate' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.AcquisitionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AcquisitionTime() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.AcquisitionTimeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AcquisitionTime' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.AcquisitionTimeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SamplesPerPixel() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.SamplesPerPixelColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SamplesPerPixel' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.SamplesPerPixelColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PhotometricInterpretation() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.PhotometricInterpretationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhotometricInterpretation' in table 'dtReportsIn' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.PhotometricInterpretationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Rows() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.RowsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Rows' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.RowsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Columns() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ColumnsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Columns' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ColumnsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PixelAspectRatio() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.PixelAspectRatioColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PixelAspectRatio' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.PixelAspectRatioColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BitsAllocated() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.BitsAllocatedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BitsAllocated' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.BitsAllocatedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property BitsStored() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.BitsStoredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BitsStored' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.BitsStoredColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property HighBit() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.HighBitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'HighBit' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.HighBitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PixelREpresentation() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.PixelREpresentationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PixelREpresentation' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.PixelREpresentationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WindowCenter() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.WindowCenterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WindowCenter' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.WindowCenterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property WindowWidth() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.WindowWidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'WindowWidth' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.WindowWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StudyInstanceUID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.StudyInstanceUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StudyInstanceUID' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.StudyInstanceUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SeriesInstanceUID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.SeriesInstanceUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SeriesInstanceUID' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.SeriesInstanceUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property SOPInstanceUID() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.SOPInstanceUIDColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SOPInstanceUID' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.SOPInstanceUIDColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ReaderLastName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ReaderLastNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ReaderLastName' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ReaderLastNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property IDNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.IDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDNumber' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.IDNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property Initials() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.InitialsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Initials' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.InitialsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property StreetAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.StreetAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'StreetAddress' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.StreetAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property City() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.CityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'City' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.CityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property State() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.StateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'State' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.StateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ZipCode' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ZipCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AE_Title() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.AE_TitleColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AE_Title' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.AE_TitleColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateOfRadiograph() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.DateOfRadiographColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOfRadiograph' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.DateOfRadiographColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DateOfReading() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.DateOfReadingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DateOfReading' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.DateOfReadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TypeOfReading() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.TypeOfReadingColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TypeOfReading' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.TypeOfReadingColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property FacilityIDNumber() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.FacilityIDNumberColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FacilityIDNumber' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.FacilityIDNumberColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImageQuality() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ImageQualityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageQuality' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ImageQualityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ImageDefectOther() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ImageDefectOtherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ImageDefectOther' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ImageDefectOtherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnyParenchymalAbnorm() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.AnyParenchymalAbnormColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnyParenchymalAbnorm' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.AnyParenchymalAbnormColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ParenchymalAbnormalities() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ParenchymalAbnormalitiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ParenchymalAbnormalities' in table 'dtReportsIn' is DBNull."& _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ParenchymalAbnormalitiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnyPleuralAbnormalities() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.AnyPleuralAbnormalitiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnyPleuralAbnormalities' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.AnyPleuralAbnormalitiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PleuralPlaqueSites() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.PleuralPlaqueSitesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PleuralPlaqueSites' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.PleuralPlaqueSitesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PleuralCalcificationSites() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.PleuralCalcificationSitesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PleuralCalcificationSites' in table 'dtReportsIn' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.PleuralCalcificationSitesColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
