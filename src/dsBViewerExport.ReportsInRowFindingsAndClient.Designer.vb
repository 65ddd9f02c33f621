Option Strict Off
Option Explicit On

Partial Public Class dsBViewerExport
    Inherits Global.System.Data.DataSet
    
    Partial Public Class dtReportsInRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlaqueExtent() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.PlaqueExtentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaqueExtent' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.PlaqueExtentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PlaqueWidth() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.PlaqueWidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PlaqueWidth' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.PlaqueWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property CostophrenicAngleOblit() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.CostophrenicAngleOblitColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CostophrenicAngleOblit' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.CostophrenicAngleOblitColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PleuralThickeningSites() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.PleuralThickeningSitesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PleuralThickeningSites' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.PleuralThickeningSitesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThickenCalcificationSites() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ThickenCalcificationSitesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThickenCalcificationSites' in table 'dtReportsIn' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ThickenCalcificationSitesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThickeningExtent() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ThickeningExtentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThickeningExtent' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ThickeningExtentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ThickeningWidth() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ThickeningWidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ThickeningWidth' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ThickeningWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AnyOtherAbnormalities() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.AnyOtherAbnormalitiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AnyOtherAbnormalities' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.AnyOtherAbnormalitiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherSymbols() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.OtherSymbolsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherSymbols' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.OtherSymbolsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherAbnormalities() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.OtherAbnormalitiesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherAbnormalities' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.OtherAbnormalitiesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property OtherAbnormalitiesComments() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.OtherAbnormalitiesCommentsColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OtherAbnormalitiesComments' in table 'dtReportsIn' is DBNull"& _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.OtherAbnormalitiesCommentsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property DatePhysicianContacted() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.DatePhysicianContactedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DatePhysicianContacted' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.DatePhysicianContactedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property PhysicianNotificationStatus() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.PhysicianNotificationStatusColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'PhysicianNotificationStatus' in table 'dtReportsIn' is DBNul"& _ 
                            "l.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.PhysicianNotificationStatusColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AdjustedWindowWidth() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.AdjustedWindowWidthColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdjustedWindowWidth' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.AdjustedWindowWidthColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AdjustedWindowCenter() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.AdjustedWindowCenterColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdjustedWindowCenter' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.AdjustedWindowCenterColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property MaxGrayscaleValue() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.MaxGrayscaleValueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MaxGrayscaleValue' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.MaxGrayscaleValueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property AdjustedGamma() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.AdjustedGammaColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdjustedGamma' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.AdjustedGammaColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeStudyFirstOpened() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.TimeStudyFirstOpenedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeStudyFirstOpened' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.TimeStudyFirstOpenedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property InstitutionName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.InstitutionNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InstitutionName' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.InstitutionNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property TimeReportApproved() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.TimeReportApprovedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TimeReportApproved' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.TimeReportApprovedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientName() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ClientNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientName' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ClientNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientStreetAddress() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ClientStreetAddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientStreetAddress' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ClientStreetAddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientCity() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ClientCityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientCity' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ClientCityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientState() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ClientStateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientState' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ClientStateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientZipCode() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ClientZipCodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientZipCode' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ClientZipCodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientPhone() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ClientPhoneColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientPhone' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ClientPhoneColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Property ClientOtherContactInfo() As String
            Get
                Try 
                    Return CType(Me(Me.tabledtReportsIn.ClientOtherContactInfoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ClientOtherContactInfo' in table 'dtReportsIn' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tabledtReportsIn.ClientOtherContactInfoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPatientLastNameNull() As Boolean
            Return Me.IsNull(Me.tabledtReportsIn.PatientLastNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPatientLastNameNull()
            Me(Me.tabledtReportsIn.PatientLastNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPatientFirstNameNull() As Boolean
            Return Me.IsNull(Me.tabledtReportsIn.PatientFirstNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPatientFirstNameNull()
            Me(Me.tabledtReportsIn.PatientFirstNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPatientIDNull() As Boolean
            Return Me.IsNull(Me.tabledtReportsIn.PatientIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPatientIDNull()
            Me(Me.tabledtReportsIn.PatientIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPatientsBirthDateNull() As Boolean
            Return Me.IsNull(Me.tabledtReportsIn.PatientsBirthDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPatientsBirthDateNull()
            Me(Me.tabledtReportsIn.PatientsBirthDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPatientsSexNull() As Boolean
            Return Me.IsNull(Me.tabledtReportsIn.PatientsSexColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPatientsSexNull()
            Me(Me.tabledtReportsIn.PatientsSexColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsPatientCommentsNull() As Boolean
            Return Me.IsNull(Me.tabledtReportsIn.PatientCommentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetPatientCommentsNull()
            Me(Me.tabledtReportsIn.PatientCommentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsWorkerSSNNull() As Boolean
            Return Me.IsNull(Me.tabledtReportsIn.WorkerSSNColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetWorkerSSNNull()
            Me(Me.tabledtReportsIn.WorkerSSNColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStudyDateNull() As Boolean
            Return Me.IsNull(Me.tabledtReportsIn.StudyDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStudyDateNull()
            Me(Me.tabledtReportsIn.StudyDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStudyTimeNull() As Boolean
            Return Me.IsNull(Me.tabledtReportsIn.StudyTimeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetStudyTimeNull()
            Me(Me.tabledtReportsIn.StudyTimeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsAccessionNumberNull() As Boolean
            Return Me.IsNull(Me.tabledtReportsIn.AccessionNumberColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetAccessionNumberNull()
            Me(Me.tabledtReportsIn.AccessionNumberColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsReferringPhysiciansNameNull() As Boolean
            Return Me.IsNull(Me.tabledtReportsIn.ReferringPhysiciansNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Sub SetReferringPhysiciansNameNull()
            Me(Me.tabledtReportsIn.ReferringPhysiciansNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "17.0.0.0")>  _
        Public Function IsStudyIDNull() As Boolean
            Return Me.IsNull(Me.tabledtReportsIn.StudyIDColumn)
        End Function
        
    End Class
    
End Class
