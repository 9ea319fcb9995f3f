Partial Public Class Dataset
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TransferCertificateRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmissionNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.AdmissionNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmissionNo' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.AdmissionNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Address() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.AddressColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Address' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.AddressColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Father() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.FatherColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Father' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.FatherColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Name() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.NameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Name' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.NameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _Class() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.ClassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Class' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.ClassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENDER() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.GENDERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GENDER' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.GENDERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Section() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.SectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Section' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.SectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RollNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.RollNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RollNo' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.RollNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property School() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.SchoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'School' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.SchoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property District() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.DistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'District' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.DistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Caste() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.CasteColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Caste' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.CasteColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Images() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.ImagesColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Images' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.ImagesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property SC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.SCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'SC' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.SCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property BC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.BCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'BC' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.BCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MBC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.MBCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MBC' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.MBCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CCTOSC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.CCTOSCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CCTOSC' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.CCTOSCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property OC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.OCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'OC' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.OCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Logo() As Byte()
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.LogoColumn),Byte())
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Logo' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.LogoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDentityMarks() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.IDentityMarksColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDentityMarks' in table 'TransferCertificate' is DBNull.",e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.IDentityMarksColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property IDentityMarks2() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.IDentityMarks2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'IDentityMarks2' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.IDentityMarks2Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DOB() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.DOBColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DOB' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.DOBColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AdmissionDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.AdmissionDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AdmissionDate' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.AdmissionDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Releaveclass() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.ReleaveclassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Releaveclass' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.ReleaveclassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Promotion() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.PromotionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Promotion' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.PromotionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Scholorship() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.ScholorshipColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Scholorship' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.ScholorshipColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property MedicalInspection() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.MedicalInspectionColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'MedicalInspection' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.MedicalInspectionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Releavedate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.ReleavedateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Releavedate' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.ReleavedateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Contact() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.ContactColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Contact' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.ContactColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCApplyDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.TCApplyDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TCApplyDate' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.TCApplyDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TCDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.TCDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TCDate' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.TCDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Studiedschool() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.StudiedschoolColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Studiedschool' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.StudiedschoolColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Studiedyear() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.StudiedyearColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Studiedyear' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.StudiedyearColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Studiedclass() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.StudiedclassColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Studiedclass' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.StudiedclassColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Firstlanguage() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.FirstlanguageColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Firstlanguage' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.FirstlanguageColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CertificateNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.CertificateNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertificateNo' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.CertificateNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Medium() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.MediumColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Medium' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.MediumColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property CertificateDate() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.CertificateDateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'CertificateDate' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.CertificateDateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Registerno() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.RegisternoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Registerno' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.RegisternoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property TMRCodeNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.TMRCodeNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'TMRCodeNo' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.TMRCodeNoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property VOCATIONALCOURSE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.VOCATIONALCOURSEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'VOCATIONALCOURSE' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.VOCATIONALCOURSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property GENERALCOURSE() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.GENERALCOURSEColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'GENERALCOURSE' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.GENERALCOURSEColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property COURSEOFFER() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.COURSEOFFERColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'COURSEOFFER' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.COURSEOFFERColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Emis() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.EmisColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Emis' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.EmisColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property DNC() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.DNCColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'DNC' in table 'TransferCertificate' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.DNCColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RevenueDistrict() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.RevenueDistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RevenueDistrict' in table 'TransferCertificate' is DBNull." & _ 
                            "", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.RevenueDistrictColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property EducationDistrict() As String
            Get
                Try 
                    Return CType(Me(Me.tableTransferCertificate.EducationDistrictColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'EducationDistrict' in table 'TransferCertificate' is DBNu"& _ 
                            "ll.", e)
                End Try
            End Get
            Set
                Me(Me.tableTransferCertificate.EducationDistrictColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
