Option Strict Off
Option Explicit On

Partial Public Class dsBViewerExport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DE_BTESTSDataTable
        Inherits Global.System.Data.TypedTableBase(Of DE_BTESTSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcquisitionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquisitionNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ImageTypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnImageType
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InstanceCreationDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstanceCreationDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InstanceCreationTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstanceCreationTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcquisitionDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquisitionDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AcquisitionTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAcquisitionTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SamplesPerPixelColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSamplesPerPixel
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PhotometricInterpretationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPhotometricInterpretation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property RowsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRows
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ColumnsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColumns
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PixelAspectRatioColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPixelAspectRatio
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BitsAllocatedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBitsAllocated
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property BitsStoredColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnBitsStored
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property HighBitColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnHighBit
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PixelREpresentationColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPixelREpresentation
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WindowCenterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWindowCenter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WindowWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWindowWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StudyInstanceUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudyInstanceUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SeriesInstanceUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSeriesInstanceUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SOPInstanceUIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSOPInstanceUID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AETitleColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAETitle
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AdjustedWindowWidthColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjustedWindowWidth
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AdjustedWindowCenterColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjustedWindowCenter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property MaxGrayscaleValueColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnMaxGrayscaleValue
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AdjustedGammaColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdjustedGamma
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TimeStudyFirstOpenedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeStudyFirstOpened
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property TimeReportApprovedColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnTimeReportApproved
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property InstitutionNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnInstitutionName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientStreetAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientStreetAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientZipCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientPhoneColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientPhone
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ClientOtherContactInfoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnClientOtherContactInfo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As DE_BTESTSRow
            Get
                Return CType(Me.Rows(index),DE_BTESTSRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Sub AddDE_BTESTSRow(ByVal row As DE_BTESTSRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Overloads Function AddDE_BTESTSRow( _
                    ByVal PatientLastName As String,  _
                    ByVal PatientFirstName As String,  _
                    ByVal PatientID As String,  _
                    ByVal PatientsBirthDate As String,  _
                    ByVal PatientsSex As String,  _
                    ByVal PatientComments As String,  _
                    ByVal StudyDate As String,  _
                    ByVal StudyTime As String,  _
                    ByVal AccessionNumber As String,  _
                    ByVal ReferringPhysiciansName As String,  _
                    ByVal StudyID As String,  _
                    ByVal StudyDescription As String,  _
                    ByVal ReaderLastName As String,  _
                    ByVal ReaderIDNumber As String,  _
                    ByVal ReaderInitials As String,  _
                    ByVal ReaderStreetAddress As String,  _
                    ByVal ReaderCity As String,  _
                    ByVal ReaderState As String,  _
                    ByVal ReaderZipCode As String,  _
                    ByVal FORM_NBR As String,  _
                    ByVal XRAY_DATE As Date,  _
                    ByVal WORKER_SSN As String,  _
                    ByVal FACILITY_NBR As String,  _
                    ByVal READ_TYPE As String,  _
                    ByVal FILM_QUALITY As String,  _
                    ByVal UNREAD_OVEREXPOSED As String,  _
                    ByVal UNREAD_UNDEREXPOSED As String,  _
                    ByVal UNREAD_ARTIFACTS As String,  _
                    ByVal UNREAD_POSITION As String,  _
                    ByVal UNREAD_CONTRAST As String,  _
                    ByVal UNREAD_PROCESSING As String,  _
                    ByVal UNREAD_UNDERINFLATION As String,  _
                    ByVal UNREAD_MOTTLE As String,  _
                    ByVal UNREAD_XS_EDGE As String,  _
                    ByVal UNREAD_SCAPULA_OVERLAY As String,  _
                    ByVal UNREAD_OTHER As String,  _
                    ByVal UNREAD_OTHER_COMMENT As String,  _
                    ByVal Q2A As String,  _
                    ByVal SMALL_OPAC_PRI_TYPE As String,  _
                    ByVal SMALL_OPAC_SEC_TYPE As String,  _
                    ByVal SMALL_OPAC_ZONE_UR As String,  _
                    ByVal SMALL_OPAC_ZONE_UL As String,  _
                    ByVal SMALL_OPAC_ZONE_MR As String,  _
                    ByVal SMALL_OPAC_ZONE_ML As String,  _
                    ByVal SMALL_OPAC_ZONE_LR As String,  _
                    ByVal SMALL_OPAC_ZONE_LL As String,  _
                    ByVal SMALL_OPAC_CATEGORY As String,  _
                    ByVal LARGE_OPAC_STAGE As String,  _
                    ByVal Q3A As String,  _
                    ByVal PLEURAL_SITE_PROFILE As String,  _
                    ByVal PLEURAL_SITE_FACE As String,  _
                    ByVal PLEURAL_SITE_DIAPHRAGM As String,  _
                    ByVal PLEURAL_SITE_OTHER As String,  _
                    ByVal PLEURAL_CALC_PROFILE As String,  _
                    ByVal PLEURAL_CALC_FACE As String,  _
                    ByVal PLEURAL_CALC_DIAPHRAGM As String,  _
                    ByVal PLEURAL_CALC_OTHER As String,  _
                    ByVal PLEURAL_EXTENT_R As String,  _
                    ByVal PLEURAL_EXTENT_R_123 As String,  _
                    ByVal PLEURAL_EXTENT_L As String,  _
                    ByVal PLEURAL_EXTENT_L_123 As String,  _
                    ByVal PLEURAL_WIDTH_R As String,  _
                    ByVal PLEURAL_WIDTH_R_ABC As String,  _
                    ByVal PLEURAL_WIDTH_L As String,  _
                    ByVal PLEURAL_WIDTH_L_ABC As String,  _
                    ByVal Q3C As String,  _
                    ByVal DIFFUSE_SITE_PROFILE As String,  _
                    ByVal DIFFUSE_SITE_FACE As String,  _
                    ByVal DIFFUSE_CALC_PROFILE As String,  _
                    ByVal DIFFUSE_CALC_FACE As String,  _
                    ByVal DIFFUSE_EXTENT_R As String,  _
                    ByVal DIFFUSE_EXTENT_R_123 As String,  _
                    ByVal DIFFUSE_EXTENT_L As String,  _
                    ByVal DIFFUSE_EXTENT_L_123 As String,  _
                    ByVal DIFFUSE_WIDTH_R As String,  _
                    ByVal DIFFUSE_WIDTH_R_ABC As String,  _
                    ByVal DIFFUSE_WIDTH_L As String,  _
                    ByVal DIFFUSE_WIDTH_L_ABC As String,  _
                    ByVal Q4A As String,  _
                    ByVal OTHER_SYMBOLS_AA As String,  _
                    ByVal OTHER_SYMBOLS_AT As String,  _
                    ByVal OTHER_SYMBOLS_AX As String,  _
                    ByVal OTHER_SYMBOLS_BU As String,  _
                    ByVal OTHER_SYMBOLS_CA As String,  _
                    ByVal OTHER_SYMBOLS_CG As String,  _
                    ByVal OTHER_SYMBOLS_CN As String,  _
                    ByVal OTHER_SYMBOLS_CO As String,  _
                    ByVal OTHER_SYMBOLS_CP As String,  _
                    ByVal OTHER_SYMBOLS_CV As String,  _
                    ByVal OTHER_SYMBOLS_DI As String,  _
                    ByVal OTHER_SYMBOLS_EF As String,  _
                    ByVal OTHER_SYMBOLS_EM As String,  _
                    ByVal OTHER_SYMBOLS_ES As String,  _
                    ByVal OTHER_SYMBOLS_FR As String,  _
                    ByVal OTHER_SYMBOLS_HI As String,  _
                    ByVal OTHER_SYMBOLS_HO As String,  _
                    ByVal OTHER_SYMBOLS_ID As String,  _
                    ByVal OTHER_SYMBOLS_IH As String,  _
                    ByVal OTHER_SYMBOLS_KL As String,  _
                    ByVal OTHER_SYMBOLS_ME As String,  _
                    ByVal OTHER_SYMBOLS_PA As String,  _
                    ByVal OTHER_SYMBOLS_PB As String,  _
                    ByVal OTHER_SYMBOLS_PI As String,  _
                    ByVal OTHER_SYMBOLS_PX As String,  _
                    ByVal OTHER_SYMBOLS_RA As String,  _
                    ByVal OTHER_SYMBOLS_RP As String,  _
                    ByVal OTHER_SYMBOLS_TB As String,  _
                    ByVal SEE_DR As String,  _
                    ByVal DATE_DR_NOTIFIED As Date,  _
                    ByVal READ_DATE As Date,  _
                    ByVal OTHER_DISEASES As String,  _
                    ByVal OTHER_DISEASES_EVENTRATION As String,  _
                    ByVal OTHER_DISEASES_HIATAL_HERNIA As String,  _
                    ByVal OTHER_DISEASES_BRONCHOVASCULAR As String,  _
                    ByVal OTHER_DISEASES_HYPERINFLATION As String,  _
                    ByVal OTHER_DISEASES_BONY_CHEST_CAGE As String,  _
                    ByVal OTHER_DISEASES_FRACTURE_HEALED As String,  _
                    ByVal OTHER_DISEASES_FRACTURE_NONHEALED As String,  _
                    ByVal OTHER_DISEASES_SCOLIOSIS As String,  _
                    ByVal OTHER_DISEASES_VERTEBRAL_COLUMN As String,  _
                    ByVal OTHER_DISEASES_AZYGOS_LOBE As String,  _
                    ByVal OTHER_DISEASES_LUNG_DENSITY As String,  _
                    ByVal OTHER_DISEASES_INFILTRATE As String,  _
                    ByVal OTHER_DISEASES_NODULAR_LESION As String,  _
                    ByVal OTHER_DISEASES_FOREIGN_BODY As String,  _
                    ByVal OTHER_DISEASES_POST_SURGICAL As String,  _
                    ByVal OTHER_DISEASES_CYST As String,  _
                    ByVal OTHER_DISEASES_AORTA_ANOMALY As String,  _
                    ByVal OTHER_DISEASES_VASCULAR As String,  _
                    ByVal OTHER_COMMENTS As String,  _
                    ByVal Modality As String,  _
                    ByVal SeriesNumber As String,  _
                    ByVal Laterality As String,  _
                    ByVal SeriesDate As String,  _
                    ByVal SeriesTime As String,  _
                    ByVal ProtocolName As String,  _
                    ByVal SeriesDescription As String,  _
                    ByVal BodyPartExamined As String,  _
                    ByVal PatientPosition As String,  _
                    ByVal PatientOrientation As String,  _
                    ByVal InstanceNumber As String,  _
                    ByVal ContentDate As String,  _
                    ByVal ContentTime As String,  _
                    ByVal AcquisitionNumber As String,  _
                    ByVal ImageType As String,  _
                    ByVal InstanceCreationDate As String,  _
                    ByVal InstanceCreationTime As String,  _
                    ByVal AcquisitionDate As String,  _
                    ByVal AcquisitionTime As String,  _
                    ByVal SamplesPerPixel As String,  _
                    ByVal PhotometricInterpretation As String,  _
                    ByVal Rows As String,  _
                    ByVal Columns As String,  _
                    ByVal PixelAspectRatio As String,  _
                    ByVal BitsAllocated As String,  _
                    ByVal BitsStored As String,  _
                    ByVal HighBit As String,  _
                    ByVal PixelREpresentation As String,  _
                    ByVal WindowCenter As String,  _
                    ByVal WindowWidth As String,  _
                    ByVal StudyInstanceUID As String,  _
                    ByVal SeriesInstanceUID As String,  _
                    ByVal SOPInstanceUID As String,  _
                    ByVal AETitle As String,  _
                    ByVal AdjustedWindowWidth As String,  _
                    ByVal AdjustedWindowCenter As String,  _
                    ByVal MaxGrayscaleValue As String,  _
                    ByVal AdjustedGamma As String,  _
                    ByVal TimeStudyFirstOpened As String,  _
                    ByVal TimeReportApproved As String,  _
                    ByVal InstitutionName As String,  _
                    ByVal ClientName As String,  _
                    ByVal ClientStreetAddress As String,  _
                    ByVal ClientCity As String,  _
                    ByVal ClientState As String,  _
                    ByVal ClientZipCode As String,  _
                    ByVal ClientPhone As String,  _
                    ByVal ClientOtherContactInfo As String) As DE_BTESTSRow
            Dim rowDE_BTESTSRow As DE_BTESTSRow = CType(Me.NewRow,DE_BTESTSRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, PatientLastName, PatientFirstName, PatientID, PatientsBirthDate, PatientsSex, PatientComments, StudyDate, StudyTime, AccessionNumber, ReferringPhysiciansName, StudyID, StudyDescription, ReaderLastName, ReaderIDNumber, ReaderInitials, ReaderStreetAddress, ReaderCity, ReaderState, ReaderZipCode, FORM_NBR, XRAY_DATE, WORKER_SSN, FACILITY_NBR, READ_TYPE, FILM_QUALITY, UNREAD_OVEREXPOSED, UNREAD_UNDEREXPOSED, UNREAD_ARTIFACTS, UNREAD_POSITION, UNREAD_CONTRAST, UNREAD_PROCESSING, UNREAD_UNDERINFLATION, UNREAD_MOTTLE, UNREAD_XS_EDGE, UNREAD_SCAPULA_OVERLAY, UNREAD_OTHER, UNREAD_OTHER_COMMENT, Q2A, SMALL_OPAC_PRI_TYPE, SMALL_OPAC_SEC_TYPE, SMALL_OPAC_ZONE_UR, SMALL_OPAC_ZONE_UL, SMALL_OPAC_ZONE_MR, SMALL_OPAC_ZONE_ML, SMALL_OPAC_ZONE_LR, SMALL_OPAC_ZONE_LL, SMALL_OPAC_CATEGORY, LARGE_OPAC_STAGE, Q3A, PLEURAL_SITE_PROFILE, PLEURAL_SITE_FACE, PLEURAL_SITE_DIAPHRAGM, PLEURAL_SITE_OTHER, PLEURAL_CALC_PROFILE, PLEURAL_CALC_FACE, PLEURAL_CALC_DIAPHRAGM, PLEURAL_CALC_OTHER, PLEURAL_EXTENT_R, PLEURAL_EXTENT_R_123, PLEURAL_EXTENT_L, PLEURAL_EXTENT_L_123, PLEURAL_WIDTH_R, PLEURAL_WIDTH_R_ABC, PLEURAL_WIDTH_L, PLEURAL_WIDTH_L_ABC, Q3C, DIFFUSE_SITE_PROFILE, DIFFUSE_SITE_FACE, DIFFUSE_CALC_PROFILE, DIFFUSE_CALC_FACE, DIFFUSE_EXTENT_R, DIFFUSE_EXTENT_R_123, DIFFUSE_EXTENT_L, DIFFUSE_EXTENT_L_123, DIFFUSE_WIDTH_R, DIFFUSE_WIDTH_R_ABC, DIFFUSE_WIDTH_L, DIFFUSE_WIDTH_L_ABC, Q4A, OTHER_SYMBOLS_AA, OTHER_SYMBOLS_AT, OTHER_SYMBOLS_AX, OTHER_SYMBOLS_BU, OTHER_SYMBOLS_CA, OTHER_SYMBOLS_CG, OTHER_SYMBOLS_CN, OTHER_SYMBOLS_CO, OTHER_SYMBOLS_CP, OTHER_SYMBOLS_CV, OTHER_SYMBOLS_DI, OTHER_SYMBOLS_EF, OTHER_SYMBOLS_EM, OTHER_SYMBOLS_ES, OTHER_SYMBOLS_FR, OTHER_SYMBOLS_HI, OTHER_SYMBOLS_HO, OTHER_SYMBOLS_ID, OTHER_SYMBOLS_IH, OTHER_SYMBOLS_KL, OTHER_SYMBOLS_ME, OTHER_SYMBOLS_PA, OTHER_SYMBOLS_PB, OTHER_SYMBOLS_PI, OTHER_SYMBOLS_PX, OTHER_SYMBOLS_RA, OTHER_SYMBOLS_RP, OTHER_SYMBOLS_TB, SEE_DR, DATE_DR_NOTIFIED, READ_DATE, OTHER_DISEASES, OTHER_DISEASES_EVENTRATION, OTHER_DISEASES_HIATAL_HERNIA, OTHER_DISEASES_BRONCHOVASCULAR, OTHER_DISEASES_HYPERINFLATION, OTHER_DISEASES_BONY_CHEST_CAGE, OTHER_DISEASES_FRACTURE_HEALED, OTHER_DISEASES_FRACTURE_NONHEALED, OTHER_DISEASES_SCOLIOSIS, OTHER_DISEASES_VERTEBRAL_COLUMN, OTHER_DISEASES_AZYGOS_LOBE, OTHER_DISEASES_LUNG_DENSITY, OTHER_DISEASES_INFILTRATE, OTHER_DISEASES_NODULAR_LESION, OTHER_DISEASES_FOREIGN_BODY, OTHER_DISEASES_POST_SURGICAL, OTHER_DISEASES_CYST, OTHER_DISEASES_AORTA_ANOMALY, OTHER_DISEASES_VASCULAR, OTHER_COMMENTS, Modality, SeriesNumber, Laterality, SeriesDate, SeriesTime, ProtocolName, SeriesDescription, BodyPartExamined, PatientPosition, PatientOrientation, InstanceNumber, ContentDate, ContentTime, AcquisitionNumber, ImageType, InstanceCreationDate, InstanceCreationTime, AcquisitionDate, AcquisitionTime, SamplesPerPixel, PhotometricInterpretation, Rows, Columns, PixelAspectRatio, BitsAllocated, BitsStored, HighBit, PixelREpresentation, WindowCenter, WindowWidth, StudyInstanceUID, SeriesInstanceUID, SOPInstanceUID, AETitle, AdjustedWindowWidth, AdjustedWindowCenter, MaxGrayscaleValue, AdjustedGamma, TimeStudyFirstOpened, TimeReportApproved, InstitutionName, ClientName, ClientStreetAddress, ClientCity, ClientState, ClientZipCode, ClientPhone, ClientOtherContactInfo}
            rowDE_BTESTSRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDE_BTESTSRow)
            Return rowDE_BTESTSRow
        End Function
        
    End Class
    
End Class
