Option Strict Off
Option Explicit On

Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class VIEW_Student_MasterRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsParentsNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.ParentsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetParentsNull()
            Me(Me.tableVIEW_Student_Master.ParentsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatherdetailsNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.FatherdetailsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatherdetailsNull()
            Me(Me.tableVIEW_Student_Master.FatherdetailsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMotherdetailsNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.MotherdetailsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMotherdetailsNull()
            Me(Me.tableVIEW_Student_Master.MotherdetailsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCourse1Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.Course1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCourse1Null()
            Me(Me.tableVIEW_Student_Master.Course1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCourse2Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.Course2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCourse2Null()
            Me(Me.tableVIEW_Student_Master.Course2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCourse3Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.Course3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCourse3Null()
            Me(Me.tableVIEW_Student_Master.Course3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoursedetails1Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.Coursedetails1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoursedetails1Null()
            Me(Me.tableVIEW_Student_Master.Coursedetails1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoursedetails2Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.Coursedetails2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoursedetails2Null()
            Me(Me.tableVIEW_Student_Master.Coursedetails2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCoursedetails3Null() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.Coursedetails3Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCoursedetails3Null()
            Me(Me.tableVIEW_Student_Master.Coursedetails3Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCasteNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.CasteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCasteNull()
            Me(Me.tableVIEW_Student_Master.CasteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSubcasteNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.SubcasteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSubcasteNull()
            Me(Me.tableVIEW_Student_Master.SubcasteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommunityNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.CommunityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommunityNull()
            Me(Me.tableVIEW_Student_Master.CommunityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReligionNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.ReligionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReligionNull()
            Me(Me.tableVIEW_Student_Master.ReligionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdobNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.dobColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdobNull()
            Me(Me.tableVIEW_Student_Master.dobColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMailIDNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.MailIDColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMailIDNull()
            Me(Me.tableVIEW_Student_Master.MailIDColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBloodNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.BloodColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBloodNull()
            Me(Me.tableVIEW_Student_Master.BloodColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIdentityMarksNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.IdentityMarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIdentityMarksNull()
            Me(Me.tableVIEW_Student_Master.IdentityMarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPresentaddressNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.PresentaddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPresentaddressNull()
            Me(Me.tableVIEW_Student_Master.PresentaddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPermanentaddressNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.PermanentaddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPermanentaddressNull()
            Me(Me.tableVIEW_Student_Master.PermanentaddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPhysicalstatusNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.PhysicalstatusColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPhysicalstatusNull()
            Me(Me.tableVIEW_Student_Master.PhysicalstatusColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudyNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.StudyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudyNull()
            Me(Me.tableVIEW_Student_Master.StudyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImagesNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.ImagesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImagesNull()
            Me(Me.tableVIEW_Student_Master.ImagesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.LogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoNull()
            Me(Me.tableVIEW_Student_Master.LogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOBNameNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.DOBNameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOBNameNull()
            Me(Me.tableVIEW_Student_Master.DOBNameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdmissionClassNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.AdmissionClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdmissionClassNull()
            Me(Me.tableVIEW_Student_Master.AdmissionClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReleaveClassNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.ReleaveClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReleaveClassNull()
            Me(Me.tableVIEW_Student_Master.ReleaveClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReleaveDateNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.ReleaveDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReleaveDateNull()
            Me(Me.tableVIEW_Student_Master.ReleaveDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPromotionNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.PromotionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPromotionNull()
            Me(Me.tableVIEW_Student_Master.PromotionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScholorshipNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.ScholorshipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScholorshipNull()
            Me(Me.tableVIEW_Student_Master.ScholorshipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedicalInspectionNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.MedicalInspectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedicalInspectionNull()
            Me(Me.tableVIEW_Student_Master.MedicalInspectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCApplyDateNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.TCApplyDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCApplyDateNull()
            Me(Me.tableVIEW_Student_Master.TCApplyDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCDateNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.TCDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCDateNull()
            Me(Me.tableVIEW_Student_Master.TCDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAcademicYearNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.AcademicYearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAcademicYearNull()
            Me(Me.tableVIEW_Student_Master.AcademicYearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMothertongueNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.MothertongueColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMothertongueNull()
            Me(Me.tableVIEW_Student_Master.MothertongueColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMediumofInstructionNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.MediumofInstructionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMediumofInstructionNull()
            Me(Me.tableVIEW_Student_Master.MediumofInstructionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdmissionDatenameNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.AdmissionDatenameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdmissionDatenameNull()
            Me(Me.tableVIEW_Student_Master.AdmissionDatenameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStandardstudiedNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.StandardstudiedColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStandardstudiedNull()
            Me(Me.tableVIEW_Student_Master.StandardstudiedColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSerialNoNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.SerialNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSerialNoNull()
            Me(Me.tableVIEW_Student_Master.SerialNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.TCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCNull()
            Me(Me.tableVIEW_Student_Master.TCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBirthcertificateNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.BirthcertificateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBirthcertificateNull()
            Me(Me.tableVIEW_Student_Master.BirthcertificateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCommunitycertificateNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.CommunitycertificateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCommunitycertificateNull()
            Me(Me.tableVIEW_Student_Master.CommunitycertificateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarksheetNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.MarksheetColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarksheetNull()
            Me(Me.tableVIEW_Student_Master.MarksheetColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertifyNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.CertifyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertifyNull()
            Me(Me.tableVIEW_Student_Master.CertifyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMarkinfoNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.MarkinfoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMarkinfoNull()
            Me(Me.tableVIEW_Student_Master.MarkinfoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTamilnameNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.TamilnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTamilnameNull()
            Me(Me.tableVIEW_Student_Master.TamilnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsConductNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.ConductColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetConductNull()
            Me(Me.tableVIEW_Student_Master.ConductColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCityNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.CityColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCityNull()
            Me(Me.tableVIEW_Student_Master.CityColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGroupfieldNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.GroupfieldColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGroupfieldNull()
            Me(Me.tableVIEW_Student_Master.GroupfieldColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFathernameNull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.FathernameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFathernameNull()
            Me(Me.tableVIEW_Student_Master.FathernameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRTENull() As Boolean
            Return Me.IsNull(Me.tableVIEW_Student_Master.RTEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRTENull()
            Me(Me.tableVIEW_Student_Master.RTEColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class ConsolidatefeespendingRow
        Inherits Global.System.Data.DataRow
        
        Private tableConsolidatefeespending As ConsolidatefeespendingDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableConsolidatefeespending = CType(Me.Table,ConsolidatefeespendingDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Schoolname() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsolidatefeespending.SchoolnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Schoolname' in table 'Consolidatefeespending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsolidatefeespending.SchoolnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address1() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsolidatefeespending.Address1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address1' in table 'Consolidatefeespending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsolidatefeespending.Address1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address2() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsolidatefeespending.Address2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address2' in table 'Consolidatefeespending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsolidatefeespending.Address2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Student() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsolidatefeespending.StudentColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Student' in table 'Consolidatefeespending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsolidatefeespending.StudentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsolidatefeespending.ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Class' in table 'Consolidatefeespending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsolidatefeespending.ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Amount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConsolidatefeespending.AmountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Amount' in table 'Consolidatefeespending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsolidatefeespending.AmountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Paid() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConsolidatefeespending.PaidColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Paid' in table 'Consolidatefeespending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsolidatefeespending.PaidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Balance() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConsolidatefeespending.BalanceColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Balance' in table 'Consolidatefeespending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsolidatefeespending.BalanceColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Fees() As String
            Get
                Try 
                    Return CType(Me(Me.tableConsolidatefeespending.FeesColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Fees' in table 'Consolidatefeespending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsolidatefeespending.FeesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Discount() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableConsolidatefeespending.DiscountColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Discount' in table 'Consolidatefeespending' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableConsolidatefeespending.DiscountColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolnameNull() As Boolean
            Return Me.IsNull(Me.tableConsolidatefeespending.SchoolnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolnameNull()
            Me(Me.tableConsolidatefeespending.SchoolnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress1Null() As Boolean
            Return Me.IsNull(Me.tableConsolidatefeespending.Address1Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress1Null()
            Me(Me.tableConsolidatefeespending.Address1Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddress2Null() As Boolean
            Return Me.IsNull(Me.tableConsolidatefeespending.Address2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddress2Null()
            Me(Me.tableConsolidatefeespending.Address2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudentNull() As Boolean
            Return Me.IsNull(Me.tableConsolidatefeespending.StudentColumn)
        End Function
        
    End Class
    
End Class
