Partial Public Class dsBViewerExport
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class DE_BTESTSDataTable
        Inherits Global.System.Data.TypedTableBase(Of DE_BTESTSRow)
        
        Private columnSEQ_NUMBER As Global.System.Data.DataColumn
        
        Private columnPatientLastName As Global.System.Data.DataColumn
        
        Private columnPatientFirstName As Global.System.Data.DataColumn
        
        Private columnPatientID As Global.System.Data.DataColumn
        
        Private columnPatientsBirthDate As Global.System.Data.DataColumn
        
        Private columnPatientsSex As Global.System.Data.DataColumn
        
        Private columnPatientComments As Global.System.Data.DataColumn
        
        Private columnStudyDate As Global.System.Data.DataColumn
        
        Private columnStudyTime As Global.System.Data.DataColumn
        
        Private columnAccessionNumber As Global.System.Data.DataColumn
        
        Private columnReferringPhysiciansName As Global.System.Data.DataColumn
        
        Private columnStudyID As Global.System.Data.DataColumn
        
        Private columnStudyDescription As Global.System.Data.DataColumn
        
        Private columnReaderLastName As Global.System.Data.DataColumn
        
        Private columnReaderIDNumber As Global.System.Data.DataColumn
        
        Private columnReaderInitials As Global.System.Data.DataColumn
        
        Private columnReaderStreetAddress As Global.System.Data.DataColumn
        
        Private columnReaderCity As Global.System.Data.DataColumn
        
        Private columnReaderState As Global.System.Data.DataColumn
        
        Private columnReaderZipCode As Global.System.Data.DataColumn
        
        Private columnFORM_NBR As Global.System.Data.DataColumn
        
        Private columnXRAY_DATE As Global.System.Data.DataColumn
        
        Private columnWORKER_SSN As Global.System.Data.DataColumn
        
        Private columnFACILITY_NBR As Global.System.Data.DataColumn
        
        Private columnREAD_TYPE As Global.System.Data.DataColumn
        
        Private columnFILM_QUALITY As Global.System.Data.DataColumn
        
        Private columnUNREAD_OVEREXPOSED As Global.System.Data.DataColumn
        
        Private columnUNREAD_UNDEREXPOSED As Global.System.Data.DataColumn
        
        Private columnUNREAD_ARTIFACTS As Global.System.Data.DataColumn
        
        Private columnUNREAD_POSITION As Global.System.Data.DataColumn
        
        Private columnUNREAD_CONTRAST As Global.System.Data.DataColumn
        
        Private columnUNREAD_PROCESSING As Global.System.Data.DataColumn
        
        Private columnUNREAD_UNDERINFLATION As Global.System.Data.DataColumn
        
        Private columnUNREAD_MOTTLE As Global.System.Data.DataColumn
        
        Private columnUNREAD_XS_EDGE As Global.System.Data.DataColumn
        
        Private columnUNREAD_SCAPULA_OVERLAY As Global.System.Data.DataColumn
        
        Private columnUNREAD_OTHER As Global.System.Data.DataColumn
        
        Private columnUNREAD_OTHER_COMMENT As Global.System.Data.DataColumn
        
        Private columnQ2A As Global.System.Data.DataColumn
        
        Private columnSMALL_OPAC_PRI_TYPE As Global.System.Data.DataColumn
        
        Private columnSMALL_OPAC_SEC_TYPE As Global.System.Data.DataColumn
        
        Private columnSMALL_OPAC_ZONE_UR As Global.System.Data.DataColumn
        
        Private columnSMALL_OPAC_ZONE_UL As Global.System.Data.DataColumn
        
        Private columnSMALL_OPAC_ZONE_MR As Global.System.Data.DataColumn
        
        Private columnSMALL_OPAC_ZONE_ML As Global.System.Data.DataColumn
        
        Private columnSMALL_OPAC_ZONE_LR As Global.System.Data.DataColumn
        
        Private columnSMALL_OPAC_ZONE_LL As Global.System.Data.DataColumn
        
        Private columnSMALL_OPAC_CATEGORY As Global.System.Data.DataColumn
        
        Private columnLARGE_OPAC_STAGE As Global.System.Data.DataColumn
        
        Private columnQ3A As Global.System.Data.DataColumn
        
        Private columnPLEURAL_SITE_PROFILE As Global.System.Data.DataColumn
        
        Private columnPLEURAL_SITE_FACE As Global.System.Data.DataColumn
        
        Private columnPLEURAL_SITE_DIAPHRAGM As Global.System.Data.DataColumn
        
        Private columnPLEURAL_SITE_OTHER As Global.System.Data.DataColumn
        
        Private columnPLEURAL_CALC_PROFILE As Global.System.Data.DataColumn
        
        Private columnPLEURAL_CALC_FACE As Global.System.Data.DataColumn
        
        Private columnPLEURAL_CALC_DIAPHRAGM As Global.System.Data.DataColumn
        
        Private columnPLEURAL_CALC_OTHER As Global.System.Data.DataColumn
        
        Private columnPLEURAL_EXTENT_R As Global.System.Data.DataColumn
        
        Private columnPLEURAL_EXTENT_R_123 As Global.System.Data.DataColumn
        
        Private columnPLEURAL_EXTENT_L As Global.System.Data.DataColumn
        
        Private columnPLEURAL_EXTENT_L_123 As Global.System.Data.DataColumn
        
        Private columnPLEURAL_WIDTH_R As Global.System.Data.DataColumn
        
        Private columnPLEURAL_WIDTH_R_ABC As Global.System.Data.DataColumn
        
        Private columnPLEURAL_WIDTH_L As Global.System.Data.DataColumn
        
        Private columnPLEURAL_WIDTH_L_ABC As Global.System.Data.DataColumn
        
        Private columnQ3C As Global.System.Data.DataColumn
        
        Private columnDIFFUSE_SITE_PROFILE As Global.System.Data.DataColumn
        
        Private columnDIFFUSE_SITE_FACE As Global.System.Data.DataColumn
        
        Private columnDIFFUSE_CALC_PROFILE As Global.System.Data.DataColumn
        
        Private columnDIFFUSE_CALC_FACE As Global.System.Data.DataColumn
        
        Private columnDIFFUSE_EXTENT_R As Global.System.Data.DataColumn
        
        Private columnDIFFUSE_EXTENT_R_123 As Global.System.Data.DataColumn
        
        Private columnDIFFUSE_EXTENT_L As Global.System.Data.DataColumn
        
        Private columnDIFFUSE_EXTENT_L_123 As Global.System.Data.DataColumn
        
        Private columnDIFFUSE_WIDTH_R As Global.System.Data.DataColumn
        
        Private columnDIFFUSE_WIDTH_R_ABC As Global.System.Data.DataColumn
        
        Private columnDIFFUSE_WIDTH_L As Global.System.Data.DataColumn
        
        Private columnDIFFUSE_WIDTH_L_ABC As Global.System.Data.DataColumn
        
        Private columnQ4A As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_AA As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_AT As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_AX As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_BU As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_CA As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_CG As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_CN As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_CO As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_CP As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_CV As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_DI As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_EF As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_EM As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_ES As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_FR As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_HI As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_HO As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_ID As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_IH As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_KL As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_ME As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_PA As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_PB As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_PI As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_PX As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_RA As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_RP As Global.System.Data.DataColumn
        
        Private columnOTHER_SYMBOLS_TB As Global.System.Data.DataColumn
        
        Private columnSEE_DR As Global.System.Data.DataColumn
        
        Private columnDATE_DR_NOTIFIED As Global.System.Data.DataColumn
        
        Private columnREAD_DATE As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_EVENTRATION As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_HIATAL_HERNIA As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_BRONCHOVASCULAR As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_HYPERINFLATION As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_BONY_CHEST_CAGE As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_FRACTURE_HEALED As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_FRACTURE_NONHEALED As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_SCOLIOSIS As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_VERTEBRAL_COLUMN As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_AZYGOS_LOBE As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_LUNG_DENSITY As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_INFILTRATE As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_NODULAR_LESION As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_FOREIGN_BODY As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_POST_SURGICAL As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_CYST As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_AORTA_ANOMALY As Global.System.Data.DataColumn
        
        Private columnOTHER_DISEASES_VASCULAR As Global.System.Data.DataColumn
        
        Private columnOTHER_COMMENTS As Global.System.Data.DataColumn
        
        Private columnModality As Global.System.Data.DataColumn
        
        Private columnSeriesNumber As Global.System.Data.DataColumn
        
        Private columnLaterality As Global.System.Data.DataColumn
        
        Private columnSeriesDate As Global.System.Data.DataColumn
        
        Private columnSeriesTime As Global.System.Data.DataColumn
        
        Private columnProtocolName As Global.System.Data.DataColumn
        
        Private columnSeriesDescription As Global.System.Data.DataColumn
        
        Private columnBodyPartExamined As Global.System.Data.DataColumn
        
        Private columnPatientPosition As Global.System.Data.DataColumn
        
        Private columnPatientOrientation As Global.System.Data.DataColumn
        
        Private columnInstanceNumber As Global.System.Data.DataColumn
        
        Private columnContentDate As Global.System.Data.DataColumn
        
        Private columnContentTime As Global.System.Data.DataColumn
        
        Private columnAcquisitionNumber As Global.System.Data.DataColumn
        
        Private columnImageType As Global.System.Data.DataColumn
        
        Private columnInstanceCreationDate As Global.System.Data.DataColumn
        
        Private columnInstanceCreationTime As Global.System.Data.DataColumn
        
        Private columnAcquisitionDate As Global.System.Data.DataColumn
        
        Private columnAcquisitionTime As Global.System.Data.DataColumn
        
        Private columnSamplesPerPixel As Global.System.Data.DataColumn
        
        Private columnPhotometricInterpretation As Global.System.Data.DataColumn
        
        Private columnRows As Global.System.Data.DataColumn
        
        Private columnColumns As Global.System.Data.DataColumn
        
        Private columnPixelAspectRatio As Global.System.Data.DataColumn
        
        Private columnBitsAllocated As Global.System.Data.DataColumn
        
        Private columnBitsStored As Global.System.Data.DataColumn
        
        Private columnHighBit As Global.System.Data.DataColumn
        
        Private columnPixelREpresentation As Global.System.Data.DataColumn
        
        Private columnWindowCenter As Global.System.Data.DataColumn
        
        Private columnWindowWidth As Global.System.Data.DataColumn
        
        Private columnStudyInstanceUID As Global.System.Data.DataColumn
        
        Private columnSeriesInstanceUID As Global.System.Data.DataColumn
        
        Private columnSOPInstanceUID As Global.System.Data.DataColumn
        
        Private columnAETitle As Global.System.Data.DataColumn
        
        Private columnAdjustedWindowWidth As Global.System.Data.DataColumn
        
        Private columnAdjustedWindowCenter As Global.System.Data.DataColumn
        
        Private columnMaxGrayscaleValue As Global.System.Data.DataColumn
        
        Private columnAdjustedGamma As Global.System.Data.DataColumn
        
        Private columnTimeStudyFirstOpened As Global.System.Data.DataColumn
        
        Private columnTimeReportApproved As Global.System.Data.DataColumn
        
        Private columnInstitutionName As Global.System.Data.DataColumn
        
        Private columnClientName As Global.System.Data.DataColumn
        
        Private columnClientStreetAddress As Global.System.Data.DataColumn
        
        Private columnClientCity As Global.System.Data.DataColumn
        
        Private columnClientState As Global.System.Data.DataColumn
        
        Private columnClientZipCode As Global.System.Data.DataColumn
        
        Private columnClientPhone As Global.System.Data.DataColumn
        
        Private columnClientOtherContactInfo As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "DE_BTESTS"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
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
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SEQ_NUMBERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSEQ_NUMBER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PatientLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PatientFirstNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientFirstName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PatientIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PatientsBirthDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientsBirthDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PatientsSexColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientsSex
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PatientCommentsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPatientComments
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StudyDateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudyDate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StudyTimeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudyTime
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property AccessionNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAccessionNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReferringPhysiciansNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReferringPhysiciansName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StudyIDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudyID
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property StudyDescriptionColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStudyDescription
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReaderLastNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReaderLastName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReaderIDNumberColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReaderIDNumber
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReaderInitialsColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReaderInitials
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReaderStreetAddressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReaderStreetAddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReaderCityColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReaderCity
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReaderStateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReaderState
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property ReaderZipCodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnReaderZipCode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FORM_NBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFORM_NBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property XRAY_DATEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnXRAY_DATE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property WORKER_SSNColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnWORKER_SSN
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FACILITY_NBRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFACILITY_NBR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property READ_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnREAD_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property FILM_QUALITYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFILM_QUALITY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNREAD_OVEREXPOSEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNREAD_OVEREXPOSED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNREAD_UNDEREXPOSEDColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNREAD_UNDEREXPOSED
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNREAD_ARTIFACTSColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNREAD_ARTIFACTS
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNREAD_POSITIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNREAD_POSITION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNREAD_CONTRASTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNREAD_CONTRAST
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNREAD_PROCESSINGColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNREAD_PROCESSING
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNREAD_UNDERINFLATIONColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNREAD_UNDERINFLATION
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNREAD_MOTTLEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNREAD_MOTTLE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNREAD_XS_EDGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNREAD_XS_EDGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNREAD_SCAPULA_OVERLAYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNREAD_SCAPULA_OVERLAY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNREAD_OTHERColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNREAD_OTHER
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property UNREAD_OTHER_COMMENTColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnUNREAD_OTHER_COMMENT
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Q2AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ2A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMALL_OPAC_PRI_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMALL_OPAC_PRI_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMALL_OPAC_SEC_TYPEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMALL_OPAC_SEC_TYPE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMALL_OPAC_ZONE_URColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMALL_OPAC_ZONE_UR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMALL_OPAC_ZONE_ULColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMALL_OPAC_ZONE_UL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMALL_OPAC_ZONE_MRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMALL_OPAC_ZONE_MR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMALL_OPAC_ZONE_MLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMALL_OPAC_ZONE_ML
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMALL_OPAC_ZONE_LRColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMALL_OPAC_ZONE_LR
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMALL_OPAC_ZONE_LLColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMALL_OPAC_ZONE_LL
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property SMALL_OPAC_CATEGORYColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnSMALL_OPAC_CATEGORY
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property LARGE_OPAC_STAGEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLARGE_OPAC_STAGE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property Q3AColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnQ3A
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_SITE_PROFILEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_SITE_PROFILE
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public ReadOnly Property PLEURAL_SITE_FACEColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnPLEURAL_SITE_FACE
            End Get
        End Property
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DE_BTESTSRowChanging As DE_BTESTSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DE_BTESTSRowChanged As DE_BTESTSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DE_BTESTSRowDeleting As DE_BTESTSRowChangeEventHandler
        
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Event DE_BTESTSRowDeleted As DE_BTESTSRowChangeEventHandler
        
    End Class
    
End Class
