Option Strict Off
Option Explicit On

Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransferCertificateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdmissionNoNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.AdmissionNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdmissionNoNull()
            Me(Me.tableTransferCertificate.AdmissionNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddressNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.AddressColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddressNull()
            Me(Me.tableTransferCertificate.AddressColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFatherNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.FatherColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFatherNull()
            Me(Me.tableTransferCertificate.FatherColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsNameNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.NameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetNameNull()
            Me(Me.tableTransferCertificate.NameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_ClassNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.ClassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_ClassNull()
            Me(Me.tableTransferCertificate.ClassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENDERNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.GENDERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENDERNull()
            Me(Me.tableTransferCertificate.GENDERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSectionNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.SectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSectionNull()
            Me(Me.tableTransferCertificate.SectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRollNoNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.RollNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRollNoNull()
            Me(Me.tableTransferCertificate.RollNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSchoolNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.SchoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSchoolNull()
            Me(Me.tableTransferCertificate.SchoolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDistrictNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.DistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDistrictNull()
            Me(Me.tableTransferCertificate.DistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCasteNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.CasteColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCasteNull()
            Me(Me.tableTransferCertificate.CasteColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsImagesNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.ImagesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetImagesNull()
            Me(Me.tableTransferCertificate.ImagesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsSCNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.SCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetSCNull()
            Me(Me.tableTransferCertificate.SCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsBCNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.BCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetBCNull()
            Me(Me.tableTransferCertificate.BCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMBCNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.MBCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMBCNull()
            Me(Me.tableTransferCertificate.MBCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCCTOSCNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.CCTOSCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCCTOSCNull()
            Me(Me.tableTransferCertificate.CCTOSCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsOCNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.OCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetOCNull()
            Me(Me.tableTransferCertificate.OCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsLogoNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.LogoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetLogoNull()
            Me(Me.tableTransferCertificate.LogoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDentityMarksNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.IDentityMarksColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDentityMarksNull()
            Me(Me.tableTransferCertificate.IDentityMarksColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsIDentityMarks2Null() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.IDentityMarks2Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetIDentityMarks2Null()
            Me(Me.tableTransferCertificate.IDentityMarks2Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDOBNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.DOBColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDOBNull()
            Me(Me.tableTransferCertificate.DOBColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAdmissionDateNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.AdmissionDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAdmissionDateNull()
            Me(Me.tableTransferCertificate.AdmissionDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReleaveclassNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.ReleaveclassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReleaveclassNull()
            Me(Me.tableTransferCertificate.ReleaveclassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsPromotionNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.PromotionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetPromotionNull()
            Me(Me.tableTransferCertificate.PromotionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsScholorshipNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.ScholorshipColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetScholorshipNull()
            Me(Me.tableTransferCertificate.ScholorshipColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMedicalInspectionNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.MedicalInspectionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMedicalInspectionNull()
            Me(Me.tableTransferCertificate.MedicalInspectionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsReleavedateNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.ReleavedateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetReleavedateNull()
            Me(Me.tableTransferCertificate.ReleavedateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsContactNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.ContactColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetContactNull()
            Me(Me.tableTransferCertificate.ContactColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCApplyDateNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.TCApplyDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCApplyDateNull()
            Me(Me.tableTransferCertificate.TCApplyDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTCDateNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.TCDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTCDateNull()
            Me(Me.tableTransferCertificate.TCDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudiedschoolNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.StudiedschoolColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudiedschoolNull()
            Me(Me.tableTransferCertificate.StudiedschoolColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudiedyearNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.StudiedyearColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudiedyearNull()
            Me(Me.tableTransferCertificate.StudiedyearColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsStudiedclassNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.StudiedclassColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetStudiedclassNull()
            Me(Me.tableTransferCertificate.StudiedclassColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsFirstlanguageNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.FirstlanguageColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetFirstlanguageNull()
            Me(Me.tableTransferCertificate.FirstlanguageColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertificateNoNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.CertificateNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertificateNoNull()
            Me(Me.tableTransferCertificate.CertificateNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsMediumNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.MediumColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetMediumNull()
            Me(Me.tableTransferCertificate.MediumColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCertificateDateNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.CertificateDateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCertificateDateNull()
            Me(Me.tableTransferCertificate.CertificateDateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRegisternoNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.RegisternoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRegisternoNull()
            Me(Me.tableTransferCertificate.RegisternoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsTMRCodeNoNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.TMRCodeNoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetTMRCodeNoNull()
            Me(Me.tableTransferCertificate.TMRCodeNoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsVOCATIONALCOURSENull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.VOCATIONALCOURSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetVOCATIONALCOURSENull()
            Me(Me.tableTransferCertificate.VOCATIONALCOURSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsGENERALCOURSENull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.GENERALCOURSEColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetGENERALCOURSENull()
            Me(Me.tableTransferCertificate.GENERALCOURSEColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsCOURSEOFFERNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.COURSEOFFERColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetCOURSEOFFERNull()
            Me(Me.tableTransferCertificate.COURSEOFFERColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEmisNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.EmisColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEmisNull()
            Me(Me.tableTransferCertificate.EmisColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsDNCNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.DNCColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetDNCNull()
            Me(Me.tableTransferCertificate.DNCColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsRevenueDistrictNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.RevenueDistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetRevenueDistrictNull()
            Me(Me.tableTransferCertificate.RevenueDistrictColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsEducationDistrictNull() As Boolean
            Return Me.IsNull(Me.tableTransferCertificate.EducationDistrictColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetEducationDistrictNull()
            Me(Me.tableTransferCertificate.EducationDistrictColumn) = Global.System.Convert.DBNull
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class AdmissionLedgerRow
        Inherits Global.System.Data.DataRow
        
        Private tableAdmissionLedger As AdmissionLedgerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableAdmissionLedger = CType(Me.Table,AdmissionLedgerDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SNo() As Long
            Get
                Return CType(Me(Me.tableAdmissionLedger.SNoColumn),Long)
            End Get
            Set
                Me(Me.tableAdmissionLedger.SNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmissionNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.AdmissionNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmissionNo' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.AdmissionNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property FMName() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.FMNameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'FMName' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.FMNameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Permanentaddress() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.PermanentaddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Permanentaddress' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.PermanentaddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Occupation() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.OccupationColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Occupation' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.OccupationColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Previouseschool() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.PreviouseschoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Previouseschool' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.PreviouseschoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmissionDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.AdmissionDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmissionDate' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.AdmissionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.DOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOB' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Nationality() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.NationalityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Nationality' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.NationalityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Religion() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.ReligionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Religion' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.ReligionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caste() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.CasteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caste' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.CasteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Subcaste() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.SubcasteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Subcaste' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.SubcasteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Mothertongue() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.MothertongueColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Mothertongue' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.MothertongueColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmissionClass() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.AdmissionClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmissionClass' in table 'AdmissionLedger' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.AdmissionClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MediumofInstruction() As String
            Get
                Try 
                    Return CType(Me(Me.tableAdmissionLedger.MediumofInstructionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MediumofInstruction' in table 'AdmissionLedger' is DBNull" & _ 
                            ".", e)
                End Try
            End Get
            Set
                Me(Me.tableAdmissionLedger.MediumofInstructionColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
