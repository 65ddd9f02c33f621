Option Strict Off
Option Explicit On

Partial Public Class dsBViewerExport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DE_BTESTSDataTable
        Inherits Global.System.Data.TypedTableBase(Of DE_BTESTSRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Private Sub InitClass()
            Me.columnSEQ_NUMBER = New Global.System.Data.DataColumn("SEQ_NUMBER", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEQ_NUMBER)
            Me.columnPatientLastName = New Global.System.Data.DataColumn("PatientLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientLastName)
            Me.columnPatientFirstName = New Global.System.Data.DataColumn("PatientFirstName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientFirstName)
            Me.columnPatientID = New Global.System.Data.DataColumn("PatientID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientID)
            Me.columnPatientsBirthDate = New Global.System.Data.DataColumn("PatientsBirthDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientsBirthDate)
            Me.columnPatientsSex = New Global.System.Data.DataColumn("PatientsSex", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientsSex)
            Me.columnPatientComments = New Global.System.Data.DataColumn("PatientComments", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientComments)
            Me.columnStudyDate = New Global.System.Data.DataColumn("StudyDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudyDate)
            Me.columnStudyTime = New Global.System.Data.DataColumn("StudyTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudyTime)
            Me.columnAccessionNumber = New Global.System.Data.DataColumn("AccessionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAccessionNumber)
            Me.columnReferringPhysiciansName = New Global.System.Data.DataColumn("ReferringPhysiciansName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReferringPhysiciansName)
            Me.columnStudyID = New Global.System.Data.DataColumn("StudyID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudyID)
            Me.columnStudyDescription = New Global.System.Data.DataColumn("StudyDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudyDescription)
            Me.columnReaderLastName = New Global.System.Data.DataColumn("ReaderLastName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReaderLastName)
            Me.columnReaderIDNumber = New Global.System.Data.DataColumn("ReaderIDNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReaderIDNumber)
            Me.columnReaderInitials = New Global.System.Data.DataColumn("ReaderInitials", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReaderInitials)
            Me.columnReaderStreetAddress = New Global.System.Data.DataColumn("ReaderStreetAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReaderStreetAddress)
            Me.columnReaderCity = New Global.System.Data.DataColumn("ReaderCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReaderCity)
            Me.columnReaderState = New Global.System.Data.DataColumn("ReaderState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReaderState)
            Me.columnReaderZipCode = New Global.System.Data.DataColumn("ReaderZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnReaderZipCode)
            Me.columnFORM_NBR = New Global.System.Data.DataColumn("FORM_NBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFORM_NBR)
            Me.columnXRAY_DATE = New Global.System.Data.DataColumn("XRAY_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnXRAY_DATE)
            Me.columnWORKER_SSN = New Global.System.Data.DataColumn("WORKER_SSN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWORKER_SSN)
            Me.columnFACILITY_NBR = New Global.System.Data.DataColumn("FACILITY_NBR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFACILITY_NBR)
            Me.columnREAD_TYPE = New Global.System.Data.DataColumn("READ_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREAD_TYPE)
            Me.columnFILM_QUALITY = New Global.System.Data.DataColumn("FILM_QUALITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFILM_QUALITY)
            Me.columnUNREAD_OVEREXPOSED = New Global.System.Data.DataColumn("UNREAD_OVEREXPOSED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNREAD_OVEREXPOSED)
            Me.columnUNREAD_UNDEREXPOSED = New Global.System.Data.DataColumn("UNREAD_UNDEREXPOSED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNREAD_UNDEREXPOSED)
            Me.columnUNREAD_ARTIFACTS = New Global.System.Data.DataColumn("UNREAD_ARTIFACTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNREAD_ARTIFACTS)
            Me.columnUNREAD_POSITION = New Global.System.Data.DataColumn("UNREAD_POSITION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNREAD_POSITION)
            Me.columnUNREAD_CONTRAST = New Global.System.Data.DataColumn("UNREAD_CONTRAST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNREAD_CONTRAST)
            Me.columnUNREAD_PROCESSING = New Global.System.Data.DataColumn("UNREAD_PROCESSING", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNREAD_PROCESSING)
            Me.columnUNREAD_UNDERINFLATION = New Global.System.Data.DataColumn("UNREAD_UNDERINFLATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNREAD_UNDERINFLATION)
            Me.columnUNREAD_MOTTLE = New Global.System.Data.DataColumn("UNREAD_MOTTLE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNREAD_MOTTLE)
            Me.columnUNREAD_XS_EDGE = New Global.System.Data.DataColumn("UNREAD_XS_EDGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNREAD_XS_EDGE)
            Me.columnUNREAD_SCAPULA_OVERLAY = New Global.System.Data.DataColumn("UNREAD_SCAPULA_OVERLAY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNREAD_SCAPULA_OVERLAY)
            Me.columnUNREAD_OTHER = New Global.System.Data.DataColumn("UNREAD_OTHER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNREAD_OTHER)
            Me.columnUNREAD_OTHER_COMMENT = New Global.System.Data.DataColumn("UNREAD_OTHER_COMMENT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnUNREAD_OTHER_COMMENT)
            Me.columnQ2A = New Global.System.Data.DataColumn("Q2A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ2A)
            Me.columnSMALL_OPAC_PRI_TYPE = New Global.System.Data.DataColumn("SMALL_OPAC_PRI_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMALL_OPAC_PRI_TYPE)
            Me.columnSMALL_OPAC_SEC_TYPE = New Global.System.Data.DataColumn("SMALL_OPAC_SEC_TYPE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMALL_OPAC_SEC_TYPE)
            Me.columnSMALL_OPAC_ZONE_UR = New Global.System.Data.DataColumn("SMALL_OPAC_ZONE_UR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMALL_OPAC_ZONE_UR)
            Me.columnSMALL_OPAC_ZONE_UL = New Global.System.Data.DataColumn("SMALL_OPAC_ZONE_UL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMALL_OPAC_ZONE_UL)
            Me.columnSMALL_OPAC_ZONE_MR = New Global.System.Data.DataColumn("SMALL_OPAC_ZONE_MR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMALL_OPAC_ZONE_MR)
            Me.columnSMALL_OPAC_ZONE_ML = New Global.System.Data.DataColumn("SMALL_OPAC_ZONE_ML", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMALL_OPAC_ZONE_ML)
            Me.columnSMALL_OPAC_ZONE_LR = New Global.System.Data.DataColumn("SMALL_OPAC_ZONE_LR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMALL_OPAC_ZONE_LR)
            Me.columnSMALL_OPAC_ZONE_LL = New Global.System.Data.DataColumn("SMALL_OPAC_ZONE_LL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMALL_OPAC_ZONE_LL)
            Me.columnSMALL_OPAC_CATEGORY = New Global.System.Data.DataColumn("SMALL_OPAC_CATEGORY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSMALL_OPAC_CATEGORY)
            Me.columnLARGE_OPAC_STAGE = New Global.System.Data.DataColumn("LARGE_OPAC_STAGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLARGE_OPAC_STAGE)
            Me.columnQ3A = New Global.System.Data.DataColumn("Q3A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ3A)
            Me.columnPLEURAL_SITE_PROFILE = New Global.System.Data.DataColumn("PLEURAL_SITE_PROFILE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_SITE_PROFILE)
            Me.columnPLEURAL_SITE_FACE = New Global.System.Data.DataColumn("PLEURAL_SITE_FACE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_SITE_FACE)
            Me.columnPLEURAL_SITE_DIAPHRAGM = New Global.System.Data.DataColumn("PLEURAL_SITE_DIAPHRAGM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_SITE_DIAPHRAGM)
            Me.columnPLEURAL_SITE_OTHER = New Global.System.Data.DataColumn("PLEURAL_SITE_OTHER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_SITE_OTHER)
            Me.columnPLEURAL_CALC_PROFILE = New Global.System.Data.DataColumn("PLEURAL_CALC_PROFILE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_CALC_PROFILE)
            Me.columnPLEURAL_CALC_FACE = New Global.System.Data.DataColumn("PLEURAL_CALC_FACE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_CALC_FACE)
            Me.columnPLEURAL_CALC_DIAPHRAGM = New Global.System.Data.DataColumn("PLEURAL_CALC_DIAPHRAGM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_CALC_DIAPHRAGM)
            Me.columnPLEURAL_CALC_OTHER = New Global.System.Data.DataColumn("PLEURAL_CALC_OTHER", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_CALC_OTHER)
            Me.columnPLEURAL_EXTENT_R = New Global.System.Data.DataColumn("PLEURAL_EXTENT_R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_EXTENT_R)
            Me.columnPLEURAL_EXTENT_R_123 = New Global.System.Data.DataColumn("PLEURAL_EXTENT_R_123", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_EXTENT_R_123)
            Me.columnPLEURAL_EXTENT_L = New Global.System.Data.DataColumn("PLEURAL_EXTENT_L", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_EXTENT_L)
            Me.columnPLEURAL_EXTENT_L_123 = New Global.System.Data.DataColumn("PLEURAL_EXTENT_L_123", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_EXTENT_L_123)
            Me.columnPLEURAL_WIDTH_R = New Global.System.Data.DataColumn("PLEURAL_WIDTH_R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_WIDTH_R)
            Me.columnPLEURAL_WIDTH_R_ABC = New Global.System.Data.DataColumn("PLEURAL_WIDTH_R_ABC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_WIDTH_R_ABC)
            Me.columnPLEURAL_WIDTH_L = New Global.System.Data.DataColumn("PLEURAL_WIDTH_L", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_WIDTH_L)
            Me.columnPLEURAL_WIDTH_L_ABC = New Global.System.Data.DataColumn("PLEURAL_WIDTH_L_ABC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPLEURAL_WIDTH_L_ABC)
            Me.columnQ3C = New Global.System.Data.DataColumn("Q3C", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ3C)
            Me.columnDIFFUSE_SITE_PROFILE = New Global.System.Data.DataColumn("DIFFUSE_SITE_PROFILE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFUSE_SITE_PROFILE)
            Me.columnDIFFUSE_SITE_FACE = New Global.System.Data.DataColumn("DIFFUSE_SITE_FACE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFUSE_SITE_FACE)
            Me.columnDIFFUSE_CALC_PROFILE = New Global.System.Data.DataColumn("DIFFUSE_CALC_PROFILE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFUSE_CALC_PROFILE)
            Me.columnDIFFUSE_CALC_FACE = New Global.System.Data.DataColumn("DIFFUSE_CALC_FACE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFUSE_CALC_FACE)
            Me.columnDIFFUSE_EXTENT_R = New Global.System.Data.DataColumn("DIFFUSE_EXTENT_R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFUSE_EXTENT_R)
            Me.columnDIFFUSE_EXTENT_R_123 = New Global.System.Data.DataColumn("DIFFUSE_EXTENT_R_123", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFUSE_EXTENT_R_123)
            Me.columnDIFFUSE_EXTENT_L = New Global.System.Data.DataColumn("DIFFUSE_EXTENT_L", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFUSE_EXTENT_L)
            Me.columnDIFFUSE_EXTENT_L_123 = New Global.System.Data.DataColumn("DIFFUSE_EXTENT_L_123", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFUSE_EXTENT_L_123)
            Me.columnDIFFUSE_WIDTH_R = New Global.System.Data.DataColumn("DIFFUSE_WIDTH_R", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFUSE_WIDTH_R)
            Me.columnDIFFUSE_WIDTH_R_ABC = New Global.System.Data.DataColumn("DIFFUSE_WIDTH_R_ABC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFUSE_WIDTH_R_ABC)
            Me.columnDIFFUSE_WIDTH_L = New Global.System.Data.DataColumn("DIFFUSE_WIDTH_L", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFUSE_WIDTH_L)
            Me.columnDIFFUSE_WIDTH_L_ABC = New Global.System.Data.DataColumn("DIFFUSE_WIDTH_L_ABC", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDIFFUSE_WIDTH_L_ABC)
            Me.columnQ4A = New Global.System.Data.DataColumn("Q4A", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnQ4A)
            Me.columnOTHER_SYMBOLS_AA = New Global.System.Data.DataColumn("OTHER_SYMBOLS_AA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_AA)
            Me.columnOTHER_SYMBOLS_AT = New Global.System.Data.DataColumn("OTHER_SYMBOLS_AT", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_AT)
            Me.columnOTHER_SYMBOLS_AX = New Global.System.Data.DataColumn("OTHER_SYMBOLS_AX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_AX)
            Me.columnOTHER_SYMBOLS_BU = New Global.System.Data.DataColumn("OTHER_SYMBOLS_BU", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_BU)
            Me.columnOTHER_SYMBOLS_CA = New Global.System.Data.DataColumn("OTHER_SYMBOLS_CA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_CA)
            Me.columnOTHER_SYMBOLS_CG = New Global.System.Data.DataColumn("OTHER_SYMBOLS_CG", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_CG)
            Me.columnOTHER_SYMBOLS_CN = New Global.System.Data.DataColumn("OTHER_SYMBOLS_CN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_CN)
            Me.columnOTHER_SYMBOLS_CO = New Global.System.Data.DataColumn("OTHER_SYMBOLS_CO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_CO)
            Me.columnOTHER_SYMBOLS_CP = New Global.System.Data.DataColumn("OTHER_SYMBOLS_CP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_CP)
            Me.columnOTHER_SYMBOLS_CV = New Global.System.Data.DataColumn("OTHER_SYMBOLS_CV", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_CV)
            Me.columnOTHER_SYMBOLS_DI = New Global.System.Data.DataColumn("OTHER_SYMBOLS_DI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_DI)
            Me.columnOTHER_SYMBOLS_EF = New Global.System.Data.DataColumn("OTHER_SYMBOLS_EF", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_EF)
            Me.columnOTHER_SYMBOLS_EM = New Global.System.Data.DataColumn("OTHER_SYMBOLS_EM", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_EM)
            Me.columnOTHER_SYMBOLS_ES = New Global.System.Data.DataColumn("OTHER_SYMBOLS_ES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_ES)
            Me.columnOTHER_SYMBOLS_FR = New Global.System.Data.DataColumn("OTHER_SYMBOLS_FR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_FR)
            Me.columnOTHER_SYMBOLS_HI = New Global.System.Data.DataColumn("OTHER_SYMBOLS_HI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_HI)
            Me.columnOTHER_SYMBOLS_HO = New Global.System.Data.DataColumn("OTHER_SYMBOLS_HO", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_HO)
            Me.columnOTHER_SYMBOLS_ID = New Global.System.Data.DataColumn("OTHER_SYMBOLS_ID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_ID)
            Me.columnOTHER_SYMBOLS_IH = New Global.System.Data.DataColumn("OTHER_SYMBOLS_IH", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_IH)
            Me.columnOTHER_SYMBOLS_KL = New Global.System.Data.DataColumn("OTHER_SYMBOLS_KL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_KL)
            Me.columnOTHER_SYMBOLS_ME = New Global.System.Data.DataColumn("OTHER_SYMBOLS_ME", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_ME)
            Me.columnOTHER_SYMBOLS_PA = New Global.System.Data.DataColumn("OTHER_SYMBOLS_PA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_PA)
            Me.columnOTHER_SYMBOLS_PB = New Global.System.Data.DataColumn("OTHER_SYMBOLS_PB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_PB)
            Me.columnOTHER_SYMBOLS_PI = New Global.System.Data.DataColumn("OTHER_SYMBOLS_PI", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_PI)
            Me.columnOTHER_SYMBOLS_PX = New Global.System.Data.DataColumn("OTHER_SYMBOLS_PX", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_PX)
            Me.columnOTHER_SYMBOLS_RA = New Global.System.Data.DataColumn("OTHER_SYMBOLS_RA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_RA)
            Me.columnOTHER_SYMBOLS_RP = New Global.System.Data.DataColumn("OTHER_SYMBOLS_RP", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_RP)
            Me.columnOTHER_SYMBOLS_TB = New Global.System.Data.DataColumn("OTHER_SYMBOLS_TB", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_SYMBOLS_TB)
            Me.columnSEE_DR = New Global.System.Data.DataColumn("SEE_DR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSEE_DR)
            Me.columnDATE_DR_NOTIFIED = New Global.System.Data.DataColumn("DATE_DR_NOTIFIED", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDATE_DR_NOTIFIED)
            Me.columnREAD_DATE = New Global.System.Data.DataColumn("READ_DATE", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnREAD_DATE)
            Me.columnOTHER_DISEASES = New Global.System.Data.DataColumn("OTHER_DISEASES", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES)
            Me.columnOTHER_DISEASES_EVENTRATION = New Global.System.Data.DataColumn("OTHER_DISEASES_EVENTRATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_EVENTRATION)
            Me.columnOTHER_DISEASES_HIATAL_HERNIA = New Global.System.Data.DataColumn("OTHER_DISEASES_HIATAL_HERNIA", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_HIATAL_HERNIA)
            Me.columnOTHER_DISEASES_BRONCHOVASCULAR = New Global.System.Data.DataColumn("OTHER_DISEASES_BRONCHOVASCULAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_BRONCHOVASCULAR)
            Me.columnOTHER_DISEASES_HYPERINFLATION = New Global.System.Data.DataColumn("OTHER_DISEASES_HYPERINFLATION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_HYPERINFLATION)
            Me.columnOTHER_DISEASES_BONY_CHEST_CAGE = New Global.System.Data.DataColumn("OTHER_DISEASES_BONY_CHEST_CAGE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_BONY_CHEST_CAGE)
            Me.columnOTHER_DISEASES_FRACTURE_HEALED = New Global.System.Data.DataColumn("OTHER_DISEASES_FRACTURE_HEALED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_FRACTURE_HEALED)
            Me.columnOTHER_DISEASES_FRACTURE_NONHEALED = New Global.System.Data.DataColumn("OTHER_DISEASES_FRACTURE_NONHEALED", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_FRACTURE_NONHEALED)
            Me.columnOTHER_DISEASES_SCOLIOSIS = New Global.System.Data.DataColumn("OTHER_DISEASES_SCOLIOSIS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_SCOLIOSIS)
            Me.columnOTHER_DISEASES_VERTEBRAL_COLUMN = New Global.System.Data.DataColumn("OTHER_DISEASES_VERTEBRAL_COLUMN", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_VERTEBRAL_COLUMN)
            Me.columnOTHER_DISEASES_AZYGOS_LOBE = New Global.System.Data.DataColumn("OTHER_DISEASES_AZYGOS_LOBE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_AZYGOS_LOBE)
            Me.columnOTHER_DISEASES_LUNG_DENSITY = New Global.System.Data.DataColumn("OTHER_DISEASES_LUNG_DENSITY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_LUNG_DENSITY)
            Me.columnOTHER_DISEASES_INFILTRATE = New Global.System.Data.DataColumn("OTHER_DISEASES_INFILTRATE", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_INFILTRATE)
            Me.columnOTHER_DISEASES_NODULAR_LESION = New Global.System.Data.DataColumn("OTHER_DISEASES_NODULAR_LESION", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_NODULAR_LESION)
            Me.columnOTHER_DISEASES_FOREIGN_BODY = New Global.System.Data.DataColumn("OTHER_DISEASES_FOREIGN_BODY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_FOREIGN_BODY)
            Me.columnOTHER_DISEASES_POST_SURGICAL = New Global.System.Data.DataColumn("OTHER_DISEASES_POST_SURGICAL", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_POST_SURGICAL)
            Me.columnOTHER_DISEASES_CYST = New Global.System.Data.DataColumn("OTHER_DISEASES_CYST", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_CYST)
            Me.columnOTHER_DISEASES_AORTA_ANOMALY = New Global.System.Data.DataColumn("OTHER_DISEASES_AORTA_ANOMALY", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_AORTA_ANOMALY)
            Me.columnOTHER_DISEASES_VASCULAR = New Global.System.Data.DataColumn("OTHER_DISEASES_VASCULAR", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_DISEASES_VASCULAR)
            Me.columnOTHER_COMMENTS = New Global.System.Data.DataColumn("OTHER_COMMENTS", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnOTHER_COMMENTS)
            Me.columnModality = New Global.System.Data.DataColumn("Modality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnModality)
            Me.columnSeriesNumber = New Global.System.Data.DataColumn("SeriesNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeriesNumber)
            Me.columnLaterality = New Global.System.Data.DataColumn("Laterality", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLaterality)
            Me.columnSeriesDate = New Global.System.Data.DataColumn("SeriesDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeriesDate)
            Me.columnSeriesTime = New Global.System.Data.DataColumn("SeriesTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeriesTime)
            Me.columnProtocolName = New Global.System.Data.DataColumn("ProtocolName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnProtocolName)
            Me.columnSeriesDescription = New Global.System.Data.DataColumn("SeriesDescription", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeriesDescription)
            Me.columnBodyPartExamined = New Global.System.Data.DataColumn("BodyPartExamined", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBodyPartExamined)
            Me.columnPatientPosition = New Global.System.Data.DataColumn("PatientPosition", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientPosition)
            Me.columnPatientOrientation = New Global.System.Data.DataColumn("PatientOrientation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPatientOrientation)
            Me.columnInstanceNumber = New Global.System.Data.DataColumn("InstanceNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstanceNumber)
            Me.columnContentDate = New Global.System.Data.DataColumn("ContentDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentDate)
            Me.columnContentTime = New Global.System.Data.DataColumn("ContentTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnContentTime)
            Me.columnAcquisitionNumber = New Global.System.Data.DataColumn("AcquisitionNumber", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcquisitionNumber)
            Me.columnImageType = New Global.System.Data.DataColumn("ImageType", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnImageType)
            Me.columnInstanceCreationDate = New Global.System.Data.DataColumn("InstanceCreationDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstanceCreationDate)
            Me.columnInstanceCreationTime = New Global.System.Data.DataColumn("InstanceCreationTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstanceCreationTime)
            Me.columnAcquisitionDate = New Global.System.Data.DataColumn("AcquisitionDate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcquisitionDate)
            Me.columnAcquisitionTime = New Global.System.Data.DataColumn("AcquisitionTime", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAcquisitionTime)
            Me.columnSamplesPerPixel = New Global.System.Data.DataColumn("SamplesPerPixel", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSamplesPerPixel)
            Me.columnPhotometricInterpretation = New Global.System.Data.DataColumn("PhotometricInterpretation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPhotometricInterpretation)
            Me.columnRows = New Global.System.Data.DataColumn("Rows", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRows)
            Me.columnColumns = New Global.System.Data.DataColumn("Columns", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColumns)
            Me.columnPixelAspectRatio = New Global.System.Data.DataColumn("PixelAspectRatio", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPixelAspectRatio)
            Me.columnBitsAllocated = New Global.System.Data.DataColumn("BitsAllocated", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBitsAllocated)
            Me.columnBitsStored = New Global.System.Data.DataColumn("BitsStored", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnBitsStored)
            Me.columnHighBit = New Global.System.Data.DataColumn("HighBit", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnHighBit)
            Me.columnPixelREpresentation = New Global.System.Data.DataColumn("PixelREpresentation", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnPixelREpresentation)
            Me.columnWindowCenter = New Global.System.Data.DataColumn("WindowCenter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWindowCenter)
            Me.columnWindowWidth = New Global.System.Data.DataColumn("WindowWidth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnWindowWidth)
            Me.columnStudyInstanceUID = New Global.System.Data.DataColumn("StudyInstanceUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStudyInstanceUID)
            Me.columnSeriesInstanceUID = New Global.System.Data.DataColumn("SeriesInstanceUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSeriesInstanceUID)
            Me.columnSOPInstanceUID = New Global.System.Data.DataColumn("SOPInstanceUID", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnSOPInstanceUID)
            Me.columnAETitle = New Global.System.Data.DataColumn("AETitle", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAETitle)
            Me.columnAdjustedWindowWidth = New Global.System.Data.DataColumn("AdjustedWindowWidth", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjustedWindowWidth)
            Me.columnAdjustedWindowCenter = New Global.System.Data.DataColumn("AdjustedWindowCenter", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjustedWindowCenter)
            Me.columnMaxGrayscaleValue = New Global.System.Data.DataColumn("MaxGrayscaleValue", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnMaxGrayscaleValue)
            Me.columnAdjustedGamma = New Global.System.Data.DataColumn("AdjustedGamma", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAdjustedGamma)
            Me.columnTimeStudyFirstOpened = New Global.System.Data.DataColumn("TimeStudyFirstOpened", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeStudyFirstOpened)
            Me.columnTimeReportApproved = New Global.System.Data.DataColumn("TimeReportApproved", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTimeReportApproved)
            Me.columnInstitutionName = New Global.System.Data.DataColumn("InstitutionName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnInstitutionName)
            Me.columnClientName = New Global.System.Data.DataColumn("ClientName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientName)
            Me.columnClientStreetAddress = New Global.System.Data.DataColumn("ClientStreetAddress", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientStreetAddress)
            Me.columnClientCity = New Global.System.Data.DataColumn("ClientCity", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientCity)
            Me.columnClientState = New Global.System.Data.DataColumn("ClientState", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientState)
            Me.columnClientZipCode = New Global.System.Data.DataColumn("ClientZipCode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientZipCode)
            Me.columnClientPhone = New Global.System.Data.DataColumn("ClientPhone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientPhone)
            Me.columnClientOtherContactInfo = New Global.System.Data.DataColumn("ClientOtherContactInfo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnClientOtherContactInfo)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnSEQ_NUMBER}, true))
            Me.columnSEQ_NUMBER.AutoIncrement = true
            Me.columnSEQ_NUMBER.AutoIncrementSeed = 1
            Me.columnSEQ_NUMBER.AllowDBNull = false
            Me.columnSEQ_NUMBER.ReadOnly = true
            Me.columnSEQ_NUMBER.Unique = true
            Me.columnFORM_NBR.MaxLength = 11
            Me.columnREAD_TYPE.MaxLength = 1
            Me.columnFILM_QUALITY.MaxLength = 1
            Me.columnUNREAD_OVEREXPOSED.MaxLength = 1
            Me.columnUNREAD_UNDEREXPOSED.MaxLength = 1
            Me.columnUNREAD_ARTIFACTS.MaxLength = 1
            Me.columnUNREAD_POSITION.MaxLength = 1
            Me.columnUNREAD_CONTRAST.MaxLength = 1
            Me.columnUNREAD_PROCESSING.MaxLength = 1
            Me.columnUNREAD_UNDERINFLATION.MaxLength = 1
            Me.columnUNREAD_MOTTLE.MaxLength = 1
            Me.columnUNREAD_XS_EDGE.MaxLength = 1
            Me.columnUNREAD_OTHER.MaxLength = 1
            Me.columnUNREAD_OTHER_COMMENT.MaxLength = 100
            Me.columnQ2A.MaxLength = 1
            Me.columnSMALL_OPAC_PRI_TYPE.MaxLength = 1
            Me.columnSMALL_OPAC_SEC_TYPE.MaxLength = 1
            Me.columnSMALL_OPAC_ZONE_UR.MaxLength = 1
            Me.columnSMALL_OPAC_ZONE_UL.MaxLength = 1
            Me.columnSMALL_OPAC_ZONE_MR.MaxLength = 1
            Me.columnSMALL_OPAC_ZONE_ML.MaxLength = 1
            Me.columnSMALL_OPAC_ZONE_LR.MaxLength = 1
            Me.columnSMALL_OPAC_ZONE_LL.MaxLength = 1
            Me.columnSMALL_OPAC_CATEGORY.MaxLength = 2
            Me.columnLARGE_OPAC_STAGE.MaxLength = 1
            Me.columnQ3A.MaxLength = 1
            Me.columnPLEURAL_SITE_PROFILE.MaxLength = 2
            Me.columnPLEURAL_SITE_FACE.MaxLength = 2
            Me.columnPLEURAL_SITE_DIAPHRAGM.MaxLength = 2
            Me.columnPLEURAL_SITE_OTHER.MaxLength = 2
            Me.columnPLEURAL_CALC_PROFILE.MaxLength = 2
            Me.columnPLEURAL_CALC_FACE.MaxLength = 2
            Me.columnPLEURAL_CALC_DIAPHRAGM.MaxLength = 2
            Me.columnPLEURAL_CALC_OTHER.MaxLength = 2
            Me.columnPLEURAL_EXTENT_R.MaxLength = 1
            Me.columnPLEURAL_EXTENT_R_123.MaxLength = 1
            Me.columnPLEURAL_EXTENT_L.MaxLength = 1
            Me.columnPLEURAL_EXTENT_L_123.MaxLength = 1
            Me.columnPLEURAL_WIDTH_R.MaxLength = 1
            Me.columnPLEURAL_WIDTH_R_ABC.MaxLength = 1
            Me.columnPLEURAL_WIDTH_L.MaxLength = 1
            Me.columnPLEURAL_WIDTH_L_ABC.MaxLength = 1
            Me.columnQ3C.MaxLength = 2
            Me.columnDIFFUSE_SITE_PROFILE.MaxLength = 2
            Me.columnDIFFUSE_SITE_FACE.MaxLength = 2
            Me.columnDIFFUSE_CALC_PROFILE.MaxLength = 2
            Me.columnDIFFUSE_CALC_FACE.MaxLength = 2
            Me.columnDIFFUSE_EXTENT_R.MaxLength = 1
            Me.columnDIFFUSE_EXTENT_R_123.MaxLength = 1
            Me.columnDIFFUSE_EXTENT_L.MaxLength = 1
            Me.columnDIFFUSE_EXTENT_L_123.MaxLength = 1
            Me.columnDIFFUSE_WIDTH_R.MaxLength = 1
            Me.columnDIFFUSE_WIDTH_R_ABC.MaxLength = 1
            Me.columnDIFFUSE_WIDTH_L.MaxLength = 1
            Me.columnDIFFUSE_WIDTH_L_ABC.MaxLength = 1
            Me.columnQ4A.MaxLength = 1
            Me.columnOTHER_SYMBOLS_AA.MaxLength = 1
            Me.columnOTHER_SYMBOLS_AT.MaxLength = 1
            Me.columnOTHER_SYMBOLS_AX.MaxLength = 1
            Me.columnOTHER_SYMBOLS_BU.MaxLength = 1
            Me.columnOTHER_SYMBOLS_CA.MaxLength = 1
            Me.columnOTHER_SYMBOLS_CG.MaxLength = 1
            Me.columnOTHER_SYMBOLS_CN.MaxLength = 1
            Me.columnOTHER_SYMBOLS_CO.MaxLength = 1
            Me.columnOTHER_SYMBOLS_CP.MaxLength = 1
            Me.columnOTHER_SYMBOLS_CV.MaxLength = 1
            Me.columnOTHER_SYMBOLS_DI.MaxLength = 1
            Me.columnOTHER_SYMBOLS_EF.MaxLength = 1
            Me.columnOTHER_SYMBOLS_EM.MaxLength = 1
            Me.columnOTHER_SYMBOLS_ES.MaxLength = 1
            Me.columnOTHER_SYMBOLS_FR.MaxLength = 1
            Me.columnOTHER_SYMBOLS_HI.MaxLength = 1
            Me.columnOTHER_SYMBOLS_HO.MaxLength = 1
            Me.columnOTHER_SYMBOLS_ID.MaxLength = 1
            Me.columnOTHER_SYMBOLS_IH.MaxLength = 1
            Me.columnOTHER_SYMBOLS_KL.MaxLength = 1
            Me.columnOTHER_SYMBOLS_ME.MaxLength = 1
            Me.columnOTHER_SYMBOLS_PA.MaxLength = 1
            Me.columnOTHER_SYMBOLS_PB.MaxLength = 1
            Me.columnOTHER_SYMBOLS_PI.MaxLength = 1
            Me.columnOTHER_SYMBOLS_PX.MaxLength = 1
            Me.columnOTHER_SYMBOLS_RA.MaxLength = 1
            Me.columnOTHER_SYMBOLS_RP.MaxLength = 1
            Me.columnOTHER_SYMBOLS_TB.MaxLength = 1
            Me.columnSEE_DR.MaxLength = 1
            Me.columnOTHER_DISEASES.MaxLength = 1
            Me.columnOTHER_DISEASES_EVENTRATION.MaxLength = 1
            Me.columnOTHER_DISEASES_HIATAL_HERNIA.MaxLength = 1
            Me.columnOTHER_DISEASES_BRONCHOVASCULAR.MaxLength = 1
            Me.columnOTHER_DISEASES_HYPERINFLATION.MaxLength = 1
            Me.columnOTHER_DISEASES_BONY_CHEST_CAGE.MaxLength = 1
            Me.columnOTHER_DISEASES_FRACTURE_HEALED.MaxLength = 1
            Me.columnOTHER_DISEASES_FRACTURE_NONHEALED.MaxLength = 1
            Me.columnOTHER_DISEASES_SCOLIOSIS.MaxLength = 1
            Me.columnOTHER_DISEASES_VERTEBRAL_COLUMN.MaxLength = 1
            Me.columnOTHER_DISEASES_AZYGOS_LOBE.MaxLength = 1
            Me.columnOTHER_DISEASES_LUNG_DENSITY.MaxLength = 1
            Me.columnOTHER_DISEASES_INFILTRATE.MaxLength = 1
            Me.columnOTHER_DISEASES_NODULAR_LESION.MaxLength = 1
            Me.columnOTHER_DISEASES_FOREIGN_BODY.MaxLength = 1
            Me.columnOTHER_DISEASES_POST_SURGICAL.MaxLength = 1
            Me.columnOTHER_DISEASES_CYST.MaxLength = 1
            Me.columnOTHER_DISEASES_AORTA_ANOMALY.MaxLength = 1
            Me.columnOTHER_DISEASES_VASCULAR.MaxLength = 1
        End Sub
        
    End Class
    
End Class
